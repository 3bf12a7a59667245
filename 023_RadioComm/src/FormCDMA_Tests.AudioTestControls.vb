' Declares this form's controls as public fields, so any code holding the form can reach them.
' Each field is WithEvents, so handlers bound with Handles clauses follow whichever instance the
' field currently holds. Option Strict Off allows late binding and implicit narrowing conversions
' throughout the file.
Option Strict Off
Option Explicit On

Partial Friend Class FormCDMA_Tests
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Buttons come in High and Low pairs, but only their names link the two members of a pair.
	''' </summary>
	Public WithEvents cmdSWBHigh As System.Windows.Forms.Button
	Public WithEvents cmdSWBLow As System.Windows.Forms.Button
	''' <summary>
	''' Declaring a GroupBox after its buttons does not place them inside it. A control lands in a
	''' box only when it is added to that box's Controls collection.
	''' </summary>
	Public WithEvents frmCEBUS As System.Windows.Forms.GroupBox
	Public WithEvents cmdMOption2Low As System.Windows.Forms.Button
	Public WithEvents cmdMOption1Low As System.Windows.Forms.Button
	Public WithEvents cmdINTLow As System.Windows.Forms.Button
	Public WithEvents cmdMSWBLow As System.Windows.Forms.Button
	Public WithEvents cmdMDTRLow As System.Windows.Forms.Button
	Public WithEvents cmdMOption2High As System.Windows.Forms.Button
	Public WithEvents cmdMOption1High As System.Windows.Forms.Button
	Public WithEvents cmdINTHigh As System.Windows.Forms.Button
	Public WithEvents cmdMSWBHigh As System.Windows.Forms.Button
	Public WithEvents cmdMDTRHigh As System.Windows.Forms.Button
	Public WithEvents cmdMDCDHigh As System.Windows.Forms.Button
	Public WithEvents cmdMDCDLow As System.Windows.Forms.Button
	Public WithEvents frmCEModuleBus As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each verify section pairs a TextBox, Button, Label and GroupBox. Assigning a new instance to
	''' one of these fields detaches the handlers from the old control and attaches them to the new
	''' one.
	''' </summary>
	Public WithEvents txtRTCBattVerify As System.Windows.Forms.TextBox
	Public WithEvents cmdRTCBattVerify As System.Windows.Forms.Button
	Public WithEvents lblRTCBattVerify As System.Windows.Forms.Label
	Public WithEvents frmRTCBattVerify As System.Windows.Forms.GroupBox
	Public WithEvents txtRTCVerify As System.Windows.Forms.TextBox
	Public WithEvents cmdRTCVerify As System.Windows.Forms.Button
	Public WithEvents lblRTCVerify As System.Windows.Forms.Label
	Public WithEvents frmRTCVerify As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each field holds Nothing until it is assigned, and a WithEvents field wires its handlers
	''' only at the moment of assignment.
	''' </summary>
	Public WithEvents cmdClLpPMIN1900 As System.Windows.Forms.Button
	Public WithEvents cmdClLpPMIN800 As System.Windows.Forms.Button
	Public WithEvents FrmClLpPMIN As System.Windows.Forms.GroupBox
	Public WithEvents cmdRxMute2 As System.Windows.Forms.Button
	Public WithEvents cmdRxMute1 As System.Windows.Forms.Button
	Public WithEvents frmRxMute As System.Windows.Forms.GroupBox
	Public WithEvents cmdRxDistortion As System.Windows.Forms.Button
	Public WithEvents frmRxDistortion As System.Windows.Forms.GroupBox
	Public WithEvents cmdRxResponse As System.Windows.Forms.Button
	Public WithEvents frmRXResponse As System.Windows.Forms.GroupBox
	Public WithEvents cmdRxHum As System.Windows.Forms.Button
	Public WithEvents frmRXHum As System.Windows.Forms.GroupBox
	Public WithEvents cmdSinad As System.Windows.Forms.Button
	Public WithEvents frmSinad As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxMute2 As System.Windows.Forms.Button
	Public WithEvents cmdTxMute1 As System.Windows.Forms.Button
	Public WithEvents frmTxMute As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxDistortion As System.Windows.Forms.Button
	Public WithEvents frmTxDistortion As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxResponse As System.Windows.Forms.Button
	Public WithEvents frmTxResponse As System.Windows.Forms.GroupBox
	Public WithEvents cmdTxHum As System.Windows.Forms.Button
	Public WithEvents frmTxHum As System.Windows.Forms.GroupBox
	''' <summary>
	''' These last three buttons have no GroupBox field of their own in this file.
	''' </summary>
	Public WithEvents cmdResetRadio As System.Windows.Forms.Button
	Public WithEvents cmdSetRXAudioGain As System.Windows.Forms.Button
	Public WithEvents cmdSetupRXAudio As System.Windows.Forms.Button
End Class
