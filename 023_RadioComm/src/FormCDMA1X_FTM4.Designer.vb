Partial Class FormCDMA1X_FTM4
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelAPToneGeneratorFreq1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAPToneGeneratorFreq1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAPToneGeneratorFreq2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAPToneGeneratorFreq2 As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxCODECREG As System.Windows.Forms.ComboBox
    Public WithEvents ButtonCODECRegWrite As System.Windows.Forms.Button
    Public WithEvents ButtonCODECRegRead As System.Windows.Forms.Button
    Friend WithEvents LabelCODECRegData As System.Windows.Forms.Label
    Friend WithEvents TextBoxCODECRegData As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxAPToneGenerator As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxCODECReg As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxGainBlock As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxGainBlock As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGainBlockData As System.Windows.Forms.Label
    Friend WithEvents TextBoxGainBlockData As System.Windows.Forms.TextBox
    Public WithEvents ButtonGainBlockWrite As System.Windows.Forms.Button
    Public WithEvents ButtonGainBlockRead As System.Windows.Forms.Button
End Class
