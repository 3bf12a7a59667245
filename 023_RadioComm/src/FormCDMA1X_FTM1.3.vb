Option Strict Off
Option Explicit On

Imports RadioComm.RadioCommV1
Imports RadioComm.DB
Imports RadioComm.AutoTest
Imports RadioComm.ExternalMeasurementEquipment
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums

Partial Friend Class FormCDMA1X_FTM1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Every field here is declared WithEvents, so assigning a different control to one moves its
	''' Handles-clause event handlers to that control, and setting it to Nothing detaches them. A
	''' control added to Controls without going through these fields gets no handlers.
	''' </summary>
	Public WithEvents lblGetADC As System.Windows.Forms.Label
	Public WithEvents frmADC As System.Windows.Forms.GroupBox
	Public WithEvents frmTXWaveform As System.Windows.Forms.GroupBox
	Public WithEvents txtDVGARFLevel As System.Windows.Forms.TextBox
	Public WithEvents txtLNARFLevel As System.Windows.Forms.TextBox
	Public WithEvents frmGetCTON As System.Windows.Forms.GroupBox
	Public WithEvents txtGetCTON As System.Windows.Forms.TextBox
	Public WithEvents cmdGetCTON As System.Windows.Forms.Button
	Public WithEvents txtRxAGC2sCompliment As System.Windows.Forms.TextBox
	Public WithEvents lblRxAgc2sCompliment As System.Windows.Forms.Label
	Public WithEvents lblCN As System.Windows.Forms.Label
	Public WithEvents cmdTxAGCClose As System.Windows.Forms.Button
	Public WithEvents frmWriteTxGainAccum As System.Windows.Forms.GroupBox
	Public WithEvents lblTxGainAccum As System.Windows.Forms.Label
	Public WithEvents cmdWriteTxGainAccum As System.Windows.Forms.Button
	Public WithEvents txtWriteTxGainAccum As System.Windows.Forms.TextBox
    Public WithEvents frmTestMode As System.Windows.Forms.GroupBox
    Public WithEvents cmdPhoneTestMode As System.Windows.Forms.Button
    Public WithEvents cmdPhasingTestMode As System.Windows.Forms.Button
	Public WithEvents frmTXSweepCal As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxSweepCalOff As System.Windows.Forms.Button
	Public WithEvents cmdTxSweepCalOn As System.Windows.Forms.Button
	Public WithEvents txtPDMStep As System.Windows.Forms.TextBox
	Public WithEvents lblPDMStep As System.Windows.Forms.Label
	Public WithEvents txtPDMEnd As System.Windows.Forms.TextBox
	Public WithEvents lblPDMEnd As System.Windows.Forms.Label
	Public WithEvents txtNumberHDET As System.Windows.Forms.TextBox
	Public WithEvents lblNumberHDET As System.Windows.Forms.Label
	Public WithEvents txtStepInterval As System.Windows.Forms.TextBox
	Public WithEvents lblStepInterval As System.Windows.Forms.Label
	Public WithEvents cmdTxSweepCalUserInput As System.Windows.Forms.Button
Public WithEvents cmdTxSweepCalQCDefaults As System.Windows.Forms.Button
    Public WithEvents frmGetHDETSweepTorlalio As System.Windows.Forms.GroupBox
    Public WithEvents lblNumberReadings As System.Windows.Forms.Label
    Public WithEvents txtNumberReadings As System.Windows.Forms.TextBox
    Public WithEvents lblHDETSweepParsedData As System.Windows.Forms.Label
    Public WithEvents txtHDETSweepParsedData As System.Windows.Forms.TextBox
    Public WithEvents lblHDETSweepRawData As System.Windows.Forms.Label
    Public WithEvents txtHDETSweepRawData As System.Windows.Forms.TextBox
    Public WithEvents cmdGetAllHDETFromSweepTorlalio As System.Windows.Forms.Button
    Public WithEvents frmGetHDETSweep As System.Windows.Forms.GroupBox
    Public WithEvents lblHDETValue As System.Windows.Forms.Label
    Public WithEvents txtHDETValue As System.Windows.Forms.TextBox
    Public WithEvents lblHDETIndex As System.Windows.Forms.Label
    Public WithEvents txtHDETIndex As System.Windows.Forms.TextBox
    Public WithEvents cmdGetHDETFromSweep As System.Windows.Forms.Button
    Public WithEvents frmHDETTracking As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableHDETTracking As System.Windows.Forms.Button
    Public WithEvents txtHDETTracking As System.Windows.Forms.TextBox
    Public WithEvents cmdSetHDETTracking As System.Windows.Forms.Button
    Public WithEvents frmMisc As System.Windows.Forms.GroupBox
    Public WithEvents cmdPWROFF As System.Windows.Forms.Button
Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAIN As System.Windows.Forms.GroupBox
Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDisabled As System.Windows.Forms.Button
Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDiversity As System.Windows.Forms.Button
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINOffset As System.Windows.Forms.Button
End Class
