Partial Friend Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents TextBoxWLOAD_SYNRXFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelWLOAD_SYNTXFreq As System.Windows.Forms.Label
    Public WithEvents LabelWLOAD_SYNRXFreq As System.Windows.Forms.Label
    Public WithEvents ButtonWLOAD_SYN As System.Windows.Forms.Button
    Public WithEvents TextBoxWLOAD_SYNTXFreqID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWLOAD_SYNRXFreqID As System.Windows.Forms.TextBox
    Public WithEvents LabelWLOAD_SYNTXFreqID As System.Windows.Forms.Label
    Public WithEvents LabelWLOAD_SYNRXFreqID As System.Windows.Forms.Label
    Public WithEvents GroupBoxW_CARRIER As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxW_CARRIERMinPower As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_CARRIERMaxPower As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_CARRIERTransPower As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_CARRIERScramCode As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_CARRIERChanCode As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxW_CARRIERDPDCH As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERDPDCHSF6 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERDPDCHSF1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERDPDCHSF0 As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxW_CARRIERDPCCH As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERDPCCHSF5 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERDPCCHSF1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERDPCCHSF0 As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxW_CARRIERScrambling As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERScramblingShort As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERScramblingLong As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERScramblingDisable As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxW_CARRIERChannelization As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERChannelizationEnable As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERChannelizationDisable As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxW_CARRIERPattern As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERPatternPN15 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERPatternPN9 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERPatternAll1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERPatternAll0 As System.Windows.Forms.RadioButton
    Public WithEvents ButtonW_CARRIER As System.Windows.Forms.Button
    Public WithEvents GroupBoxW_CARRIERAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_CARRIERActionDisable As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_CARRIERActionEnable As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxW_CARRIERFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelW_CARRIERMinPower As System.Windows.Forms.Label
    Public WithEvents LabelW_CARRIERMaxPower As System.Windows.Forms.Label
    Public WithEvents LabelW_CARRIERTransPower As System.Windows.Forms.Label
    Public WithEvents LabelW_CARRIERScramCode As System.Windows.Forms.Label
    Public WithEvents LabelW_CARRIERChanCode As System.Windows.Forms.Label
    Public WithEvents LabelW_CARRIERFreq As System.Windows.Forms.Label
#End Region
End Class
