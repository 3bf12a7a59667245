Partial Class Form3G_1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents txtRQEP As System.Windows.Forms.TextBox
    Public WithEvents cmdRQEP As System.Windows.Forms.Button
    Public WithEvents lblRQEP As System.Windows.Forms.Label
    Public WithEvents frmRQEP As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_TFTSGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_TFTSWCDMA As System.Windows.Forms.Button
    Public WithEvents txtL1T_TFTSResult As System.Windows.Forms.TextBox
    Public WithEvents txtL1T_TFTSFrameID As System.Windows.Forms.TextBox
    Public WithEvents optL1T_TFTSFrameManual As System.Windows.Forms.RadioButton
    Public WithEvents optL1T_TFTSFrameIDPre As System.Windows.Forms.RadioButton
    Public WithEvents frmL1T_TFTSFrame As System.Windows.Forms.GroupBox
    Public WithEvents txtL1T_TFTSFrameData As System.Windows.Forms.TextBox
    Public WithEvents txtL1T_TFTSLength As System.Windows.Forms.TextBox
    Public WithEvents lblL1T_TFTSResult As System.Windows.Forms.Label
    Public WithEvents lblFrameID As System.Windows.Forms.Label
    Public WithEvents lblL1T_TFTSFrameData As System.Windows.Forms.Label
    Public WithEvents lblL1T_TFTSLength As System.Windows.Forms.Label
    Public WithEvents frmL1T_TFTS As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_TWRCGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_TWRCWCDMA As System.Windows.Forms.Button
    Public WithEvents txtL1T_TWRCData As System.Windows.Forms.TextBox
    Public WithEvents txtL1T_TWRCOffset As System.Windows.Forms.TextBox
    Public WithEvents ComboL1T_TWRC As System.Windows.Forms.ComboBox
    Public WithEvents lblL1T_TWRCData As System.Windows.Forms.Label
    Public WithEvents lblL1T_TWRCOffset As System.Windows.Forms.Label
    Public WithEvents lblL1T_TWRCWriteType As System.Windows.Forms.Label
    Public WithEvents frmL1T_TWRC As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_TOLSGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_TOLSWCDMA As System.Windows.Forms.Button
    Public WithEvents txtL1T_TOLSState As System.Windows.Forms.TextBox
    Public WithEvents txtL1T_TOLSSelect As System.Windows.Forms.TextBox
    Public WithEvents lblL1T_TOLSState As System.Windows.Forms.Label
    Public WithEvents lblL1T_TOLSSelect As System.Windows.Forms.Label
    Public WithEvents frmL1T_TOLS As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_TRRCGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_TRRCWCDMA As System.Windows.Forms.Button
    Public WithEvents txtL1T_TRRCResponse As System.Windows.Forms.TextBox
    Public WithEvents txtL1T_TRRCOffset As System.Windows.Forms.TextBox
    Public WithEvents lblL1T_TRRCResponse As System.Windows.Forms.Label
    Public WithEvents lblL1T_TRRCOffset As System.Windows.Forms.Label
    Public WithEvents frmL1T_TRRC As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_THEGGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_THEGWCDMA As System.Windows.Forms.Button
    Public WithEvents frmL1T_THEG As System.Windows.Forms.GroupBox
    Public WithEvents cmdL1T_TCCTGSM As System.Windows.Forms.Button
    Public WithEvents cmdL1T_TCCTWCDMA As System.Windows.Forms.Button
    Public WithEvents txtL1T_TCCT As System.Windows.Forms.TextBox
    Public WithEvents ComboL1T_TCCT As System.Windows.Forms.ComboBox
    Public WithEvents lblL1T_TCCTMode As System.Windows.Forms.Label
    Public WithEvents lblL1T_TCCTData As System.Windows.Forms.Label
    Public WithEvents frmL1T_TCCT As System.Windows.Forms.GroupBox
    Public WithEvents ComboRSSI_RSCP As System.Windows.Forms.ComboBox
    Public WithEvents txtRSSI_RSCP As System.Windows.Forms.TextBox
    Public WithEvents cmdRSSI_RSCP As System.Windows.Forms.Button
    Public WithEvents frmRSSI_RSCP As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPRS_SEND As System.Windows.Forms.Button
    Public WithEvents optLLCFrameUnack As System.Windows.Forms.RadioButton
    Public WithEvents optLLCFrameAck As System.Windows.Forms.RadioButton
    Public WithEvents lblPeak As System.Windows.Forms.Label
    Public WithEvents lblPriority As System.Windows.Forms.Label
    Public WithEvents lblRLC As System.Windows.Forms.Label
    Public WithEvents lblLLCPDU As System.Windows.Forms.Label
    Public WithEvents frmGPRS_SEND As System.Windows.Forms.GroupBox
    Public WithEvents txtEGPM As System.Windows.Forms.TextBox
    Public WithEvents cmdEGPMDisable As System.Windows.Forms.Button
    Public WithEvents cmdEGPMEnable As System.Windows.Forms.Button
    Public WithEvents frmEGPM As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPRSExecute As System.Windows.Forms.Button
    Public WithEvents ComboGPRSChanMeas As System.Windows.Forms.ComboBox
    Public WithEvents txtGPRSUplink As System.Windows.Forms.TextBox
    Public WithEvents txtGPRSDownlink As System.Windows.Forms.TextBox
    Public WithEvents ComboGPRSCodingScheme As System.Windows.Forms.ComboBox
    Public WithEvents txtGPRSChannel As System.Windows.Forms.TextBox
    Public WithEvents lblGPRSTN7 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN6 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN5 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN4 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN3 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN2 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN1 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN0 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTavg As System.Windows.Forms.Label
    Public WithEvents lblGPRSAlpha As System.Windows.Forms.Label
    Public WithEvents lblGPRSUplink As System.Windows.Forms.Label
    Public WithEvents lblGPRSDownlink As System.Windows.Forms.Label
    Public WithEvents lblGPRSTiming As System.Windows.Forms.Label
    Public WithEvents lblGPRSTSC As System.Windows.Forms.Label
    Public WithEvents lblGPRSChannel As System.Windows.Forms.Label
    Public WithEvents frmGPRSLPB As System.Windows.Forms.GroupBox
    Public WithEvents txtTLPBChannel As System.Windows.Forms.TextBox
    Public WithEvents cmdTLPBStop As System.Windows.Forms.Button
    Public WithEvents cmdTLPBStart As System.Windows.Forms.Button
    Public WithEvents lblTLPBPALev As System.Windows.Forms.Label
    Public WithEvents lblTLPBChannel As System.Windows.Forms.Label
    Public WithEvents frmTLPB As System.Windows.Forms.GroupBox
    Public WithEvents txtSCMPChannel As System.Windows.Forms.TextBox
    Public WithEvents cmdSCMPStop As System.Windows.Forms.Button
    Public WithEvents cmdSCMPInit As System.Windows.Forms.Button
    Public WithEvents lblSCMPChannel As System.Windows.Forms.Label
    Public WithEvents frmSCMP As System.Windows.Forms.GroupBox
    Public WithEvents txtADFindex As System.Windows.Forms.TextBox
    Public WithEvents optSmartWrite As System.Windows.Forms.RadioButton
    Public WithEvents optSmartRead As System.Windows.Forms.RadioButton
    Public WithEvents txtSmartRecOffset As System.Windows.Forms.TextBox
    Public WithEvents cmdSmartExecute As System.Windows.Forms.Button
    Public WithEvents txtSmartData As System.Windows.Forms.TextBox
    Public WithEvents txtSmartLength As System.Windows.Forms.TextBox
    Public WithEvents txtSmartRecNum As System.Windows.Forms.TextBox
    Public WithEvents txtSmartFile As System.Windows.Forms.TextBox
    Public WithEvents txtSmartID As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblSmartRecordOffset As System.Windows.Forms.Label
    Public WithEvents lblRdelemReturnData As System.Windows.Forms.Label
    Public WithEvents lblSmartLength As System.Windows.Forms.Label
    Public WithEvents lblSmartRecordNumber As System.Windows.Forms.Label
    Public WithEvents lblSmartFile As System.Windows.Forms.Label
    Public WithEvents lblSmartID As System.Windows.Forms.Label
    Public WithEvents frmSmartcard As System.Windows.Forms.GroupBox
    Public WithEvents cmdWriteDA As System.Windows.Forms.Button
    Public WithEvents txtWriteDAData As System.Windows.Forms.TextBox
    Public WithEvents comboWriteDA As System.Windows.Forms.ComboBox
    Public WithEvents lblWriteDAData As System.Windows.Forms.Label
    Public WithEvents frmWriteDA As System.Windows.Forms.GroupBox
    Public WithEvents cmdRTCCExecute As System.Windows.Forms.Button
    Public WithEvents txtRTCCTime As System.Windows.Forms.TextBox
    Public WithEvents txtRTCCDay As System.Windows.Forms.TextBox
    Public WithEvents OptRTCCGet As System.Windows.Forms.RadioButton
    Public WithEvents OptRTCCSet As System.Windows.Forms.RadioButton
    Public WithEvents lblRTCCTime As System.Windows.Forms.Label
    Public WithEvents lblRTCCDay As System.Windows.Forms.Label
    Public WithEvents frmRTCC As System.Windows.Forms.GroupBox
    Public WithEvents txtRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents comboPhase As System.Windows.Forms.ComboBox
    Public WithEvents cmdPhaseExecute As System.Windows.Forms.Button
    Public WithEvents optPhaseGet As System.Windows.Forms.RadioButton
    Public WithEvents optPhaseSet As System.Windows.Forms.RadioButton
    Public WithEvents txtPhaseData As System.Windows.Forms.TextBox
    Public WithEvents cmdClearPhaseData As System.Windows.Forms.Button
    Public WithEvents lblRecordNumber As System.Windows.Forms.Label
    Public WithEvents lblPhaseParameter As System.Windows.Forms.Label
    Public WithEvents FrmPhase As System.Windows.Forms.GroupBox
    Public WithEvents ComboCarrier As System.Windows.Forms.ComboBox
    Public WithEvents cmdSetRFPower As System.Windows.Forms.Button
    Public WithEvents lblPowerStep As System.Windows.Forms.Label
    Public WithEvents frmSetRFPower As System.Windows.Forms.GroupBox
    Public WithEvents UpDownSET_RF_PWR As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownTLPB As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownLLCPDU As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownRLC As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownPriority As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownPeak As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN0 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN1 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN2 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN3 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN4 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN5 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN6 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTN7 As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTiming As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTSC As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownGPRSTavg As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdAD As System.Windows.Forms.Button
    Public WithEvents lblADData As System.Windows.Forms.Label
    Public WithEvents ComboAD As System.Windows.Forms.ComboBox
    Public WithEvents txtADData As System.Windows.Forms.TextBox
    Public WithEvents lblADParameter As System.Windows.Forms.Label
    Public WithEvents frmAD As System.Windows.Forms.GroupBox
    Public WithEvents frmCarrier As System.Windows.Forms.GroupBox
    Public WithEvents cmdCarrierOff As System.Windows.Forms.Button
    Public WithEvents cmdCarrierOn As System.Windows.Forms.Button
    Public WithEvents txtCarrierDataSequence As System.Windows.Forms.TextBox
    Public WithEvents lblCarrierDataSequence As System.Windows.Forms.Label
    Public WithEvents optSmartUSIMDetect As System.Windows.Forms.RadioButton
    Public WithEvents optSmartTestUSIM As System.Windows.Forms.RadioButton
    Public WithEvents chkPhaseFormatting As System.Windows.Forms.CheckBox
#End Region
End Class
