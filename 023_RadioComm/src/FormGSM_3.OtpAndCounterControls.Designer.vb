Partial Class FormGSM_3
    Inherits System.Windows.Forms.Form

    Public WithEvents ButtonPRG_OTP As System.Windows.Forms.Button
    Public WithEvents LabelPRG_OTPKeyContents As System.Windows.Forms.Label
    Public WithEvents TextBoxPRG_OTPResults As System.Windows.Forms.TextBox
    Public WithEvents LabelPRG_OTPResults As System.Windows.Forms.Label
	Public WithEvents frmBPParamTable As System.Windows.Forms.GroupBox
	Public WithEvents cmdGetBPParamTable As System.Windows.Forms.Button
	Public WithEvents ButtonPowerDownCounter As System.Windows.Forms.Button
	Public WithEvents TextBoxPowerUpCounter As System.Windows.Forms.TextBox
	Public WithEvents GroupBoxPowerUpCounter As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxPowerDownCounter As System.Windows.Forms.TextBox
	Friend WithEvents LabelPowerUpCounter As System.Windows.Forms.Label
	Friend WithEvents LabelPowerDownCounter As System.Windows.Forms.Label
	Friend WithEvents LabelHardPowerDownCounter As System.Windows.Forms.Label
	Friend WithEvents RichTextBoxPowerDownCounter As System.Windows.Forms.RichTextBox
	Public WithEvents TextBoxHardPowerDownCounter As System.Windows.Forms.TextBox
    Public WithEvents cmdInternalTestMode As System.Windows.Forms.Button
	Public WithEvents ComboBoxPKI_DATA_PROVISIONPKIDataType As System.Windows.Forms.ComboBox
End Class
