Partial Class FormCDMA1X_P2K1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Friend WithEvents RadioButtonTSTDISP8Bit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTSTDISP16Bit As System.Windows.Forms.RadioButton
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents ComboGetVersion As System.Windows.Forms.ComboBox
    Public WithEvents cmdGetVersion As System.Windows.Forms.Button
    Friend WithEvents ComboBoxLEDS As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonLEDSOff As System.Windows.Forms.Button
    Friend WithEvents ButtonLEDSOn As System.Windows.Forms.Button
    Friend WithEvents LabelLEDSBrightness As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonLEDSetup As System.Windows.Forms.Button
    Public WithEvents ComboBoxLEDSPulseSkipPeriod As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxLEDSDutyCycle As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxLEDSPulseCurrent As System.Windows.Forms.ComboBox
    Public WithEvents cmdRestartMini As System.Windows.Forms.Button
    Public WithEvents chkTxMute As System.Windows.Forms.CheckBox
    Public WithEvents chkRxMute As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents chkTxMuteWinMobile As System.Windows.Forms.CheckBox
    Public WithEvents chkRxMuteWinMobile As System.Windows.Forms.CheckBox
    Public WithEvents chkRightChanMuteWinMobile As System.Windows.Forms.CheckBox
    Public WithEvents chkLeftChanMuteWinMobile As System.Windows.Forms.CheckBox
    Public WithEvents txtAudPathWinMobile As System.Windows.Forms.TextBox
    Public WithEvents cmdSetAudPathWinMobile As System.Windows.Forms.Button
    Public WithEvents comboAudPathInputWinMobile As System.Windows.Forms.ComboBox
    Public WithEvents comboAudPathOutputWinMobile As System.Windows.Forms.ComboBox
    Public WithEvents txtGetVersion As System.Windows.Forms.TextBox

#End Region
End Class
