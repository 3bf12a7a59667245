' Declares the controls of a partial Windows Forms form as public WithEvents fields: buttons, text
' boxes, combo boxes, labels, radio buttons, check boxes and group boxes. The fields only hold
' references and stay Nothing until other code in the class creates and assigns the controls.
' Because they are WithEvents, any Handles clause elsewhere in the class is attached to whichever
' control is currently stored, and follows it when the field is reassigned. Option Strict Off
' allows late binding and implicit narrowing conversions throughout this file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_4
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Public access lets any code holding a form instance reach these controls directly, not only
	''' code inside the class.
	''' </summary>
	Public WithEvents cmdRestart As System.Windows.Forms.Button
	Public WithEvents frmMisc As System.Windows.Forms.GroupBox
	Public WithEvents txtAudPath As System.Windows.Forms.TextBox
	Public WithEvents cmdSetAudPath As System.Windows.Forms.Button
	''' <summary>
	''' Input and output each get their own combo box, paired with a label carrying the same suffix.
	''' </summary>
	Public WithEvents comboAudPathInput As System.Windows.Forms.ComboBox
	Public WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
	Public WithEvents lblAudPathInput As System.Windows.Forms.Label
	Public WithEvents lblAudPathOutput As System.Windows.Forms.Label
	Public WithEvents frmAudPath As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each setting here has separate On and Off buttons rather than a single toggle.
	''' </summary>
	Public WithEvents cmdNoiseSupOff As System.Windows.Forms.Button
	Public WithEvents cmdEchoCancelOff As System.Windows.Forms.Button
	Public WithEvents cmdVibOff As System.Windows.Forms.Button
	Public WithEvents cmdVibOn As System.Windows.Forms.Button
	Public WithEvents cmdEchoCancelOn As System.Windows.Forms.Button
	Public WithEvents cmdNoiseSupOn As System.Windows.Forms.Button
	Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
	Public WithEvents cmdDisableTone As System.Windows.Forms.Button
	Public WithEvents cmdEnableTone As System.Windows.Forms.Button
	Public WithEvents txtTone As System.Windows.Forms.TextBox
	Public WithEvents lblTone As System.Windows.Forms.Label
	Public WithEvents frmAudTnLst As System.Windows.Forms.GroupBox
	Public WithEvents cmdGetAudLvl As System.Windows.Forms.Button
	Public WithEvents cmdSetAudLvl As System.Windows.Forms.Button
	Public WithEvents frmAudLvl As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each Disable button has an enabling counterpart with the same name minus the suffix.
	''' </summary>
	Public WithEvents cmdAudLpbkVocoderDisable As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkPCAPDisable As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkCodecDisable As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkCodec As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkPCAP As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkVocoder As System.Windows.Forms.Button
	Public WithEvents ComboVocoder As System.Windows.Forms.ComboBox
	Public WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
	Public WithEvents cmdIRDADisable As System.Windows.Forms.Button
	Public WithEvents txtIRDA As System.Windows.Forms.TextBox
	Public WithEvents cmdIRDAEnable As System.Windows.Forms.Button
	Public WithEvents frmIRDA As System.Windows.Forms.GroupBox
	Public WithEvents cmdClear As System.Windows.Forms.Button
	Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
	''' <summary>
	''' WinForms radio buttons that share one parent container allow only one of them to be checked
	''' at a time.
	''' </summary>
	Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
	Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
	Public WithEvents opt3Freqs As System.Windows.Forms.RadioButton
	''' <summary>
	''' Each frequency text box has a matching level text box, giving three frequency and level
	''' pairs.
	''' </summary>
	Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
	Public WithEvents txtFirstLevel As System.Windows.Forms.TextBox
	Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
	Public WithEvents txtSecondLevel As System.Windows.Forms.TextBox
	Public WithEvents txtThirdFreq As System.Windows.Forms.TextBox
	Public WithEvents txtThirdLevel As System.Windows.Forms.TextBox
	Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
	Public WithEvents lblAUDTNGEN As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents lblFrequency1 As System.Windows.Forms.Label
	Public WithEvents lblFrequency2 As System.Windows.Forms.Label
	Public WithEvents lblFrequency3 As System.Windows.Forms.Label
	Public WithEvents lblLevel1 As System.Windows.Forms.Label
	Public WithEvents lblLevel2 As System.Windows.Forms.Label
	Public WithEvents lblLevel3 As System.Windows.Forms.Label
	Public WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
	''' <summary>
	''' Unlike the radio buttons above, each of these check boxes can be checked or cleared on its
	''' own.
	''' </summary>
	Public WithEvents chkGreenLed As System.Windows.Forms.CheckBox
	Public WithEvents chkRedLed As System.Windows.Forms.CheckBox
	Public WithEvents chkCLIDisplay As System.Windows.Forms.CheckBox
	Public WithEvents chkMainDisplay As System.Windows.Forms.CheckBox
	Public WithEvents chkKeypad As System.Windows.Forms.CheckBox
End Class
