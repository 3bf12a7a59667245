Partial Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ButtonAUD_CTRL As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUD_CTRL As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAUD_CTRLDisable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUD_CTRLEnable As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonAUD_LPBK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUD_LPBK As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAUD_LPBKDisable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUD_LPBKEnable As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDownAUD_LVL As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelAUD_TN_GENSamplingFreq As System.Windows.Forms.Label
    Friend WithEvents TextBoxAUD_TN_GENSamplingFreq As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxTST_DISPShiftPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTST_DISPShiftPatternPeriod As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPatternPeriod As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTST_DISPShiftPattern As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTST_DISPShiftPatternNumPixels As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPatternNumPixels As System.Windows.Forms.Label
    Friend WithEvents GroupBoxVibrator As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVibratorOff As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorFull As System.Windows.Forms.Button
    Friend WithEvents GroupBoxDisplayPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayPatternData As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayPatternData As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayColor As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayColorColor As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorColor As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCX As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCX As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
End Class
