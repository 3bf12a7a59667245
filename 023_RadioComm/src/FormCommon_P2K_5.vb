Partial Friend Class FormCommon_P2K_5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mixing Public and Friend changes little in practice: the class itself is Friend, so even its
    ''' Public fields can be reached only from inside this assembly.
    ''' </summary>
    Public WithEvents GroupBox3 As GroupBox
    ''' <summary>
    ''' WithEvents means any method with a Handles clause naming this field is attached to the
    ''' button's events whenever the field is assigned, and detached from the old control when the
    ''' field is reassigned; the same holds for every WithEvents field below.
    ''' </summary>
    Public WithEvents ButtonAUDIOPlayMediaFile As Button
    Public WithEvents TextBoxAUDIOMediaFile As TextBox
    Public WithEvents LabelAUD_PLAY_MEDIA_FILE As Label
    Public WithEvents CheckBoxAUDIORightChanMute As CheckBox
    Public WithEvents CheckBoxAUDIOLeftChanMute As CheckBox
    Public WithEvents ComboBoxAUDIOInput As ComboBox
    Public WithEvents ComboBoxAUDIOOutput As ComboBox
    Public WithEvents LabelAUD_PATHInput As Label
    Public WithEvents LabelAUD_PATHOutput As Label
    Public WithEvents TextBoxAUDIOLevel4 As TextBox
    Public WithEvents TextBoxAUDIOFreq4 As TextBox
    ''' <summary>
    ''' RadioButtonAUDIO1Freq through RadioButtonAUDIO4Freqs, one per count of tones, pair with the
    ''' numbered TextBoxAUDIOFreq and TextBoxAUDIOLevel fields; these declarations alone set no link
    ''' between them.
    ''' </summary>
    Public WithEvents RadioButtonAUDIO4Freqs As RadioButton
    Public WithEvents LabelAUDIOFrequency4 As Label
    Public WithEvents LabelAUDIOLevel4 As Label
    ''' <summary>
    ''' LineAUDIO3 and LineAUDIO1 are typed as Label, so code using them gets only Label members.
    ''' </summary>
    Public WithEvents LineAUDIO3 As Label
    Public WithEvents TextBoxAUDIOLevel3 As TextBox
    Public WithEvents TextBoxAUDIOFreq3 As TextBox
    Public WithEvents TextBoxAUDIOLevel2 As TextBox
    Public WithEvents TextBoxAUDIOFreq2 As TextBox
    Public WithEvents TextBoxAUDIOLevel1 As TextBox
    Public WithEvents TextBoxAUDIOFreq1 As TextBox
    Public WithEvents RadioButtonAUDIO3Freqs As RadioButton
    Public WithEvents RadioButtonAUDIO2Freqs As RadioButton
    Public WithEvents RadioButtonAUDIO1Freq As RadioButton
    Public WithEvents ButtonAUDIOStartToneGen As Button
    Public WithEvents LabelAUDIOFrequency3 As Label
    Public WithEvents LabelAUDIOFrequency2 As Label
    Public WithEvents LabelAUDIOFrequency1 As Label
    Public WithEvents LabelAUDIOLevel3 As Label
    Public WithEvents LabelAUDIOLevel2 As Label
    Public WithEvents LabelAUDIOLevel1 As Label
    Public WithEvents LineAUDIO1 As Label
    Public WithEvents LabelAUDIO As Label
    Public WithEvents GroupBox7 As GroupBox
    ''' <summary>
    ''' One text box serves the Query, Restore and Backup buttons of this group.
    ''' </summary>
    Public WithEvents TextBoxBACKUP_RESTORE As TextBox
    Public WithEvents ButtonBACKUP_RESTORE_Query As Button
    Public WithEvents ButtonBACKUP_RESTORE_Restore As Button
    Public WithEvents ButtonBACKUP_RESTORE_Backup As Button
    Public WithEvents GroupBoxBT As GroupBox
    Public WithEvents TextBoxBTPollData As TextBox
    Public WithEvents LabelBTPollData As Label
    ''' <summary>
    ''' The selected ComboBoxBTParam entry, TextBoxBTDataToRadio and TextBoxBTDataFromRadio make up
    ''' the exchange that ButtonBT belongs to; nothing declared here fixes what fills them.
    ''' </summary>
    Public WithEvents ComboBoxBTParam As ComboBox
    Public WithEvents TextBoxBTDataToRadio As TextBox
    Public WithEvents TextBoxBTDataFromRadio As TextBox
    Public WithEvents ButtonBT As Button
    ''' <summary>
    ''' CheckBoxBTPoll carries its own checked state, separate from the TextBoxBTPollData field.
    ''' </summary>
    Public WithEvents CheckBoxBTPoll As CheckBox
    Public WithEvents LabelBTDataFromRadio As Label
    Public WithEvents LabelBTParam As Label
    Public WithEvents LabelBTDataToRadio As Label
    Public WithEvents GroupBox8 As GroupBox
    ''' <summary>
    ''' As in the backup group, one text box sits beside the Query, Disable and Enable buttons.
    ''' </summary>
    Public WithEvents TextBoxCTRL_ADB As TextBox
    Public WithEvents ButtonCTRL_ADB_Query As Button
    Public WithEvents ButtonCTRL_ADB_Disable As Button
    Public WithEvents ButtonCTRL_ADB_Enable As Button
    Public WithEvents GroupBox9 As GroupBox
    ''' <summary>
    ''' Three buttons, Query, Div and Main, share TextBoxDIVERSITY.
    ''' </summary>
    Public WithEvents ButtonDIVERSITYQuery As Button
    Public WithEvents ButtonDIVERSITYDiv As Button
    Public WithEvents TextBoxDIVERSITY As TextBox
    Public WithEvents ButtonDIVERSITYMain As Button

End Class
