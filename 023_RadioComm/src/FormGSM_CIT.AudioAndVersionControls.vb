' Declares the controls of this part of the form as public WithEvents fields, so any Handles
' clause in the class binds to each control's events and other code can reach the controls
' directly. Because the fields are WithEvents, assigning a new control to one moves those handlers
' from the old control to the new one, and setting it to Nothing detaches them.
#Region "FormGSM_CIT"

Partial Friend Class FormGSM_CIT
	Inherits System.Windows.Forms.Form

#Region "Form Fields"

    ''' <summary>
    ''' Each mute setting is its own check box, so the settings can be changed independently of one
    ''' another.
    ''' </summary>
    Public WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
    Public WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
    Public WithEvents chkTxMute As System.Windows.Forms.CheckBox
    Public WithEvents chkRxMute As System.Windows.Forms.CheckBox
    Public WithEvents chkExtKeypad As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The left and right sides each get a separate On button and Off button rather than a single
    ''' toggle.
    ''' </summary>
    Public WithEvents cmdMFTLeftOff As System.Windows.Forms.Button
    Public WithEvents cmdMFTLeftOn As System.Windows.Forms.Button
    Public WithEvents cmdMFTRightOff As System.Windows.Forms.Button
    Public WithEvents cmdMFTRightOn As System.Windows.Forms.Button
    Public WithEvents frmPDSVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdPDSVersion As System.Windows.Forms.Button
    Public WithEvents txtPDSVersion As System.Windows.Forms.TextBox
    Public WithEvents cmdRGBFill As System.Windows.Forms.Button
    Public WithEvents frmVSTVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdVSTVersion As System.Windows.Forms.Button
    Public WithEvents txtVSTVersion As System.Windows.Forms.TextBox
    Public WithEvents chkCameraTorch As System.Windows.Forms.CheckBox
    Public WithEvents chkCameraFlash As System.Windows.Forms.CheckBox
    Public WithEvents ComboINVM As System.Windows.Forms.ComboBox
    Public WithEvents cmdINVM As System.Windows.Forms.Button
	Public WithEvents GroupBoxMIDI As System.Windows.Forms.GroupBox
	''' <summary>
	''' Enable and disable are separate buttons here, as they are in the media file group below.
	''' </summary>
	Public WithEvents ButtonMIDIDisable As System.Windows.Forms.Button
	Public WithEvents ButtonMIDIEnable As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPShift As System.Windows.Forms.Button
    Public WithEvents GroupBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEDisable As System.Windows.Forms.Button
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEEnable As System.Windows.Forms.Button
    Public WithEvents TextBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.TextBox
    Public WithEvents LabelAUD_PLAY_MEDIA_FILE As System.Windows.Forms.Label
    Public WithEvents GroupBoxAUD_LPBK As System.Windows.Forms.GroupBox
    Public WithEvents CheckBoxLEDSSOL As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSSOCBCI As System.Windows.Forms.CheckBox
    Public WithEvents chkFunLightsGreen As System.Windows.Forms.CheckBox

#End Region ' Form Fields

End Class ' FormGSM_CIT
#End Region
