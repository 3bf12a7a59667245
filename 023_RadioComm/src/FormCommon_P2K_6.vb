' Holds a form's controls as public fields declared WithEvents, so any event handler in the class
' can attach to one of them with a Handles clause, and other code can read or set the controls
' directly. A declaration alone creates no control: each field stays Nothing until an instance is
' assigned to it, and code that touches a field before then fails with a null reference.
Partial Friend Class FormCommon_P2K_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Although each field is Public, the enclosing class is Friend, so these controls can be
    ''' reached only from code in the same assembly.
    ''' </summary>
    Public WithEvents ComboBoxTST_MSDParameter As System.Windows.Forms.ComboBox
    Public WithEvents LabelTST_MSDData As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTV_OUTLandscape As System.Windows.Forms.Button
    Public WithEvents ButtonTV_OUTPortrait As System.Windows.Forms.Button
    Public WithEvents ButtonTV_OUTNTSCM As System.Windows.Forms.Button
    Public WithEvents ButtonTV_OUTPALM As System.Windows.Forms.Button
    Public WithEvents ButtonTV_OUTDisable As System.Windows.Forms.Button
    Public WithEvents ButtonTV_OUTEnable As System.Windows.Forms.Button
    Public WithEvents GroupBoxTST_CAMERA As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_CAMERA As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxTST_CAMERAResponse As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_CAMERA As System.Windows.Forms.Button
    Public WithEvents TextBoxTST_CAMERASupportingData As System.Windows.Forms.TextBox
    Public WithEvents LabelTST_CAMERAResponse As System.Windows.Forms.Label
    Public WithEvents LabelTST_CAMERASupportingData As System.Windows.Forms.Label
    Public WithEvents GroupBoxTST_DISP As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPEnable As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPDisable As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOnFull As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOff As System.Windows.Forms.Button
    Public WithEvents GroupBoxTST_DISPPreDefined As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_DISPPreDefined As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTST_DISPPreDefined As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPTVOut As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPCLI As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPMain As System.Windows.Forms.Button
    Public WithEvents TextBoxTST_DISPGetDisplayConfig As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_DISPGetDisplayConfig As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPHDMI As System.Windows.Forms.Button
    Public WithEvents frmTouchScreen As System.Windows.Forms.GroupBox
    Public WithEvents cmdTouchScreenPosition As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenSetPosition As System.Windows.Forms.Button
    ''' <summary>
    ''' Text boxes such as this one hold their value as a string. Code that uses the value as a
    ''' number has to parse it and cope with empty or non-numeric text.
    ''' </summary>
    Public WithEvents txtPollTime As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPollOff As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenPollOn As System.Windows.Forms.Button
    Public WithEvents txtTouchScreenPositionY As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WinForms radio buttons that share one parent container uncheck each other automatically.
    ''' When both of these options sit in the same container, at most one of them is checked at a
    ''' time.
    ''' </summary>
    Public WithEvents optTouchScreenPositionPixel As System.Windows.Forms.RadioButton
    Public WithEvents optTouchScreenPositionRaw As System.Windows.Forms.RadioButton
    Public WithEvents txtTouchScreenPositionX As System.Windows.Forms.TextBox
    Public WithEvents txtTouchScreenPressure As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPressure As System.Windows.Forms.Button
    Public WithEvents lblPollTime As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionY As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionX As System.Windows.Forms.Label
    Public WithEvents TextBoxTOUCH_SCREENSensitivity As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenSensitivity As System.Windows.Forms.Button
    Public WithEvents ButtonTOUCH_SCREENSecondary As System.Windows.Forms.Button
    Public WithEvents ButtonTOUCH_SCREENMain As System.Windows.Forms.Button
    ''' <summary>
    ''' Because every field here is declared WithEvents, assigning a new control to one of them
    ''' moves its Handles-based event subscriptions from the old control to the new one.
    ''' </summary>
    Public WithEvents TextBoxTOUCH_SCREENFirmware As System.Windows.Forms.TextBox
End Class
