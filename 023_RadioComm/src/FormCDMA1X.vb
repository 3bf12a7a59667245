' Declares the controls of a Windows Forms window as public WithEvents fields, in clusters whose
' names pair them with group boxes: element record entry, a tone generator, miscellaneous
' commands, vibration, alert type and path, audio level and path, test display, an RQ query, audio
' loopback and GPIO options. Because each field is WithEvents, a handler bound through a Handles
' clause is detached from the old control and attached to the new one whenever a field is
' reassigned.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' These text boxes yield raw strings, so any numeric parsing and range checking falls to the
	''' code that reads them.
	''' </summary>
	Public WithEvents txtElemRecordNumber As System.Windows.Forms.TextBox
	Public WithEvents txtElemElementID As System.Windows.Forms.TextBox
	''' <summary>
	''' The Hex and Dec options are exclusive only if both sit in the same container, since radio
	''' buttons group by parent.
	''' </summary>
	Public WithEvents optELEMHex As System.Windows.Forms.RadioButton
	Public WithEvents optELEMDec As System.Windows.Forms.RadioButton
	Public WithEvents lblDataLength As System.Windows.Forms.Label
	Public WithEvents lblELEMStatus As System.Windows.Forms.Label
	Public WithEvents lblElemData As System.Windows.Forms.Label
	Public WithEvents lblElemLength As System.Windows.Forms.Label
	Public WithEvents lblElemRecordOffset As System.Windows.Forms.Label
	Public WithEvents lblElemRecordNumber As System.Windows.Forms.Label
	Public WithEvents lblElemElementID As System.Windows.Forms.Label
	Public WithEvents frmStelemRdelem As System.Windows.Forms.GroupBox
	Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
	Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
	''' <summary>
	''' Both frequency boxes exist regardless of which of opt1Freq and opt2Freqs is checked, so a
	''' reader must consult those options to know whether the second value applies.
	''' </summary>
	Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
	Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
	Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
	Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
	Public WithEvents cmdClear As System.Windows.Forms.Button
	Public WithEvents lblFrequency2 As System.Windows.Forms.Label
	Public WithEvents lblFrequency1 As System.Windows.Forms.Label
	Public WithEvents LineAUDTNGEN As System.Windows.Forms.Label
	Public WithEvents lblAUDTNGEN As System.Windows.Forms.Label
	Public WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
	Public WithEvents cmd115200 As System.Windows.Forms.Button
	Public WithEvents cmdRestart As System.Windows.Forms.Button
	Public WithEvents frmMisc As System.Windows.Forms.GroupBox
	Public WithEvents cmdVibOff As System.Windows.Forms.Button
	Public WithEvents cmdVibOn As System.Windows.Forms.Button
	Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
	Public WithEvents cmdAlertDisable As System.Windows.Forms.Button
	Public WithEvents optAlertClassic As System.Windows.Forms.RadioButton
	Public WithEvents cmdAlertEnable As System.Windows.Forms.Button
	Public WithEvents optAlertBeep As System.Windows.Forms.RadioButton
	Public WithEvents optAlertBITS As System.Windows.Forms.RadioButton
	Public WithEvents optAlertSnaggle As System.Windows.Forms.RadioButton
	Public WithEvents optAlertPathAlert As System.Windows.Forms.RadioButton
	Public WithEvents optAlertPathSpkrPhone As System.Windows.Forms.RadioButton
	Public WithEvents optAlertPathPolyInternal As System.Windows.Forms.RadioButton
	Public WithEvents frmAlertPath As System.Windows.Forms.GroupBox
	Public WithEvents frmAlert As System.Windows.Forms.GroupBox
	Public WithEvents cmdGetAudLvl As System.Windows.Forms.Button
	Public WithEvents cmdSetAudLvl As System.Windows.Forms.Button
	Public WithEvents frmAudLvl As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each mute check box exposes a Boolean Checked value that is independent of the others.
	''' </summary>
	Public WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
	Public WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
	Public WithEvents txtAudPath As System.Windows.Forms.TextBox
	Public WithEvents cmdSetAudPath As System.Windows.Forms.Button
	Public WithEvents chkMuteInputPath As System.Windows.Forms.CheckBox
	''' <summary>
	''' A ComboBox reports SelectedIndex as -1 when nothing is chosen, so code reading this
	''' selection must allow for that case.
	''' </summary>
	Public WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
	Public WithEvents frmAudPath As System.Windows.Forms.GroupBox
	Public WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
	Public WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
	Public WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
	Public WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
	''' <summary>
	''' The same -1 rule applies here and to ComboRQ below.
	''' </summary>
	Public WithEvents ComboTstDisp As System.Windows.Forms.ComboBox
	Public WithEvents cmdTstDispPreset As System.Windows.Forms.Button
	Public WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
	Public WithEvents frmTstDisp As System.Windows.Forms.GroupBox
	Public WithEvents txtRQ As System.Windows.Forms.TextBox
	Public WithEvents cmdRQ As System.Windows.Forms.Button
	Public WithEvents ComboRQ As System.Windows.Forms.ComboBox
	Public WithEvents lblRQ As System.Windows.Forms.Label
	Public WithEvents frmRQ As System.Windows.Forms.GroupBox
	Public WithEvents cmdAudLpbkDisable As System.Windows.Forms.Button
	Public WithEvents cmdAudLpbkVocoder13K As System.Windows.Forms.Button
	Public WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
	''' <summary>
	''' Radio buttons sharing a parent are mutually exclusive, so code may test either one's Checked
	''' value.
	''' </summary>
	Public WithEvents optGpioRead As System.Windows.Forms.RadioButton
	Public WithEvents optGpioWrite As System.Windows.Forms.RadioButton

End Class
