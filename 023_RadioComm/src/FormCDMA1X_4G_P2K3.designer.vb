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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmMemacs = New System.Windows.Forms.GroupBox()
        Me.cmdMemacsExecute = New System.Windows.Forms.Button()
        Me.txtMemacsData = New System.Windows.Forms.TextBox()
        Me.txtMemacsNumberDataBytes = New System.Windows.Forms.TextBox()
        Me.comboMemacsDevice = New System.Windows.Forms.ComboBox()
        Me.txtMemacsAddress = New System.Windows.Forms.TextBox()
        Me.optMemacsRead = New System.Windows.Forms.RadioButton()
        Me.optMemacsWrite = New System.Windows.Forms.RadioButton()
        Me.frmMEMACSFormat = New System.Windows.Forms.GroupBox()
        Me.optMEMACSBinary = New System.Windows.Forms.RadioButton()
        Me.optMEMACSHex = New System.Windows.Forms.RadioButton()
        Me.txtMEMACSHexData = New System.Windows.Forms.TextBox()
        Me.UpDownMemacsBytes = New System.Windows.Forms.Label()
        Me.lblMemacsData = New System.Windows.Forms.Label()
        Me.lblMemacsNumberBytes = New System.Windows.Forms.Label()
        Me.lblMemacsDevice = New System.Windows.Forms.Label()
        Me.lblMemacsAddress = New System.Windows.Forms.Label()
        Me.lblMEMACSHexData = New System.Windows.Forms.Label()
        Me.GroupBoxRDWR_I2C = New System.Windows.Forms.GroupBox()
        Me.ComboBoxRDWR_I2CBus = New System.Windows.Forms.ComboBox()
        Me.RadioButtonRDWR_I2CRead = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRDWR_I2CWrite = New System.Windows.Forms.RadioButton()
        Me.TextBoxRDWR_I2CDeviceAddress = New System.Windows.Forms.TextBox()
        Me.ButtonRDWR_I2C = New System.Windows.Forms.Button()
        Me.TextBoxRDWR_I2CData = New System.Windows.Forms.TextBox()
        Me.TextBoxRDWR_I2CLength = New System.Windows.Forms.TextBox()
        Me.LabelRDWR_I2CDeviceAddress = New System.Windows.Forms.Label()
        Me.LabelRDWR_I2CData = New System.Windows.Forms.Label()
        Me.LabelRDWR_I2CLength = New System.Windows.Forms.Label()
        Me.ComboBoxRDWR_I2C_SubaddressMode = New System.Windows.Forms.ComboBox()
        Me.TextBoxRDWR_I2CSubAddress = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.frmIO = New System.Windows.Forms.GroupBox()
        Me.ComboIOAction = New System.Windows.Forms.ComboBox()
        Me.cmdSPIExecute = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton()
        Me.ComboIOSignal = New System.Windows.Forms.ComboBox()
        Me.txtIOWriteData = New System.Windows.Forms.TextBox()
        Me.txtIOReadData = New System.Windows.Forms.TextBox()
        Me.lblIOAction = New System.Windows.Forms.Label()
        Me.lblIOSignal = New System.Windows.Forms.Label()
        Me.lblIOWriteData = New System.Windows.Forms.Label()
        Me.lblIOReadData = New System.Windows.Forms.Label()
        Me.frmSPI = New System.Windows.Forms.GroupBox()
        Me.ComboSPIDevice = New System.Windows.Forms.ComboBox()
        Me.txtSPIDataToRadio = New System.Windows.Forms.TextBox()
        Me.txtSPIDataFromRadio = New System.Windows.Forms.TextBox()
        Me.ButtonRDWR_SPI = New System.Windows.Forms.Button()
        Me.lblSPIDataFromRadio = New System.Windows.Forms.Label()
        Me.lblSPIDevice = New System.Windows.Forms.Label()
        Me.lblSPIDataToRadio = New System.Windows.Forms.Label()
        Me.frmRDWR_UART = New System.Windows.Forms.GroupBox()
        Me.txtRDWR_UARTDataOut = New System.Windows.Forms.TextBox()
        Me.cmdRDWR_UART = New System.Windows.Forms.Button()
        Me.txtRDWR_UARTData = New System.Windows.Forms.TextBox()
        Me.frmRDWR_UARTDataBits = New System.Windows.Forms.GroupBox()
        Me.optRDWR_UARTDataBits8 = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTDataBits7 = New System.Windows.Forms.RadioButton()
        Me.ComboRDWR_UARTBaud = New System.Windows.Forms.ComboBox()
        Me.frmRDWR_UARTStopBits = New System.Windows.Forms.GroupBox()
        Me.optRDWR_UARTStopBits2 = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTStopBits1 = New System.Windows.Forms.RadioButton()
        Me.frmRDWR_UARTParity = New System.Windows.Forms.GroupBox()
        Me.optRDWR_UARTParityOff = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTParityOdd = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTParityEven = New System.Windows.Forms.RadioButton()
        Me.frmRDWR_UARTPort = New System.Windows.Forms.GroupBox()
        Me.optRDWR_UARTPortUART3 = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTPortUART2 = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTPortUART1 = New System.Windows.Forms.RadioButton()
        Me.frmRDWR_UARTAction = New System.Windows.Forms.GroupBox()
        Me.optRDWR_UARTActionConfigure = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTActionWrite = New System.Windows.Forms.RadioButton()
        Me.optRDWR_UARTActionRead = New System.Windows.Forms.RadioButton()
        Me.lblRDWR_UARTReadData = New System.Windows.Forms.Label()
        Me.lblRDWR_UARTData = New System.Windows.Forms.Label()
        Me.lblRDWR_UARTBaud = New System.Windows.Forms.Label()
        Me.GroupBoxCLKSW = New System.Windows.Forms.GroupBox()
        Me.ButtonCLKSWALL = New System.Windows.Forms.Button()
        Me.ButtonCLKSWBP = New System.Windows.Forms.Button()
        Me.ButtonCLKSWAP = New System.Windows.Forms.Button()
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox()
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button()
        Me.txtRawOut = New System.Windows.Forms.TextBox()
        Me.LblRawInput = New System.Windows.Forms.Label()
        Me.frmSBSDY_LCK = New System.Windows.Forms.GroupBox()
        Me.txtSBSDYStatus = New System.Windows.Forms.TextBox()
        Me.cmdSBSDY_LCK = New System.Windows.Forms.Button()
        Me.ComboSBSDY_LCK = New System.Windows.Forms.ComboBox()
        Me.txtSBSDYData = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSBSDY_LCK = New System.Windows.Forms.Label()
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox()
        Me.frmMemacs.SuspendLayout()
        Me.frmMEMACSFormat.SuspendLayout()
        Me.GroupBoxRDWR_I2C.SuspendLayout()
        Me.frmIO.SuspendLayout()
        Me.frmSPI.SuspendLayout()
        Me.frmRDWR_UART.SuspendLayout()
        Me.frmRDWR_UARTDataBits.SuspendLayout()
        Me.frmRDWR_UARTStopBits.SuspendLayout()
        Me.frmRDWR_UARTParity.SuspendLayout()
        Me.frmRDWR_UARTPort.SuspendLayout()
        Me.frmRDWR_UARTAction.SuspendLayout()
        Me.GroupBoxCLKSW.SuspendLayout()
        Me.frmRawTestCommand.SuspendLayout()
        Me.frmSBSDY_LCK.SuspendLayout()
        Me.SuspendLayout()
        Me.frmMemacs.Controls.Add(Me.cmdMemacsExecute)
        Me.frmMemacs.Controls.Add(Me.txtMemacsData)
        Me.frmMemacs.Controls.Add(Me.txtMemacsNumberDataBytes)
        Me.frmMemacs.Controls.Add(Me.comboMemacsDevice)
        Me.frmMemacs.Controls.Add(Me.txtMemacsAddress)
        Me.frmMemacs.Controls.Add(Me.optMemacsRead)
        Me.frmMemacs.Controls.Add(Me.optMemacsWrite)
        Me.frmMemacs.Controls.Add(Me.frmMEMACSFormat)
        Me.frmMemacs.Controls.Add(Me.txtMEMACSHexData)
        Me.frmMemacs.Controls.Add(Me.UpDownMemacsBytes)
        Me.frmMemacs.Controls.Add(Me.lblMemacsData)
        Me.frmMemacs.Controls.Add(Me.lblMemacsNumberBytes)
        Me.frmMemacs.Controls.Add(Me.lblMemacsDevice)
        Me.frmMemacs.Controls.Add(Me.lblMemacsAddress)
        Me.frmMemacs.Controls.Add(Me.lblMEMACSHexData)
        Me.frmMemacs.BackColor = System.Drawing.SystemColors.Control
        Me.frmMemacs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMemacs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMemacs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMemacs.TabStop = False
        Me.frmMemacs.Text = "MEMACS"
        Me.frmMemacs.Location = New System.Drawing.Point(4, 4)
        Me.frmMemacs.Name = "frmMemacs"
        Me.frmMemacs.Size = New System.Drawing.Size(439, 121)
        Me.frmMemacs.TabIndex = 0
        Me.cmdMemacsExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemacsExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemacsExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemacsExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemacsExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemacsExecute.Text = "Execute"
        Me.cmdMemacsExecute.UseVisualStyleBackColor = False
        Me.cmdMemacsExecute.Location = New System.Drawing.Point(128, 88)
        Me.cmdMemacsExecute.Name = "cmdMemacsExecute"
        Me.cmdMemacsExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdMemacsExecute.TabIndex = 1
        Me.txtMemacsData.AcceptsReturn = True
        Me.txtMemacsData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsData.Enabled = False
        Me.txtMemacsData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsData.MaxLength = 0
        Me.txtMemacsData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsData.Location = New System.Drawing.Point(56, 47)
        Me.txtMemacsData.Name = "txtMemacsData"
        Me.txtMemacsData.Size = New System.Drawing.Size(193, 20)
        Me.txtMemacsData.TabIndex = 2
        Me.txtMemacsNumberDataBytes.AcceptsReturn = True
        Me.txtMemacsNumberDataBytes.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsNumberDataBytes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsNumberDataBytes.Enabled = False
        Me.txtMemacsNumberDataBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsNumberDataBytes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsNumberDataBytes.MaxLength = 0
        Me.txtMemacsNumberDataBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsNumberDataBytes.Text = "1"
        Me.txtMemacsNumberDataBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMemacsNumberDataBytes.Location = New System.Drawing.Point(402, 16)
        Me.txtMemacsNumberDataBytes.Name = "txtMemacsNumberDataBytes"
        Me.txtMemacsNumberDataBytes.Size = New System.Drawing.Size(27, 18)
        Me.txtMemacsNumberDataBytes.TabIndex = 3
        Me.comboMemacsDevice.BackColor = System.Drawing.SystemColors.Window
        Me.comboMemacsDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboMemacsDevice.Enabled = False
        Me.comboMemacsDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboMemacsDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboMemacsDevice.Items.AddRange(New Object() {"999 - (Manual Entry)", "000 - MCU", "001 - DSP X", "010 - DSP Y"})
        Me.comboMemacsDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboMemacsDevice.Text = "Device"
        Me.comboMemacsDevice.Location = New System.Drawing.Point(222, 16)
        Me.comboMemacsDevice.Name = "comboMemacsDevice"
        Me.comboMemacsDevice.Size = New System.Drawing.Size(113, 21)
        Me.comboMemacsDevice.TabIndex = 4
        Me.txtMemacsAddress.AcceptsReturn = True
        Me.txtMemacsAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsAddress.Enabled = False
        Me.txtMemacsAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsAddress.MaxLength = 8
        Me.txtMemacsAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsAddress.Text = "00000000"
        Me.txtMemacsAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMemacsAddress.Location = New System.Drawing.Point(53, 16)
        Me.txtMemacsAddress.Name = "txtMemacsAddress"
        Me.txtMemacsAddress.Size = New System.Drawing.Size(65, 20)
        Me.txtMemacsAddress.TabIndex = 5
        Me.optMemacsRead.BackColor = System.Drawing.SystemColors.Control
        Me.optMemacsRead.Checked = True
        Me.optMemacsRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMemacsRead.Enabled = False
        Me.optMemacsRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMemacsRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMemacsRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMemacsRead.TabStop = True
        Me.optMemacsRead.Text = "Read"
        Me.optMemacsRead.UseVisualStyleBackColor = False
        Me.optMemacsRead.Location = New System.Drawing.Point(127, 9)
        Me.optMemacsRead.Name = "optMemacsRead"
        Me.optMemacsRead.Size = New System.Drawing.Size(54, 19)
        Me.optMemacsRead.TabIndex = 6
        Me.optMemacsWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optMemacsWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMemacsWrite.Enabled = False
        Me.optMemacsWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMemacsWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMemacsWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMemacsWrite.TabStop = True
        Me.optMemacsWrite.Text = "Write"
        Me.optMemacsWrite.UseVisualStyleBackColor = False
        Me.optMemacsWrite.Location = New System.Drawing.Point(127, 24)
        Me.optMemacsWrite.Name = "optMemacsWrite"
        Me.optMemacsWrite.Size = New System.Drawing.Size(54, 19)
        Me.optMemacsWrite.TabIndex = 7
        Me.frmMEMACSFormat.Controls.Add(Me.optMEMACSBinary)
        Me.frmMEMACSFormat.Controls.Add(Me.optMEMACSHex)
        Me.frmMEMACSFormat.BackColor = System.Drawing.SystemColors.Control
        Me.frmMEMACSFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMEMACSFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMEMACSFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMEMACSFormat.TabStop = False
        Me.frmMEMACSFormat.Location = New System.Drawing.Point(24, 72)
        Me.frmMEMACSFormat.Name = "frmMEMACSFormat"
        Me.frmMEMACSFormat.Size = New System.Drawing.Size(73, 40)
        Me.frmMEMACSFormat.TabIndex = 8
        Me.optMEMACSBinary.BackColor = System.Drawing.SystemColors.Control
        Me.optMEMACSBinary.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMEMACSBinary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMEMACSBinary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMEMACSBinary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMEMACSBinary.TabStop = True
        Me.optMEMACSBinary.Text = "Binary"
        Me.optMEMACSBinary.UseVisualStyleBackColor = False
        Me.optMEMACSBinary.Location = New System.Drawing.Point(7, 8)
        Me.optMEMACSBinary.Name = "optMEMACSBinary"
        Me.optMEMACSBinary.Size = New System.Drawing.Size(57, 15)
        Me.optMEMACSBinary.TabIndex = 9
        Me.optMEMACSHex.BackColor = System.Drawing.SystemColors.Control
        Me.optMEMACSHex.Checked = True
        Me.optMEMACSHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMEMACSHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMEMACSHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMEMACSHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMEMACSHex.TabStop = True
        Me.optMEMACSHex.Text = "Hex"
        Me.optMEMACSHex.UseVisualStyleBackColor = False
        Me.optMEMACSHex.Location = New System.Drawing.Point(7, 23)
        Me.optMEMACSHex.Name = "optMEMACSHex"
        Me.optMEMACSHex.Size = New System.Drawing.Size(57, 15)
        Me.optMEMACSHex.TabIndex = 10
        Me.txtMEMACSHexData.AcceptsReturn = True
        Me.txtMEMACSHexData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMEMACSHexData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMEMACSHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMEMACSHexData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMEMACSHexData.MaxLength = 0
        Me.txtMEMACSHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMEMACSHexData.Location = New System.Drawing.Point(272, 88)
        Me.txtMEMACSHexData.Name = "txtMEMACSHexData"
        Me.txtMEMACSHexData.Size = New System.Drawing.Size(153, 20)
        Me.txtMEMACSHexData.TabIndex = 11
        Me.UpDownMemacsBytes.BackColor = System.Drawing.Color.Red
        Me.UpDownMemacsBytes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDownMemacsBytes.Text = "UpDownMemacsBytes"
        Me.UpDownMemacsBytes.Location = New System.Drawing.Point(474, 16)
        Me.UpDownMemacsBytes.Name = "UpDownMemacsBytes"
        Me.UpDownMemacsBytes.Size = New System.Drawing.Size(16, 19)
        Me.UpDownMemacsBytes.TabIndex = 12
        Me.lblMemacsData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsData.Enabled = False
        Me.lblMemacsData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsData.Text = "Data: "
        Me.lblMemacsData.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMemacsData.Location = New System.Drawing.Point(24, 50)
        Me.lblMemacsData.Name = "lblMemacsData"
        Me.lblMemacsData.Size = New System.Drawing.Size(30, 17)
        Me.lblMemacsData.TabIndex = 13
        Me.lblMemacsNumberBytes.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsNumberBytes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsNumberBytes.Enabled = False
        Me.lblMemacsNumberBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsNumberBytes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsNumberBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsNumberBytes.Text = "Number of Data Bytes:"
        Me.lblMemacsNumberBytes.Location = New System.Drawing.Point(336, 12)
        Me.lblMemacsNumberBytes.Name = "lblMemacsNumberBytes"
        Me.lblMemacsNumberBytes.Size = New System.Drawing.Size(65, 29)
        Me.lblMemacsNumberBytes.TabIndex = 14
        Me.lblMemacsDevice.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsDevice.Enabled = False
        Me.lblMemacsDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsDevice.Text = "Device:  "
        Me.lblMemacsDevice.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMemacsDevice.Location = New System.Drawing.Point(171, 19)
        Me.lblMemacsDevice.Name = "lblMemacsDevice"
        Me.lblMemacsDevice.Size = New System.Drawing.Size(47, 13)
        Me.lblMemacsDevice.TabIndex = 15
        Me.lblMemacsAddress.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsAddress.Enabled = False
        Me.lblMemacsAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsAddress.Text = "Address: "
        Me.lblMemacsAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMemacsAddress.Location = New System.Drawing.Point(5, 19)
        Me.lblMemacsAddress.Name = "lblMemacsAddress"
        Me.lblMemacsAddress.Size = New System.Drawing.Size(47, 13)
        Me.lblMemacsAddress.TabIndex = 16
        Me.lblMEMACSHexData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMEMACSHexData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMEMACSHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMEMACSHexData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMEMACSHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMEMACSHexData.Text = "Hex Data: "
        Me.lblMEMACSHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMEMACSHexData.Location = New System.Drawing.Point(216, 91)
        Me.lblMEMACSHexData.Name = "lblMEMACSHexData"
        Me.lblMEMACSHexData.Size = New System.Drawing.Size(57, 17)
        Me.lblMEMACSHexData.TabIndex = 17
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ComboBoxRDWR_I2CBus)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWrite)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CDeviceAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ButtonRDWR_I2C)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CDeviceAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ComboBoxRDWR_I2C_SubaddressMode)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CSubAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.Label1)
        Me.GroupBoxRDWR_I2C.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_I2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_I2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_I2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_I2C.TabStop = False
        Me.GroupBoxRDWR_I2C.Text = "RDWR_I2C"
        Me.GroupBoxRDWR_I2C.Location = New System.Drawing.Point(4, 129)
        Me.GroupBoxRDWR_I2C.Name = "GroupBoxRDWR_I2C"
        Me.GroupBoxRDWR_I2C.Size = New System.Drawing.Size(243, 238)
        Me.GroupBoxRDWR_I2C.TabIndex = 18
        Me.ComboBoxRDWR_I2CBus.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxRDWR_I2CBus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxRDWR_I2CBus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRDWR_I2CBus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxRDWR_I2CBus.Items.AddRange(New Object() {"00 - MCU", "01 - GPU"})
        Me.ComboBoxRDWR_I2CBus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxRDWR_I2CBus.Text = "Select I2C Bus:"
        Me.ComboBoxRDWR_I2CBus.Location = New System.Drawing.Point(72, 8)
        Me.ComboBoxRDWR_I2CBus.Name = "ComboBoxRDWR_I2CBus"
        Me.ComboBoxRDWR_I2CBus.Size = New System.Drawing.Size(161, 21)
        Me.ComboBoxRDWR_I2CBus.TabIndex = 19
        Me.RadioButtonRDWR_I2CRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_I2CRead.Checked = True
        Me.RadioButtonRDWR_I2CRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_I2CRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_I2CRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_I2CRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_I2CRead.TabStop = True
        Me.RadioButtonRDWR_I2CRead.Text = "Read"
        Me.RadioButtonRDWR_I2CRead.UseVisualStyleBackColor = False
        Me.RadioButtonRDWR_I2CRead.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_I2CRead.Name = "RadioButtonRDWR_I2CRead"
        Me.RadioButtonRDWR_I2CRead.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonRDWR_I2CRead.TabIndex = 20
        Me.RadioButtonRDWR_I2CWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_I2CWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_I2CWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_I2CWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_I2CWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_I2CWrite.TabStop = True
        Me.RadioButtonRDWR_I2CWrite.Text = "Write"
        Me.RadioButtonRDWR_I2CWrite.UseVisualStyleBackColor = False
        Me.RadioButtonRDWR_I2CWrite.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_I2CWrite.Name = "RadioButtonRDWR_I2CWrite"
        Me.RadioButtonRDWR_I2CWrite.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonRDWR_I2CWrite.TabIndex = 21
        Me.TextBoxRDWR_I2CDeviceAddress.Location = New System.Drawing.Point(8, 119)
        Me.TextBoxRDWR_I2CDeviceAddress.Name = "TextBoxRDWR_I2CDeviceAddress"
        Me.TextBoxRDWR_I2CDeviceAddress.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CDeviceAddress.TabIndex = 22
        Me.ButtonRDWR_I2C.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRDWR_I2C.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRDWR_I2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRDWR_I2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRDWR_I2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRDWR_I2C.Text = "Execute"
        Me.ButtonRDWR_I2C.UseVisualStyleBackColor = False
        Me.ButtonRDWR_I2C.Location = New System.Drawing.Point(8, 71)
        Me.ButtonRDWR_I2C.Name = "ButtonRDWR_I2C"
        Me.ButtonRDWR_I2C.Size = New System.Drawing.Size(54, 21)
        Me.ButtonRDWR_I2C.TabIndex = 23
        Me.TextBoxRDWR_I2CData.AcceptsReturn = True
        Me.TextBoxRDWR_I2CData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CData.MaxLength = 0
        Me.TextBoxRDWR_I2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CData.Location = New System.Drawing.Point(64, 95)
        Me.TextBoxRDWR_I2CData.Name = "TextBoxRDWR_I2CData"
        Me.TextBoxRDWR_I2CData.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxRDWR_I2CData.TabIndex = 24
        Me.TextBoxRDWR_I2CLength.AcceptsReturn = True
        Me.TextBoxRDWR_I2CLength.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CLength.MaxLength = 4
        Me.TextBoxRDWR_I2CLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CLength.Text = "0"
        Me.TextBoxRDWR_I2CLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxRDWR_I2CLength.Location = New System.Drawing.Point(200, 52)
        Me.TextBoxRDWR_I2CLength.Name = "TextBoxRDWR_I2CLength"
        Me.TextBoxRDWR_I2CLength.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxRDWR_I2CLength.TabIndex = 25
        Me.LabelRDWR_I2CDeviceAddress.Text = "Device Address (2 Bytes)"
        Me.LabelRDWR_I2CDeviceAddress.Location = New System.Drawing.Point(8, 143)
        Me.LabelRDWR_I2CDeviceAddress.Name = "LabelRDWR_I2CDeviceAddress"
        Me.LabelRDWR_I2CDeviceAddress.Size = New System.Drawing.Size(100, 17)
        Me.LabelRDWR_I2CDeviceAddress.TabIndex = 26
        Me.LabelRDWR_I2CData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CData.Text = "Data:"
        Me.LabelRDWR_I2CData.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelRDWR_I2CData.Location = New System.Drawing.Point(16, 95)
        Me.LabelRDWR_I2CData.Name = "LabelRDWR_I2CData"
        Me.LabelRDWR_I2CData.Size = New System.Drawing.Size(41, 17)
        Me.LabelRDWR_I2CData.TabIndex = 27
        Me.LabelRDWR_I2CLength.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CLength.Text = "Length (Dec)"
        Me.LabelRDWR_I2CLength.Location = New System.Drawing.Point(120, 52)
        Me.LabelRDWR_I2CLength.Name = "LabelRDWR_I2CLength"
        Me.LabelRDWR_I2CLength.Size = New System.Drawing.Size(72, 16)
        Me.LabelRDWR_I2CLength.TabIndex = 28
        Me.ComboBoxRDWR_I2C_SubaddressMode.Items.AddRange(New Object() {"0000 - No Sub Address", "0001 - 8 Bit Sub Address", "0002 - 16 Bit Sub Address"})
        Me.ComboBoxRDWR_I2C_SubaddressMode.Location = New System.Drawing.Point(8, 164)
        Me.ComboBoxRDWR_I2C_SubaddressMode.Name = "ComboBoxRDWR_I2C_SubaddressMode"
        Me.ComboBoxRDWR_I2C_SubaddressMode.Size = New System.Drawing.Size(150, 21)
        Me.ComboBoxRDWR_I2C_SubaddressMode.TabIndex = 29
        Me.TextBoxRDWR_I2CSubAddress.Location = New System.Drawing.Point(8, 189)
        Me.TextBoxRDWR_I2CSubAddress.Name = "TextBoxRDWR_I2CSubAddress"
        Me.TextBoxRDWR_I2CSubAddress.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CSubAddress.TabIndex = 30
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Text = "Sub Address (4 Bytes)"
        Me.Label1.Location = New System.Drawing.Point(8, 213)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 31
        Me.frmIO.Controls.Add(Me.ComboIOAction)
        Me.frmIO.Controls.Add(Me.ComboIOSignal)
        Me.frmIO.Controls.Add(Me.txtIOWriteData)
        Me.frmIO.Controls.Add(Me.txtIOReadData)
        Me.frmIO.Controls.Add(Me.lblIOAction)
        Me.frmIO.Controls.Add(Me.lblIOSignal)
        Me.frmIO.Controls.Add(Me.lblIOWriteData)
        Me.frmIO.Controls.Add(Me.lblIOReadData)
        Me.frmIO.BackColor = System.Drawing.SystemColors.Control
        Me.frmIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIO.TabStop = False
        Me.frmIO.Text = "RDWR_IO"
        Me.frmIO.Location = New System.Drawing.Point(447, 4)
        Me.frmIO.Name = "frmIO"
        Me.frmIO.Size = New System.Drawing.Size(232, 134)
        Me.frmIO.TabIndex = 32
        Me.ComboIOAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOAction.Items.AddRange(New Object() {"00 - Read", "01 - Write", "02 - Enable Alt Sig", "03 - Disable Alt Sig"})
        Me.ComboIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOAction.Location = New System.Drawing.Point(56, 22)
        Me.ComboIOAction.Name = "ComboIOAction"
        Me.ComboIOAction.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOAction.TabIndex = 33
        Me.cmdSPIExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSPIExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSPIExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSPIExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSPIExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSPIExecute.Text = "Execute"
        Me.cmdSPIExecute.UseVisualStyleBackColor = False
        Me.cmdSPIExecute.Location = New System.Drawing.Point(216, 22)
        Me.cmdSPIExecute.Name = "cmdSPIExecute"
        Me.cmdSPIExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdSPIExecute.TabIndex = 34
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command selec" & "tion below or USB test commands will not function."
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 40)
        Me.Label2.TabIndex = 35
        Me.RadioButtonATCommand.Text = "AT Modem Command"
        Me.RadioButtonATCommand.Location = New System.Drawing.Point(104, 90)
        Me.RadioButtonATCommand.Name = "RadioButtonATCommand"
        Me.RadioButtonATCommand.Size = New System.Drawing.Size(128, 16)
        Me.RadioButtonATCommand.TabIndex = 36
        Me.RadioButtonTestCommand.Checked = True
        Me.RadioButtonTestCommand.TabStop = True
        Me.RadioButtonTestCommand.Text = "Test Command"
        Me.RadioButtonTestCommand.Location = New System.Drawing.Point(8, 90)
        Me.RadioButtonTestCommand.Name = "RadioButtonTestCommand"
        Me.RadioButtonTestCommand.Size = New System.Drawing.Size(96, 16)
        Me.RadioButtonTestCommand.TabIndex = 37
        Me.ComboIOSignal.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOSignal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOSignal.Enabled = False
        Me.ComboIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOSignal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOSignal.Items.AddRange(New Object() {"99 - Manual Entry", "00 - CTS2_B", "01 - RI2_B", "02 - DSR2_B", "03 - DCD2_B", "04 - DTR2_B", "05 - OPT1", "06 - OPT2", "07 - BLUE_HOST_WAKE", "08 - BLUE_WAKE", "09 - LOGIC_SENSE", "0A - SWB+_EN", "0B - Midrate 1", "0C - Midrate 2", "0D - VID_RESET", "0E - VID_MODE_SEL", "0F - VID_PD", "10 - VID_CTS", "11 - VID_RTS", "12 - VID_RX", "13 - VID_TX", "14 - VID_SWB+_EN", "15 - MUX CTS", "16 - MUX RI/DSR", "21 - Set_Charger_Cur", "22 - SWB+ FET", "23 - PPD_INTB", "24 - SNP_INT_CTL", "25 - SNP_INTB", "60 - Alt CTS", "61 - Alt RI", "62 - Alt DSR"})
        Me.ComboIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOSignal.Location = New System.Drawing.Point(56, 48)
        Me.ComboIOSignal.Name = "ComboIOSignal"
        Me.ComboIOSignal.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOSignal.TabIndex = 38
        Me.txtIOWriteData.AcceptsReturn = True
        Me.txtIOWriteData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOWriteData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOWriteData.Enabled = False
        Me.txtIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOWriteData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOWriteData.MaxLength = 1
        Me.txtIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOWriteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtIOWriteData.Location = New System.Drawing.Point(144, 80)
        Me.txtIOWriteData.Name = "txtIOWriteData"
        Me.txtIOWriteData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOWriteData.TabIndex = 39
        Me.txtIOReadData.AcceptsReturn = True
        Me.txtIOReadData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOReadData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOReadData.Enabled = False
        Me.txtIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOReadData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOReadData.MaxLength = 1
        Me.txtIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOReadData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtIOReadData.Location = New System.Drawing.Point(192, 104)
        Me.txtIOReadData.Name = "txtIOReadData"
        Me.txtIOReadData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOReadData.TabIndex = 40
        Me.lblIOAction.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOAction.Text = "Action:  "
        Me.lblIOAction.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIOAction.Location = New System.Drawing.Point(8, 24)
        Me.lblIOAction.Name = "lblIOAction"
        Me.lblIOAction.Size = New System.Drawing.Size(37, 13)
        Me.lblIOAction.TabIndex = 41
        Me.lblIOSignal.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOSignal.Enabled = False
        Me.lblIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOSignal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOSignal.Text = "Signal:  "
        Me.lblIOSignal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIOSignal.Location = New System.Drawing.Point(8, 51)
        Me.lblIOSignal.Name = "lblIOSignal"
        Me.lblIOSignal.Size = New System.Drawing.Size(37, 13)
        Me.lblIOSignal.TabIndex = 42
        Me.lblIOWriteData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOWriteData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOWriteData.Enabled = False
        Me.lblIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOWriteData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOWriteData.Text = "Write Data:  "
        Me.lblIOWriteData.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIOWriteData.Location = New System.Drawing.Point(80, 80)
        Me.lblIOWriteData.Name = "lblIOWriteData"
        Me.lblIOWriteData.Size = New System.Drawing.Size(65, 13)
        Me.lblIOWriteData.TabIndex = 43
        Me.lblIOReadData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOReadData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOReadData.Enabled = False
        Me.lblIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOReadData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOReadData.Text = "Response Data:  "
        Me.lblIOReadData.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIOReadData.Location = New System.Drawing.Point(96, 104)
        Me.lblIOReadData.Name = "lblIOReadData"
        Me.lblIOReadData.Size = New System.Drawing.Size(97, 13)
        Me.lblIOReadData.TabIndex = 44
        Me.frmSPI.Controls.Add(Me.cmdSPIExecute)
        Me.frmSPI.Controls.Add(Me.ComboSPIDevice)
        Me.frmSPI.Controls.Add(Me.txtSPIDataToRadio)
        Me.frmSPI.Controls.Add(Me.txtSPIDataFromRadio)
        Me.frmSPI.Controls.Add(Me.ButtonRDWR_SPI)
        Me.frmSPI.Controls.Add(Me.lblSPIDataFromRadio)
        Me.frmSPI.Controls.Add(Me.lblSPIDevice)
        Me.frmSPI.Controls.Add(Me.lblSPIDataToRadio)
        Me.frmSPI.BackColor = System.Drawing.SystemColors.Control
        Me.frmSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSPI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSPI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSPI.TabStop = False
        Me.frmSPI.Text = "RDWR_SPI"
        Me.frmSPI.Location = New System.Drawing.Point(447, 142)
        Me.frmSPI.Name = "frmSPI"
        Me.frmSPI.Size = New System.Drawing.Size(281, 161)
        Me.frmSPI.TabIndex = 45
        Me.ComboSPIDevice.BackColor = System.Drawing.SystemColors.Window
        Me.ComboSPIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSPIDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSPIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSPIDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSPIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "07 - SEAWEED", "08 - ALGAE", "09 - NEPTUNE", "0A - PCAP_AP", "0B - PCAP_BP", "0C - Harmony", "0D - FunLights", "0E - Polaris II", "10 - AUL", "11 - TransAAM"})
        Me.ComboSPIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSPIDevice.Location = New System.Drawing.Point(56, 22)
        Me.ComboSPIDevice.Name = "ComboSPIDevice"
        Me.ComboSPIDevice.Size = New System.Drawing.Size(113, 21)
        Me.ComboSPIDevice.TabIndex = 46
        Me.txtSPIDataToRadio.AcceptsReturn = True
        Me.txtSPIDataToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPIDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPIDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPIDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPIDataToRadio.MaxLength = 0
        Me.txtSPIDataToRadio.Multiline = True
        Me.txtSPIDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPIDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSPIDataToRadio.WordWrap = False
        Me.txtSPIDataToRadio.Location = New System.Drawing.Point(112, 47)
        Me.txtSPIDataToRadio.Name = "txtSPIDataToRadio"
        Me.txtSPIDataToRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtSPIDataToRadio.TabIndex = 47
        Me.txtSPIDataFromRadio.AcceptsReturn = True
        Me.txtSPIDataFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPIDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPIDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPIDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPIDataFromRadio.MaxLength = 0
        Me.txtSPIDataFromRadio.Multiline = True
        Me.txtSPIDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPIDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSPIDataFromRadio.WordWrap = False
        Me.txtSPIDataFromRadio.Location = New System.Drawing.Point(112, 89)
        Me.txtSPIDataFromRadio.Name = "txtSPIDataFromRadio"
        Me.txtSPIDataFromRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtSPIDataFromRadio.TabIndex = 48
        Me.ButtonRDWR_SPI.Text = "Execute"
        Me.ButtonRDWR_SPI.Location = New System.Drawing.Point(8, 130)
        Me.ButtonRDWR_SPI.Name = "ButtonRDWR_SPI"
        Me.ButtonRDWR_SPI.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_SPI.TabIndex = 49
        Me.lblSPIDataFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDataFromRadio.Text = "Data FROM Radio: "
        Me.lblSPIDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSPIDataFromRadio.Location = New System.Drawing.Point(8, 92)
        Me.lblSPIDataFromRadio.Name = "lblSPIDataFromRadio"
        Me.lblSPIDataFromRadio.Size = New System.Drawing.Size(97, 17)
        Me.lblSPIDataFromRadio.TabIndex = 50
        Me.lblSPIDevice.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDevice.Text = "Device:  "
        Me.lblSPIDevice.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSPIDevice.Location = New System.Drawing.Point(8, 24)
        Me.lblSPIDevice.Name = "lblSPIDevice"
        Me.lblSPIDevice.Size = New System.Drawing.Size(37, 13)
        Me.lblSPIDevice.TabIndex = 51
        Me.lblSPIDataToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDataToRadio.Text = "Data TO Radio: "
        Me.lblSPIDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSPIDataToRadio.Location = New System.Drawing.Point(16, 50)
        Me.lblSPIDataToRadio.Name = "lblSPIDataToRadio"
        Me.lblSPIDataToRadio.Size = New System.Drawing.Size(89, 17)
        Me.lblSPIDataToRadio.TabIndex = 52
        Me.frmRDWR_UART.Controls.Add(Me.txtRDWR_UARTDataOut)
        Me.frmRDWR_UART.Controls.Add(Me.cmdRDWR_UART)
        Me.frmRDWR_UART.Controls.Add(Me.txtRDWR_UARTData)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTDataBits)
        Me.frmRDWR_UART.Controls.Add(Me.ComboRDWR_UARTBaud)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTStopBits)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTParity)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTPort)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTAction)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTReadData)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTData)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTBaud)
        Me.frmRDWR_UART.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UART.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UART.TabStop = False
        Me.frmRDWR_UART.Text = "RDWR_UART"
        Me.frmRDWR_UART.Location = New System.Drawing.Point(732, 4)
        Me.frmRDWR_UART.Name = "frmRDWR_UART"
        Me.frmRDWR_UART.Size = New System.Drawing.Size(161, 289)
        Me.frmRDWR_UART.TabIndex = 53
        Me.txtRDWR_UARTDataOut.AcceptsReturn = True
        Me.txtRDWR_UARTDataOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_UARTDataOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_UARTDataOut.Enabled = False
        Me.txtRDWR_UARTDataOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_UARTDataOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_UARTDataOut.MaxLength = 0
        Me.txtRDWR_UARTDataOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_UARTDataOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRDWR_UARTDataOut.Location = New System.Drawing.Point(104, 264)
        Me.txtRDWR_UARTDataOut.Name = "txtRDWR_UARTDataOut"
        Me.txtRDWR_UARTDataOut.Size = New System.Drawing.Size(33, 20)
        Me.txtRDWR_UARTDataOut.TabIndex = 54
        Me.cmdRDWR_UART.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRDWR_UART.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRDWR_UART.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRDWR_UART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRDWR_UART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRDWR_UART.Text = "Set "
        Me.cmdRDWR_UART.UseVisualStyleBackColor = False
        Me.cmdRDWR_UART.Location = New System.Drawing.Point(16, 264)
        Me.cmdRDWR_UART.Name = "cmdRDWR_UART"
        Me.cmdRDWR_UART.Size = New System.Drawing.Size(41, 21)
        Me.cmdRDWR_UART.TabIndex = 55
        Me.txtRDWR_UARTData.AcceptsReturn = True
        Me.txtRDWR_UARTData.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_UARTData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_UARTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_UARTData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_UARTData.MaxLength = 2
        Me.txtRDWR_UARTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_UARTData.Text = "00"
        Me.txtRDWR_UARTData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRDWR_UARTData.Location = New System.Drawing.Point(104, 216)
        Me.txtRDWR_UARTData.Name = "txtRDWR_UARTData"
        Me.txtRDWR_UARTData.Size = New System.Drawing.Size(25, 20)
        Me.txtRDWR_UARTData.TabIndex = 56
        Me.frmRDWR_UARTDataBits.Controls.Add(Me.optRDWR_UARTDataBits8)
        Me.frmRDWR_UARTDataBits.Controls.Add(Me.optRDWR_UARTDataBits7)
        Me.frmRDWR_UARTDataBits.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTDataBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTDataBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTDataBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTDataBits.TabStop = False
        Me.frmRDWR_UARTDataBits.Text = "Data Bits"
        Me.frmRDWR_UARTDataBits.Location = New System.Drawing.Point(8, 200)
        Me.frmRDWR_UARTDataBits.Name = "frmRDWR_UARTDataBits"
        Me.frmRDWR_UARTDataBits.Size = New System.Drawing.Size(65, 51)
        Me.frmRDWR_UARTDataBits.TabIndex = 57
        Me.optRDWR_UARTDataBits8.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTDataBits8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTDataBits8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTDataBits8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTDataBits8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTDataBits8.TabStop = True
        Me.optRDWR_UARTDataBits8.Text = "8 Bits"
        Me.optRDWR_UARTDataBits8.UseVisualStyleBackColor = False
        Me.optRDWR_UARTDataBits8.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTDataBits8.Name = "optRDWR_UARTDataBits8"
        Me.optRDWR_UARTDataBits8.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTDataBits8.TabIndex = 58
        Me.optRDWR_UARTDataBits7.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTDataBits7.Checked = True
        Me.optRDWR_UARTDataBits7.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTDataBits7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTDataBits7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTDataBits7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTDataBits7.TabStop = True
        Me.optRDWR_UARTDataBits7.Text = "7 Bits"
        Me.optRDWR_UARTDataBits7.UseVisualStyleBackColor = False
        Me.optRDWR_UARTDataBits7.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTDataBits7.Name = "optRDWR_UARTDataBits7"
        Me.optRDWR_UARTDataBits7.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTDataBits7.TabIndex = 59
        Me.ComboRDWR_UARTBaud.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRDWR_UARTBaud.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRDWR_UARTBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRDWR_UARTBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRDWR_UARTBaud.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRDWR_UARTBaud.Items.AddRange(New Object() {"Auto Detect", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "57600", "115200", "230400", "460800", "812500"})
        Me.ComboRDWR_UARTBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRDWR_UARTBaud.Location = New System.Drawing.Point(8, 176)
        Me.ComboRDWR_UARTBaud.Name = "ComboRDWR_UARTBaud"
        Me.ComboRDWR_UARTBaud.Size = New System.Drawing.Size(145, 21)
        Me.ComboRDWR_UARTBaud.TabIndex = 60
        Me.frmRDWR_UARTStopBits.Controls.Add(Me.optRDWR_UARTStopBits2)
        Me.frmRDWR_UARTStopBits.Controls.Add(Me.optRDWR_UARTStopBits1)
        Me.frmRDWR_UARTStopBits.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTStopBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTStopBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTStopBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTStopBits.TabStop = False
        Me.frmRDWR_UARTStopBits.Text = "Stop Bits"
        Me.frmRDWR_UARTStopBits.Location = New System.Drawing.Point(80, 88)
        Me.frmRDWR_UARTStopBits.Name = "frmRDWR_UARTStopBits"
        Me.frmRDWR_UARTStopBits.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTStopBits.TabIndex = 61
        Me.optRDWR_UARTStopBits2.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTStopBits2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTStopBits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTStopBits2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTStopBits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTStopBits2.TabStop = True
        Me.optRDWR_UARTStopBits2.Text = "2 Bits"
        Me.optRDWR_UARTStopBits2.UseVisualStyleBackColor = False
        Me.optRDWR_UARTStopBits2.Location = New System.Drawing.Point(8, 40)
        Me.optRDWR_UARTStopBits2.Name = "optRDWR_UARTStopBits2"
        Me.optRDWR_UARTStopBits2.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTStopBits2.TabIndex = 62
        Me.optRDWR_UARTStopBits1.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTStopBits1.Checked = True
        Me.optRDWR_UARTStopBits1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTStopBits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTStopBits1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTStopBits1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTStopBits1.TabStop = True
        Me.optRDWR_UARTStopBits1.Text = "1 Bit"
        Me.optRDWR_UARTStopBits1.UseVisualStyleBackColor = False
        Me.optRDWR_UARTStopBits1.Location = New System.Drawing.Point(8, 24)
        Me.optRDWR_UARTStopBits1.Name = "optRDWR_UARTStopBits1"
        Me.optRDWR_UARTStopBits1.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTStopBits1.TabIndex = 63
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityOff)
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityOdd)
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityEven)
        Me.frmRDWR_UARTParity.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTParity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTParity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTParity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTParity.TabStop = False
        Me.frmRDWR_UARTParity.Text = "Parity"
        Me.frmRDWR_UARTParity.Location = New System.Drawing.Point(8, 88)
        Me.frmRDWR_UARTParity.Name = "frmRDWR_UARTParity"
        Me.frmRDWR_UARTParity.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTParity.TabIndex = 64
        Me.optRDWR_UARTParityOff.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityOff.TabStop = True
        Me.optRDWR_UARTParityOff.Text = "Off"
        Me.optRDWR_UARTParityOff.UseVisualStyleBackColor = False
        Me.optRDWR_UARTParityOff.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTParityOff.Name = "optRDWR_UARTParityOff"
        Me.optRDWR_UARTParityOff.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityOff.TabIndex = 65
        Me.optRDWR_UARTParityOdd.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityOdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityOdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityOdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityOdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityOdd.TabStop = True
        Me.optRDWR_UARTParityOdd.Text = "Odd"
        Me.optRDWR_UARTParityOdd.UseVisualStyleBackColor = False
        Me.optRDWR_UARTParityOdd.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTParityOdd.Name = "optRDWR_UARTParityOdd"
        Me.optRDWR_UARTParityOdd.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityOdd.TabIndex = 66
        Me.optRDWR_UARTParityEven.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityEven.Checked = True
        Me.optRDWR_UARTParityEven.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityEven.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityEven.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityEven.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityEven.TabStop = True
        Me.optRDWR_UARTParityEven.Text = "Even"
        Me.optRDWR_UARTParityEven.UseVisualStyleBackColor = False
        Me.optRDWR_UARTParityEven.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTParityEven.Name = "optRDWR_UARTParityEven"
        Me.optRDWR_UARTParityEven.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityEven.TabIndex = 67
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART3)
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART2)
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART1)
        Me.frmRDWR_UARTPort.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTPort.TabStop = False
        Me.frmRDWR_UARTPort.Text = "Port"
        Me.frmRDWR_UARTPort.Location = New System.Drawing.Point(80, 16)
        Me.frmRDWR_UARTPort.Name = "frmRDWR_UARTPort"
        Me.frmRDWR_UARTPort.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTPort.TabIndex = 68
        Me.optRDWR_UARTPortUART3.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART3.TabStop = True
        Me.optRDWR_UARTPortUART3.Text = "UART3"
        Me.optRDWR_UARTPortUART3.UseVisualStyleBackColor = False
        Me.optRDWR_UARTPortUART3.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTPortUART3.Name = "optRDWR_UARTPortUART3"
        Me.optRDWR_UARTPortUART3.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART3.TabIndex = 69
        Me.optRDWR_UARTPortUART2.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART2.TabStop = True
        Me.optRDWR_UARTPortUART2.Text = "UART2"
        Me.optRDWR_UARTPortUART2.UseVisualStyleBackColor = False
        Me.optRDWR_UARTPortUART2.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTPortUART2.Name = "optRDWR_UARTPortUART2"
        Me.optRDWR_UARTPortUART2.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART2.TabIndex = 70
        Me.optRDWR_UARTPortUART1.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART1.Checked = True
        Me.optRDWR_UARTPortUART1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART1.TabStop = True
        Me.optRDWR_UARTPortUART1.Text = "UART1"
        Me.optRDWR_UARTPortUART1.UseVisualStyleBackColor = False
        Me.optRDWR_UARTPortUART1.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTPortUART1.Name = "optRDWR_UARTPortUART1"
        Me.optRDWR_UARTPortUART1.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART1.TabIndex = 71
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionConfigure)
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionWrite)
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionRead)
        Me.frmRDWR_UARTAction.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTAction.TabStop = False
        Me.frmRDWR_UARTAction.Text = "Action"
        Me.frmRDWR_UARTAction.Location = New System.Drawing.Point(8, 16)
        Me.frmRDWR_UARTAction.Name = "frmRDWR_UARTAction"
        Me.frmRDWR_UARTAction.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTAction.TabIndex = 72
        Me.optRDWR_UARTActionConfigure.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionConfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionConfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionConfigure.TabStop = True
        Me.optRDWR_UARTActionConfigure.Text = "Config"
        Me.optRDWR_UARTActionConfigure.UseVisualStyleBackColor = False
        Me.optRDWR_UARTActionConfigure.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTActionConfigure.Name = "optRDWR_UARTActionConfigure"
        Me.optRDWR_UARTActionConfigure.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTActionConfigure.TabIndex = 73
        Me.optRDWR_UARTActionWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionWrite.TabStop = True
        Me.optRDWR_UARTActionWrite.Text = "Write"
        Me.optRDWR_UARTActionWrite.UseVisualStyleBackColor = False
        Me.optRDWR_UARTActionWrite.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTActionWrite.Name = "optRDWR_UARTActionWrite"
        Me.optRDWR_UARTActionWrite.Size = New System.Drawing.Size(49, 17)
        Me.optRDWR_UARTActionWrite.TabIndex = 74
        Me.optRDWR_UARTActionRead.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionRead.Checked = True
        Me.optRDWR_UARTActionRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionRead.TabStop = True
        Me.optRDWR_UARTActionRead.Text = "Read"
        Me.optRDWR_UARTActionRead.UseVisualStyleBackColor = False
        Me.optRDWR_UARTActionRead.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTActionRead.Name = "optRDWR_UARTActionRead"
        Me.optRDWR_UARTActionRead.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTActionRead.TabIndex = 75
        Me.lblRDWR_UARTReadData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTReadData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTReadData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTReadData.Text = "Read Data"
        Me.lblRDWR_UARTReadData.Location = New System.Drawing.Point(96, 248)
        Me.lblRDWR_UARTReadData.Name = "lblRDWR_UARTReadData"
        Me.lblRDWR_UARTReadData.Size = New System.Drawing.Size(60, 17)
        Me.lblRDWR_UARTReadData.TabIndex = 76
        Me.lblRDWR_UARTData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTData.Text = "Data"
        Me.lblRDWR_UARTData.Location = New System.Drawing.Point(104, 200)
        Me.lblRDWR_UARTData.Name = "lblRDWR_UARTData"
        Me.lblRDWR_UARTData.Size = New System.Drawing.Size(33, 17)
        Me.lblRDWR_UARTData.TabIndex = 77
        Me.lblRDWR_UARTBaud.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTBaud.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTBaud.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTBaud.Text = "Baud:"
        Me.lblRDWR_UARTBaud.Location = New System.Drawing.Point(8, 160)
        Me.lblRDWR_UARTBaud.Name = "lblRDWR_UARTBaud"
        Me.lblRDWR_UARTBaud.Size = New System.Drawing.Size(73, 17)
        Me.lblRDWR_UARTBaud.TabIndex = 78
        Me.GroupBoxCLKSW.Controls.Add(Me.ButtonCLKSWALL)
        Me.GroupBoxCLKSW.Controls.Add(Me.ButtonCLKSWBP)
        Me.GroupBoxCLKSW.Controls.Add(Me.ButtonCLKSWAP)
        Me.GroupBoxCLKSW.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxCLKSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCLKSW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxCLKSW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxCLKSW.TabStop = False
        Me.GroupBoxCLKSW.Text = "ACCEL"
        Me.GroupBoxCLKSW.Location = New System.Drawing.Point(732, 297)
        Me.GroupBoxCLKSW.Name = "GroupBoxCLKSW"
        Me.GroupBoxCLKSW.Size = New System.Drawing.Size(116, 101)
        Me.GroupBoxCLKSW.TabIndex = 79
        Me.ButtonCLKSWALL.Text = "ALL"
        Me.ButtonCLKSWALL.Location = New System.Drawing.Point(8, 16)
        Me.ButtonCLKSWALL.Name = "ButtonCLKSWALL"
        Me.ButtonCLKSWALL.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCLKSWALL.TabIndex = 80
        Me.ButtonCLKSWBP.Text = "BP"
        Me.ButtonCLKSWBP.Location = New System.Drawing.Point(8, 43)
        Me.ButtonCLKSWBP.Name = "ButtonCLKSWBP"
        Me.ButtonCLKSWBP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCLKSWBP.TabIndex = 81
        Me.ButtonCLKSWAP.Text = "AP"
        Me.ButtonCLKSWAP.Location = New System.Drawing.Point(8, 70)
        Me.ButtonCLKSWAP.Name = "ButtonCLKSWAP"
        Me.ButtonCLKSWAP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCLKSWAP.TabIndex = 82
        Me.frmRawTestCommand.Controls.Add(Me.Label2)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonATCommand)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonTestCommand)
        Me.frmRawTestCommand.Controls.Add(Me.cmdExecuteRawCommand)
        Me.frmRawTestCommand.Controls.Add(Me.txtRawOut)
        Me.frmRawTestCommand.Controls.Add(Me.LblRawInput)
        Me.frmRawTestCommand.Controls.Add(Me.chkRawPortPolling)
        Me.frmRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
        Me.frmRawTestCommand.Location = New System.Drawing.Point(897, 4)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.Size = New System.Drawing.Size(376, 134)
        Me.frmRawTestCommand.TabIndex = 83
        Me.cmdExecuteRawCommand.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExecuteRawCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExecuteRawCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExecuteRawCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExecuteRawCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExecuteRawCommand.Text = "Execute"
        Me.cmdExecuteRawCommand.UseVisualStyleBackColor = False
        Me.cmdExecuteRawCommand.Location = New System.Drawing.Point(240, 64)
        Me.cmdExecuteRawCommand.Name = "cmdExecuteRawCommand"
        Me.cmdExecuteRawCommand.Size = New System.Drawing.Size(56, 25)
        Me.cmdExecuteRawCommand.TabIndex = 84
        Me.txtRawOut.AcceptsReturn = True
        Me.txtRawOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRawOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRawOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRawOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRawOut.MaxLength = 0
        Me.txtRawOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawOut.Text = "Enter Data Here"
        Me.txtRawOut.Location = New System.Drawing.Point(64, 24)
        Me.txtRawOut.Name = "txtRawOut"
        Me.txtRawOut.Size = New System.Drawing.Size(304, 20)
        Me.txtRawOut.TabIndex = 85
        Me.LblRawInput.BackColor = System.Drawing.SystemColors.Control
        Me.LblRawInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRawInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRawInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRawInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRawInput.Text = "To Radio:"
        Me.LblRawInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblRawInput.Location = New System.Drawing.Point(7, 24)
        Me.LblRawInput.Name = "LblRawInput"
        Me.LblRawInput.Size = New System.Drawing.Size(49, 17)
        Me.LblRawInput.TabIndex = 86
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYStatus)
        Me.frmSBSDY_LCK.Controls.Add(Me.cmdSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.ComboSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYData)
        Me.frmSBSDY_LCK.Controls.Add(Me.Label6)
        Me.frmSBSDY_LCK.Controls.Add(Me.lblSBSDY_LCK)
        Me.frmSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.frmSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSBSDY_LCK.TabStop = False
        Me.frmSBSDY_LCK.Text = "SBSDY_LCK"
        Me.frmSBSDY_LCK.Location = New System.Drawing.Point(897, 142)
        Me.frmSBSDY_LCK.Name = "frmSBSDY_LCK"
        Me.frmSBSDY_LCK.Size = New System.Drawing.Size(185, 96)
        Me.frmSBSDY_LCK.TabIndex = 87
        Me.txtSBSDYStatus.AcceptsReturn = True
        Me.txtSBSDYStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYStatus.Enabled = False
        Me.txtSBSDYStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYStatus.MaxLength = 0
        Me.txtSBSDYStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYStatus.Location = New System.Drawing.Point(72, 37)
        Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
        Me.txtSBSDYStatus.Size = New System.Drawing.Size(41, 20)
        Me.txtSBSDYStatus.TabIndex = 88
        Me.cmdSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSBSDY_LCK.Text = "Execute"
        Me.cmdSBSDY_LCK.UseVisualStyleBackColor = False
        Me.cmdSBSDY_LCK.Location = New System.Drawing.Point(120, 15)
        Me.cmdSBSDY_LCK.Name = "cmdSBSDY_LCK"
        Me.cmdSBSDY_LCK.Size = New System.Drawing.Size(57, 21)
        Me.cmdSBSDY_LCK.TabIndex = 89
        Me.ComboSBSDY_LCK.BackColor = System.Drawing.SystemColors.Window
        Me.ComboSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSBSDY_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSBSDY_LCK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check if Valid", "02 - Change Subsidiy Lock", "04 - Service Password"})
        Me.ComboSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSBSDY_LCK.Location = New System.Drawing.Point(8, 15)
        Me.ComboSBSDY_LCK.Name = "ComboSBSDY_LCK"
        Me.ComboSBSDY_LCK.Size = New System.Drawing.Size(105, 21)
        Me.ComboSBSDY_LCK.TabIndex = 90
        Me.txtSBSDYData.AcceptsReturn = True
        Me.txtSBSDYData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYData.Enabled = False
        Me.txtSBSDYData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYData.MaxLength = 8
        Me.txtSBSDYData.Multiline = True
        Me.txtSBSDYData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSBSDYData.Location = New System.Drawing.Point(112, 72)
        Me.txtSBSDYData.Name = "txtSBSDYData"
        Me.txtSBSDYData.Size = New System.Drawing.Size(65, 19)
        Me.txtSBSDYData.TabIndex = 91
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Text = "Status:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 92
        Me.lblSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBSDY_LCK.Enabled = False
        Me.lblSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBSDY_LCK.Text = "Code (Dec)"
        Me.lblSBSDY_LCK.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSBSDY_LCK.Location = New System.Drawing.Point(16, 72)
        Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
        Me.lblSBSDY_LCK.Size = New System.Drawing.Size(89, 17)
        Me.lblSBSDY_LCK.TabIndex = 93
        Me.chkRawPortPolling.BackColor = System.Drawing.SystemColors.Control
        Me.chkRawPortPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRawPortPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRawPortPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRawPortPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRawPortPolling.Text = "Poll Port After Command"
        Me.chkRawPortPolling.UseVisualStyleBackColor = False
        Me.chkRawPortPolling.Location = New System.Drawing.Point(104, 111)
        Me.chkRawPortPolling.Name = "chkRawPortPolling"
        Me.chkRawPortPolling.Size = New System.Drawing.Size(169, 17)
        Me.chkRawPortPolling.TabIndex = 94
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1277, 503)
        Me.Controls.Add(Me.frmMemacs)
        Me.Controls.Add(Me.GroupBoxRDWR_I2C)
        Me.Controls.Add(Me.frmIO)
        Me.Controls.Add(Me.frmSPI)
        Me.Controls.Add(Me.frmRDWR_UART)
        Me.Controls.Add(Me.GroupBoxCLKSW)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.Controls.Add(Me.frmSBSDY_LCK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_4G_P2K3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_4G_P2K3"
        Me.frmMemacs.ResumeLayout(False)
        Me.frmMEMACSFormat.ResumeLayout(False)
        Me.GroupBoxRDWR_I2C.ResumeLayout(False)
        Me.frmIO.ResumeLayout(False)
        Me.frmSPI.ResumeLayout(False)
        Me.frmRDWR_UART.ResumeLayout(False)
        Me.frmRDWR_UARTDataBits.ResumeLayout(False)
        Me.frmRDWR_UARTStopBits.ResumeLayout(False)
        Me.frmRDWR_UARTParity.ResumeLayout(False)
        Me.frmRDWR_UARTPort.ResumeLayout(False)
        Me.frmRDWR_UARTAction.ResumeLayout(False)
        Me.GroupBoxCLKSW.ResumeLayout(False)
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmSBSDY_LCK.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
