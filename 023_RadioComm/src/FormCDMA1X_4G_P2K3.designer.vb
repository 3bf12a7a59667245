Partial Friend Class FormCDMA1X_4G_P2K3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Public WithEvents frmMemacs As System.Windows.Forms.GroupBox
    Public WithEvents cmdMemacsExecute As System.Windows.Forms.Button
    Public WithEvents txtMemacsData As System.Windows.Forms.TextBox
    Public WithEvents txtMemacsNumberDataBytes As System.Windows.Forms.TextBox
    Public WithEvents comboMemacsDevice As System.Windows.Forms.ComboBox
    Public WithEvents txtMemacsAddress As System.Windows.Forms.TextBox
    Public WithEvents optMemacsRead As System.Windows.Forms.RadioButton
    Public WithEvents optMemacsWrite As System.Windows.Forms.RadioButton
    Public WithEvents frmMEMACSFormat As System.Windows.Forms.GroupBox
    Public WithEvents optMEMACSBinary As System.Windows.Forms.RadioButton
    Public WithEvents optMEMACSHex As System.Windows.Forms.RadioButton
    Public WithEvents txtMEMACSHexData As System.Windows.Forms.TextBox
    Public WithEvents UpDownMemacsBytes As System.Windows.Forms.Label
    Public WithEvents lblMemacsData As System.Windows.Forms.Label
    Public WithEvents lblMemacsNumberBytes As System.Windows.Forms.Label
    Public WithEvents lblMemacsDevice As System.Windows.Forms.Label
    Public WithEvents lblMemacsAddress As System.Windows.Forms.Label
    Public WithEvents lblMEMACSHexData As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_I2C As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxRDWR_I2CBus As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonRDWR_I2CRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_I2CWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_I2CDeviceAddress As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_I2C As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_I2CData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRDWR_I2CLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CDeviceAddress As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CData As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CLength As System.Windows.Forms.Label
    Public WithEvents ComboBoxRDWR_I2C_SubaddressMode As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxRDWR_I2CSubAddress As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents frmIO As System.Windows.Forms.GroupBox
    Public WithEvents ComboIOAction As System.Windows.Forms.ComboBox
    Public WithEvents cmdSPIExecute As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonATCommand As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTestCommand As System.Windows.Forms.RadioButton
#End Region
End Class
