Partial Class FormGSM_2
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents lblGpioPort As System.Windows.Forms.Label
    Public WithEvents lblGpioPinMask As System.Windows.Forms.Label
    Public WithEvents lblGpioPinValues As System.Windows.Forms.Label
    Public WithEvents lblGpioPortData As System.Windows.Forms.Label
    Public WithEvents frmGpioTest As System.Windows.Forms.GroupBox
    Friend WithEvents optBP As System.Windows.Forms.RadioButton
    Friend WithEvents optAP As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonATCommand As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTestCommand As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents frmSPIP2K05 As System.Windows.Forms.GroupBox
    Public WithEvents txtRDWRSPIP2K05DataFromRadio As System.Windows.Forms.TextBox
    Public WithEvents txtRDWRSPIP2K05DataToRadio As System.Windows.Forms.TextBox
    Public WithEvents txtRDWRSPIP2K05NumBits As System.Windows.Forms.TextBox
    Public WithEvents lblRDWRSPIP2K05NumBits As System.Windows.Forms.Label
    Public WithEvents txtRDWRSPIP2K05StartBit As System.Windows.Forms.TextBox
    Public WithEvents lblRDWRSPIP2K05StartBit As System.Windows.Forms.Label
    Public WithEvents optRDWRSPIP2K05Read As System.Windows.Forms.RadioButton
    Public WithEvents optRDWRSPIP2K05Write As System.Windows.Forms.RadioButton
    Public WithEvents txtRDWRSPIP2K05RegisterNumber As System.Windows.Forms.TextBox
    Public WithEvents cmdRDWRSPIP2K05Execute As System.Windows.Forms.Button
    Public WithEvents lblRDWRSPIP2K05RegisterNumber As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_I2C As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRDWR_I2CReadLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CReadLength As System.Windows.Forms.Label
    Public WithEvents RadioButtonRDWR_I2CWriteRead As System.Windows.Forms.RadioButton
    Public WithEvents ComboBoxRDWR_I2CBus As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonRDWR_I2CRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_I2CWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_I2CSlaveAddress As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_I2C As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_I2CData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRDWR_I2CLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CSlaveAddress As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CData As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CLength As System.Windows.Forms.Label
    Public WithEvents chkRawPortPolling As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFSACUNICODE As System.Windows.Forms.CheckBox
#End Region 
End Class
