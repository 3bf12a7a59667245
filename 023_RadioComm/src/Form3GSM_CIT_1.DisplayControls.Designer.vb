Partial Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public WithEvents RadioButtonAUD_SAMPRate8 As System.Windows.Forms.RadioButton
    Public WithEvents LabelAUD_SAMPData As System.Windows.Forms.Label
    Public WithEvents LabelAUD_SAMPSamples As System.Windows.Forms.Label
    Public WithEvents GroupBoxTST_DISP As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxTST_DISPGetDisplayConfig As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_DISPGetDisplayConfig As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPShiftPattern As System.Windows.Forms.Button
    Public WithEvents GroupBoxTST_DISPPreDefined As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_DISPPreDefined As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTST_DISPPreDefined As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPExternal As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPCLI As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPMain As System.Windows.Forms.Button
    Public WithEvents GroupBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEDisable As System.Windows.Forms.Button
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEEnable As System.Windows.Forms.Button
    Public WithEvents TextBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.TextBox
    Public WithEvents LabelAUD_PLAY_MEDIA_FILE As System.Windows.Forms.Label
    Public WithEvents CheckBoxLEDSTorlalioLogo As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSBT As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSSOCBCI As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSRegion3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSRegion2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSRegion1 As System.Windows.Forms.CheckBox
    Public WithEvents ButtonDisplayPattern As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOnFull As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOff As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPEnable As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPDisable As System.Windows.Forms.Button
    Public WithEvents ButtonDisplayColor As System.Windows.Forms.Button
    Public WithEvents frmPDSVersion As System.Windows.Forms.GroupBox
#End Region
End Class
