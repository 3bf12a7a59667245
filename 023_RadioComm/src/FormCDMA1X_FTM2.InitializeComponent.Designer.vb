Partial Friend Class FormCDMA1X_FTM2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.frmI2C = New System.Windows.Forms.GroupBox()
		Me.txtLength = New System.Windows.Forms.TextBox()
		Me.txtData = New System.Windows.Forms.TextBox()
		Me.cmdI2C = New System.Windows.Forms.Button()
		Me.txtOptions = New System.Windows.Forms.TextBox()
		Me.txtRegister = New System.Windows.Forms.TextBox()
		Me.txtSlaveAddress = New System.Windows.Forms.TextBox()
		Me.optWrite = New System.Windows.Forms.RadioButton()
		Me.optRead = New System.Windows.Forms.RadioButton()
		Me.lblLength = New System.Windows.Forms.Label()
		Me.lblData = New System.Windows.Forms.Label()
		Me.lblOptions = New System.Windows.Forms.Label()
		Me.lblRegister = New System.Windows.Forms.Label()
		Me.lblSlaveAddress = New System.Windows.Forms.Label()
		Me.frmLDOLevel = New System.Windows.Forms.GroupBox()
		Me.comboLDOLevelSelection = New System.Windows.Forms.ComboBox()
		Me.cmdLDOLevel = New System.Windows.Forms.Button()
		Me.comboLDOLevel = New System.Windows.Forms.ComboBox()
		Me.lblLDOLevelSelection = New System.Windows.Forms.Label()
		Me.lblLDOLevel = New System.Windows.Forms.Label()
		Me.frmLDOControl = New System.Windows.Forms.GroupBox()
		Me.optLDOControlOff = New System.Windows.Forms.RadioButton()
		Me.optLDOControlOn = New System.Windows.Forms.RadioButton()
		Me.comboLDOControl = New System.Windows.Forms.ComboBox()
		Me.cmdLDOControl = New System.Windows.Forms.Button()
		Me.lblLDOControlSelection = New System.Windows.Forms.Label()
		Me.frmGpioTest = New System.Windows.Forms.GroupBox()
		Me.txtGPIOHexData = New System.Windows.Forms.TextBox()
		Me.optGpioConfigure = New System.Windows.Forms.RadioButton()
		Me.frmGPIO_TESTFormat = New System.Windows.Forms.GroupBox()
		Me.optGPIOHex = New System.Windows.Forms.RadioButton()
		Me.optGPIOBinary = New System.Windows.Forms.RadioButton()
		Me.txtGpioPinDirection = New System.Windows.Forms.TextBox()
		Me.cmdGpioExecute = New System.Windows.Forms.Button()
		Me.txtGpioPortData = New System.Windows.Forms.TextBox()
		Me.txtGpioPinValues = New System.Windows.Forms.TextBox()
		Me.txtGpioPinMask = New System.Windows.Forms.TextBox()
		Me.comboGpioPort = New System.Windows.Forms.ComboBox()
		Me.optGpioWrite = New System.Windows.Forms.RadioButton()
		Me.optGpioRead = New System.Windows.Forms.RadioButton()
		Me.lblGPIOHexData = New System.Windows.Forms.Label()
		Me.LblGpioPinDirection = New System.Windows.Forms.Label()
		Me.lblGpioPortData = New System.Windows.Forms.Label()
		Me.lblGpioPinValues = New System.Windows.Forms.Label()
		Me.lblGpioPinMask = New System.Windows.Forms.Label()
		Me.lblGpioPort = New System.Windows.Forms.Label()
		Me.frmFTM_PM_CHARGE = New System.Windows.Forms.GroupBox()
		Me.cmdFTM_PM_DISABLE_CHARGE = New System.Windows.Forms.Button()
		Me.cmdFTM_PM_FAST_CHARGE = New System.Windows.Forms.Button()
		Me.frmFTM_PM_CHARGE_CONFIG = New System.Windows.Forms.GroupBox()
		Me.comboIMAXSEL_FC = New System.Windows.Forms.ComboBox()
		Me.cmdFTM_PM_CHARGE_CONFIG = New System.Windows.Forms.Button()
		Me.comboVMAXSEL = New System.Windows.Forms.ComboBox()
		Me.lblChargeConfigIMAXSEL = New System.Windows.Forms.Label()
		Me.lblChargeConfigVMAXSEL = New System.Windows.Forms.Label()
		Me.frmFTM_PM_TRICKLE_CHARGE = New System.Windows.Forms.GroupBox()
		Me.cmdFTM_PM_TRICKLE_CHARGE = New System.Windows.Forms.Button()
		Me.comboIMAXSEL_TR = New System.Windows.Forms.ComboBox()
		Me.lblIMAXSEL_TR = New System.Windows.Forms.Label()
		Me.frmFTM_PM_CHARGE_SWITCH = New System.Windows.Forms.GroupBox()
		Me.cmdFTM_PM_CHARGE_SWITCHOn = New System.Windows.Forms.Button()
		Me.cmdFTM_PM_CHARGE_SWITCHOff = New System.Windows.Forms.Button()
		Me.frmRawData = New System.Windows.Forms.GroupBox()
		Me.txtToRadio = New System.Windows.Forms.TextBox()
		Me.txtFromRadio = New System.Windows.Forms.TextBox()
		Me.cmdSendData = New System.Windows.Forms.Button()
		Me.lblToRadio = New System.Windows.Forms.Label()
		Me.lblFromRadio = New System.Windows.Forms.Label()
		Me.frmWriteHandover = New System.Windows.Forms.GroupBox()
		Me.cmdWriteHandoverFile = New System.Windows.Forms.Button()
		Me.cmdBrowseHandoverFile = New System.Windows.Forms.Button()
		Me.txtHandoverFilename = New System.Windows.Forms.TextBox()
		Me.frmNVWrite = New System.Windows.Forms.GroupBox()
		Me.ButtonNV_FTM_MODE = New System.Windows.Forms.Button()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.cmdWriteNVData = New System.Windows.Forms.Button()
		Me.txtNVData = New System.Windows.Forms.TextBox()
		Me.cmdReadNVData = New System.Windows.Forms.Button()
		Me.chkNVWriteOfflineDigital = New System.Windows.Forms.CheckBox()
		Me.comboNVAccess = New System.Windows.Forms.ComboBox()
		Me.lblNVWriteoptions = New System.Windows.Forms.Label()
		Me.Line3 = New System.Windows.Forms.Label()
		Me.lblnvwrite2 = New System.Windows.Forms.Label()
		Me.lblNVData = New System.Windows.Forms.Label()
		Me.frmADC = New System.Windows.Forms.GroupBox()
		Me.comboGetADCVal = New System.Windows.Forms.ComboBox()
		Me.txtADC = New System.Windows.Forms.TextBox()
		Me.cmdGetADC = New System.Windows.Forms.Button()
		Me.lblGetADC = New System.Windows.Forms.Label()
		Me.frmFTMSmartBattery = New System.Windows.Forms.GroupBox()
		Me.txtFTMSmartBattery = New System.Windows.Forms.TextBox()
		Me.cmdFTMSmartBattery = New System.Windows.Forms.Button()
		Me.lblFTMSmartBattery = New System.Windows.Forms.Label()
		Me.frmRTCCheck = New System.Windows.Forms.GroupBox()
		Me.cmdRTCCheck = New System.Windows.Forms.Button()
		Me.txtRTCCheck = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.ButtonQFuseWrite = New System.Windows.Forms.Button()
		Me.ButtonQFuseRead = New System.Windows.Forms.Button()
		Me.TextBoxQFuse = New System.Windows.Forms.TextBox()
		Me.frmI2C.SuspendLayout()
		Me.frmLDOLevel.SuspendLayout()
		Me.frmLDOControl.SuspendLayout()
		Me.frmGpioTest.SuspendLayout()
		Me.frmGPIO_TESTFormat.SuspendLayout()
		Me.frmFTM_PM_CHARGE.SuspendLayout()
		Me.frmFTM_PM_CHARGE_CONFIG.SuspendLayout()
		Me.frmFTM_PM_TRICKLE_CHARGE.SuspendLayout()
		Me.frmFTM_PM_CHARGE_SWITCH.SuspendLayout()
		Me.frmRawData.SuspendLayout()
		Me.frmWriteHandover.SuspendLayout()
		Me.frmNVWrite.SuspendLayout()
		Me.frmADC.SuspendLayout()
		Me.frmFTMSmartBattery.SuspendLayout()
		Me.frmRTCCheck.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmI2C
		'
		Me.frmI2C.BackColor = System.Drawing.SystemColors.Control
		Me.frmI2C.Controls.Add(txtLength)
		Me.frmI2C.Controls.Add(txtData)
		Me.frmI2C.Controls.Add(cmdI2C)
		Me.frmI2C.Controls.Add(txtOptions)
		Me.frmI2C.Controls.Add(txtRegister)
		Me.frmI2C.Controls.Add(txtSlaveAddress)
		Me.frmI2C.Controls.Add(optWrite)
		Me.frmI2C.Controls.Add(optRead)
		Me.frmI2C.Controls.Add(lblLength)
		Me.frmI2C.Controls.Add(lblData)
		Me.frmI2C.Controls.Add(lblOptions)
		Me.frmI2C.Controls.Add(lblRegister)
		Me.frmI2C.Controls.Add(lblSlaveAddress)
		Me.frmI2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmI2C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmI2C.Location = New System.Drawing.Point(640, 392)
		Me.frmI2C.Name = "frmI2C"
		Me.frmI2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmI2C.Size = New System.Drawing.Size(272, 105)
		Me.frmI2C.TabIndex = 101
		Me.frmI2C.TabStop = False
		Me.frmI2C.Text = "I2C"
		'
		'txtLength
		'
		Me.txtLength.AcceptsReturn = True
		Me.txtLength.BackColor = System.Drawing.SystemColors.Window
		Me.txtLength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLength.Location = New System.Drawing.Point(208, 48)
		Me.txtLength.MaxLength = 4
		Me.txtLength.Name = "txtLength"
		Me.txtLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLength.Size = New System.Drawing.Size(33, 20)
		Me.txtLength.TabIndex = 113
		Me.txtLength.Text = "0000"
		Me.txtLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtData
		'
		Me.txtData.AcceptsReturn = True
		Me.txtData.BackColor = System.Drawing.SystemColors.Window
		Me.txtData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtData.Location = New System.Drawing.Point(64, 80)
		Me.txtData.MaxLength = 0
		Me.txtData.Name = "txtData"
		Me.txtData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtData.Size = New System.Drawing.Size(185, 20)
		Me.txtData.TabIndex = 111
		'
		'cmdI2C
		'
		Me.cmdI2C.BackColor = System.Drawing.SystemColors.Control
		Me.cmdI2C.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdI2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdI2C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdI2C.Location = New System.Drawing.Point(8, 56)
		Me.cmdI2C.Name = "cmdI2C"
		Me.cmdI2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdI2C.Size = New System.Drawing.Size(54, 19)
		Me.cmdI2C.TabIndex = 110
		Me.cmdI2C.Text = "Execute"
		Me.cmdI2C.UseVisualStyleBackColor = False
		'
		'txtOptions
		'
		Me.txtOptions.AcceptsReturn = True
		Me.txtOptions.BackColor = System.Drawing.SystemColors.Window
		Me.txtOptions.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOptions.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOptions.Location = New System.Drawing.Point(160, 48)
		Me.txtOptions.MaxLength = 4
		Me.txtOptions.Name = "txtOptions"
		Me.txtOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOptions.Size = New System.Drawing.Size(33, 20)
		Me.txtOptions.TabIndex = 108
		Me.txtOptions.Text = "0000"
		Me.txtOptions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRegister
		'
		Me.txtRegister.AcceptsReturn = True
		Me.txtRegister.BackColor = System.Drawing.SystemColors.Window
		Me.txtRegister.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRegister.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRegister.Location = New System.Drawing.Point(112, 48)
		Me.txtRegister.MaxLength = 2
		Me.txtRegister.Name = "txtRegister"
		Me.txtRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRegister.Size = New System.Drawing.Size(33, 20)
		Me.txtRegister.TabIndex = 106
		Me.txtRegister.Text = "00"
		Me.txtRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSlaveAddress
		'
		Me.txtSlaveAddress.AcceptsReturn = True
		Me.txtSlaveAddress.BackColor = System.Drawing.SystemColors.Window
		Me.txtSlaveAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSlaveAddress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSlaveAddress.Location = New System.Drawing.Point(64, 48)
		Me.txtSlaveAddress.MaxLength = 2
		Me.txtSlaveAddress.Name = "txtSlaveAddress"
		Me.txtSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSlaveAddress.Size = New System.Drawing.Size(33, 20)
		Me.txtSlaveAddress.TabIndex = 104
		Me.txtSlaveAddress.Text = "00"
		Me.txtSlaveAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'optWrite
		'
		Me.optWrite.BackColor = System.Drawing.SystemColors.Control
		Me.optWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.optWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optWrite.Location = New System.Drawing.Point(8, 32)
		Me.optWrite.Name = "optWrite"
		Me.optWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optWrite.Size = New System.Drawing.Size(49, 17)
		Me.optWrite.TabIndex = 103
		Me.optWrite.TabStop = True
		Me.optWrite.Text = "Write"
		Me.optWrite.UseVisualStyleBackColor = False
		'
		'optRead
		'
		Me.optRead.BackColor = System.Drawing.SystemColors.Control
		Me.optRead.Checked = True
		Me.optRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRead.Location = New System.Drawing.Point(8, 16)
		Me.optRead.Name = "optRead"
		Me.optRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRead.Size = New System.Drawing.Size(52, 17)
		Me.optRead.TabIndex = 102
		Me.optRead.TabStop = True
		Me.optRead.Text = "Read"
		Me.optRead.UseVisualStyleBackColor = False
		'
		'lblLength
		'
		Me.lblLength.BackColor = System.Drawing.SystemColors.Control
		Me.lblLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLength.Location = New System.Drawing.Point(208, 16)
		Me.lblLength.Name = "lblLength"
		Me.lblLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLength.Size = New System.Drawing.Size(49, 33)
		Me.lblLength.TabIndex = 114
		Me.lblLength.Text = "Length (Hex)"
		'
		'lblData
		'
		Me.lblData.BackColor = System.Drawing.SystemColors.Control
		Me.lblData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblData.Location = New System.Drawing.Point(16, 80)
		Me.lblData.Name = "lblData"
		Me.lblData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblData.Size = New System.Drawing.Size(41, 17)
		Me.lblData.TabIndex = 112
		Me.lblData.Text = "Data:"
		Me.lblData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblOptions
		'
		Me.lblOptions.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptions.Location = New System.Drawing.Point(160, 16)
		Me.lblOptions.Name = "lblOptions"
		Me.lblOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptions.Size = New System.Drawing.Size(49, 33)
		Me.lblOptions.TabIndex = 109
		Me.lblOptions.Text = "Options (Hex)"
		'
		'lblRegister
		'
		Me.lblRegister.BackColor = System.Drawing.SystemColors.Control
		Me.lblRegister.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRegister.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRegister.Location = New System.Drawing.Point(112, 16)
		Me.lblRegister.Name = "lblRegister"
		Me.lblRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRegister.Size = New System.Drawing.Size(49, 33)
		Me.lblRegister.TabIndex = 107
		Me.lblRegister.Text = "Register (Hex)"
		'
		'lblSlaveAddress
		'
		Me.lblSlaveAddress.BackColor = System.Drawing.SystemColors.Control
		Me.lblSlaveAddress.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSlaveAddress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlaveAddress.Location = New System.Drawing.Point(64, 8)
		Me.lblSlaveAddress.Name = "lblSlaveAddress"
		Me.lblSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSlaveAddress.Size = New System.Drawing.Size(49, 41)
		Me.lblSlaveAddress.TabIndex = 105
		Me.lblSlaveAddress.Text = "Slave Address (Hex)"
		'
		'frmLDOLevel
		'
		Me.frmLDOLevel.BackColor = System.Drawing.SystemColors.Control
		Me.frmLDOLevel.Controls.Add(comboLDOLevelSelection)
		Me.frmLDOLevel.Controls.Add(cmdLDOLevel)
		Me.frmLDOLevel.Controls.Add(comboLDOLevel)
		Me.frmLDOLevel.Controls.Add(lblLDOLevelSelection)
		Me.frmLDOLevel.Controls.Add(lblLDOLevel)
		Me.frmLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmLDOLevel.Location = New System.Drawing.Point(710, 264)
		Me.frmLDOLevel.Name = "frmLDOLevel"
		Me.frmLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmLDOLevel.Size = New System.Drawing.Size(196, 128)
		Me.frmLDOLevel.TabIndex = 93
		Me.frmLDOLevel.TabStop = False
		Me.frmLDOLevel.Text = "LDO_LEVEL"
		'
		'comboLDOLevelSelection
		'
		Me.comboLDOLevelSelection.BackColor = System.Drawing.SystemColors.Window
		Me.comboLDOLevelSelection.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboLDOLevelSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboLDOLevelSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboLDOLevelSelection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboLDOLevelSelection.Items.AddRange(New Object(){"List 1 - Radio SW Dep./LDO Dep.", "00 - 0.750 V", "01 - 0.775 V", "02 - 0.800 V", "03 - 0.825 V", "04 - 0.850 V", "05 - 0.875 V", "06 - 0.900 V", "07 - 0.925 V", "08 - 0.950 V", "09 - 0.975 V", "0A - 1.000 V", "0B - 1.025 V", "0C - 1.050 V", "0D - 1.075 V", "0E - 1.100 V", "0F - 1.125 V", "10 - 1.150 V", "11 - 1.175 V", "12 - 1.200 V", "13 - 1.225 V", "14 - 1.250 V", "15 - 1.275 V", "16 - 1.300 V", "17 - 1.325 V", "18 - 1.350 V", "19 - 1.375 V", "1A - 1.400 V", "1B - 1.425 V", "1C - 1.450 V", "1D - 1.475 V", "1E - 1.500 V", "1F - 1.525 V", "1F - 1.550 V", "20 - 1.600 V", "21 - 1.650 V", "22 - 1.700 V", "23 - 1.750 V", "24 - 1.800 V", "25 - 1.850 V", "26 - 1.900 V", "27 - 1.950 V", "28 - 2.000 V", "29 - 2.050 V", "2A - 2.100 V", "2B - 2.150 V", "2C - 2.200 V", "2D - 2.250 V", "2E - 2.300 V", "2F - 2.350 V", "30 - 2.400 V", "31 - 2.450 V", "32 - 2.500 V", "33 - 2.550 V", "34 - 2.600 V", "35 - 2.650 V", "36 - 2.700 V", "37 - 2.750 V", "38 - 2.800 V", "39 - 2.850 V", "3A - 2.900 V", "3B - 2.950 V", "3C - 3.000 V", "3D - 3.050 V", "List 2 - Radio SW Dep./LDO Dep.", "00 - 3.00 V", "01 - 3.10 V", "02 - 3.20 V", "03 - 3.30 V", "04 - 3.40 V", "05 - 3.50 V", "06 - 3.60 V", "07 - 3.70 V", "08 - 3.80 V", "09 - 3.90 V", "0A - 4.00 V", "0B - 4.10 V", "0C - 4.20 V", "0D - 4.30 V", "0E - 4.40 V", "0F - 4.50 V", "10 - 4.60 V", "11 - 4.70 V", "12 - 4.80 V", "13 - 4.90 V", "14 - 5.00 V", "15 - 5.10 V", "16 - 5.20 V", "17 - 5.30 V", "18 - 5.40 V", "19 - 5.50 V", "1A - 5.60 V", "1B - 5.70 V", "1C - 5.80 V", "1D - 5.90 V", "1E - 6.00 V", "1F - 6.10 V", "List 3 - Radio SW Dep./LDO Dep.", "00 - 1.500 V", "01 - 1.550 V", "02 - 1.600 V", "03 - 1.650 V", "04 - 1.700 V", "05 - 1.750 V", "06 - 1.800 V", "07 - 1.850 V", "08 - 1.900 V", "09 - 1.950 V", "0A - 2.000 V", "0B - 2.050 V", "0C - 2.100 V", "0D - 2.150 V", "0E - 2.200 V", "0F - 2.250 V", "10 - 2.300 V", "11 - 2.350 V", "12 - 2.400 V", "13 - 2.450 V", "14 - 2.500 V", "15 - 2.550 V", "16 - 2.600 V", "17 - 2.650 V", "18 - 2.700 V", "19 - 2.750 V", "1A - 2.800 V", "1B - 2.850 V", "1C - 2.900 V", "1D - 2.950 V", "1E - 3.000 V", "1F - 3.050 V", "List 4 - Radio SW Dep./LDO Dep.", "00 - 1.300 V", "01 - 1.413 V", "02 - 1.526 V", "03 - 1.640 V", "04 - 1.753 V", "05 - 1.866 V", "06 - 1.980 V", "07 - 2.093 V", "08 - 2.206 V", "09 - 2.320 V", "0A - 2.433 V", "0B - 2.546 V", "0C - 2.660 V", "0D - 2.773 V", "0E - 2.886 V", "0F - 3.000 V", "List 5 - Radio SW Dep./LDO Dep.", "00 - 1.300 V", "01 - 1.408 V", "02 - 1.516 V", "03 - 1.624 V", "04 - 1.732 V", "05 - 1.840 V", "06 - 1.948 V", "07 - 2.056 V", "08 - 2.164 V", "09 - 2.272 V", "0A - 2.380 V", "0B - 2.488 V", "0C - 2.596 V", "0D - 2.704 V", "0E - 2.812 V", "0F - 2.920 V", "List 6 - Radio SW Dep./LDO Dep.", "00 - 1.85 V", "01 - 2.20 V", "02 - 2.60 V", "03 - 3.00 V", "List 7 - Radio SW Dep./LDO Dep.", "00 - 2.30 V", "01 - 2.40 V", "02 - 2.50 V", "03 - 2.60 V", "04 - 2.70 V", "05 - 2.80 V", "06 - 2.90 V", "07 - 3.00 V", "List 8 - Radio SW Dep./LDO Dep.", "00 - 2.55 V", "01 - 2.75 V", "02 - 2.85 V", "03 - 3.00 V"})
		Me.comboLDOLevelSelection.Location = New System.Drawing.Point(8, 72)
		Me.comboLDOLevelSelection.Name = "comboLDOLevelSelection"
		Me.comboLDOLevelSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboLDOLevelSelection.Size = New System.Drawing.Size(179, 21)
		Me.comboLDOLevelSelection.TabIndex = 97
		'
		'cmdLDOLevel
		'
		Me.cmdLDOLevel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLDOLevel.Location = New System.Drawing.Point(8, 104)
		Me.cmdLDOLevel.Name = "cmdLDOLevel"
		Me.cmdLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLDOLevel.Size = New System.Drawing.Size(57, 19)
		Me.cmdLDOLevel.TabIndex = 95
		Me.cmdLDOLevel.Text = "Execute"
		Me.cmdLDOLevel.UseVisualStyleBackColor = False
		'
		'comboLDOLevel
		'
		Me.comboLDOLevel.BackColor = System.Drawing.SystemColors.Window
		Me.comboLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboLDOLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboLDOLevel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboLDOLevel.Items.AddRange(New Object(){"00 - MSMC_LDO", "01 - MSMC_SLP_LDO", "02 - MSMP_LDO", "03 - MSMA_LDO", "04 - BLUET_LDO", "05 - SYNT_LDO", "06 - RFRX_LDO", "07 - RFTX_LDO", "08 - TCXO_LDO", "00 - PM_VREG_MSMA_ID", "01 - PM_VREG_MSMP_ID", "02 - PM_VREG_MSME_ID", "03 - PM_VREG_MSMC1_ID", "09 - PM_VREG_TCXO_ID", "0A - PM_VREG_PA_ID", "0B - PM_VREG_RFTX_ID", "0C - PM_VREG_RFRX1_ID", "0D - PM_VREG_RFRX2_ID", "0E - PM_VREG_SYNT_ID", "0F - PM_VREG_WLAN_ID", "10 - PM_VREG_USB_ID", "11 - PM_VREG_BOOST_ID", "12 - PM_VREG_MMC_ID", "13 - PM_VREG_RUIM_ID"})
		Me.comboLDOLevel.Location = New System.Drawing.Point(8, 32)
		Me.comboLDOLevel.Name = "comboLDOLevel"
		Me.comboLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboLDOLevel.Size = New System.Drawing.Size(179, 21)
		Me.comboLDOLevel.TabIndex = 94
		'
		'lblLDOLevelSelection
		'
		Me.lblLDOLevelSelection.BackColor = System.Drawing.SystemColors.Control
		Me.lblLDOLevelSelection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLDOLevelSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLDOLevelSelection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLDOLevelSelection.Location = New System.Drawing.Point(8, 56)
		Me.lblLDOLevelSelection.Name = "lblLDOLevelSelection"
		Me.lblLDOLevelSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLDOLevelSelection.Size = New System.Drawing.Size(150, 17)
		Me.lblLDOLevelSelection.TabIndex = 98
		Me.lblLDOLevelSelection.Text = "Select Value:"
		'
		'lblLDOLevel
		'
		Me.lblLDOLevel.BackColor = System.Drawing.SystemColors.Control
		Me.lblLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLDOLevel.Location = New System.Drawing.Point(8, 16)
		Me.lblLDOLevel.Name = "lblLDOLevel"
		Me.lblLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLDOLevel.Size = New System.Drawing.Size(97, 17)
		Me.lblLDOLevel.TabIndex = 96
		Me.lblLDOLevel.Text = "Select LDO:"
		'
		'frmLDOControl
		'
		Me.frmLDOControl.BackColor = System.Drawing.SystemColors.Control
		Me.frmLDOControl.Controls.Add(optLDOControlOff)
		Me.frmLDOControl.Controls.Add(optLDOControlOn)
		Me.frmLDOControl.Controls.Add(comboLDOControl)
		Me.frmLDOControl.Controls.Add(cmdLDOControl)
		Me.frmLDOControl.Controls.Add(lblLDOControlSelection)
		Me.frmLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmLDOControl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmLDOControl.Location = New System.Drawing.Point(518, 272)
		Me.frmLDOControl.Name = "frmLDOControl"
		Me.frmLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmLDOControl.Size = New System.Drawing.Size(184, 88)
		Me.frmLDOControl.TabIndex = 87
		Me.frmLDOControl.TabStop = False
		Me.frmLDOControl.Text = "LDO_CONTROL"
		'
		'optLDOControlOff
		'
		Me.optLDOControlOff.BackColor = System.Drawing.SystemColors.Control
		Me.optLDOControlOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLDOControlOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLDOControlOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLDOControlOff.Location = New System.Drawing.Point(32, 69)
		Me.optLDOControlOff.Name = "optLDOControlOff"
		Me.optLDOControlOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLDOControlOff.Size = New System.Drawing.Size(41, 17)
		Me.optLDOControlOff.TabIndex = 92
		Me.optLDOControlOff.TabStop = True
		Me.optLDOControlOff.Text = "Off"
		Me.optLDOControlOff.UseVisualStyleBackColor = False
		'
		'optLDOControlOn
		'
		Me.optLDOControlOn.BackColor = System.Drawing.SystemColors.Control
		Me.optLDOControlOn.Checked = True
		Me.optLDOControlOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLDOControlOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLDOControlOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLDOControlOn.Location = New System.Drawing.Point(32, 53)
		Me.optLDOControlOn.Name = "optLDOControlOn"
		Me.optLDOControlOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLDOControlOn.Size = New System.Drawing.Size(41, 17)
		Me.optLDOControlOn.TabIndex = 91
		Me.optLDOControlOn.TabStop = True
		Me.optLDOControlOn.Text = "On"
		Me.optLDOControlOn.UseVisualStyleBackColor = False
		'
		'comboLDOControl
		'
		Me.comboLDOControl.BackColor = System.Drawing.SystemColors.Window
		Me.comboLDOControl.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboLDOControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboLDOControl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboLDOControl.Items.AddRange(New Object(){"00 - MSMC_LDO", "01 - MSMC_SLP_LDO", "02 - MSMP_LDO", "03 - MSMA_LDO", "04 - BLUET_LDO", "05 - SYNT_LDO", "06 - RFRX_LDO", "07 - RFTX_LDO", "08 - TCXO_LDO", "00 - PM_VREG_MSMA_ID", "01 - PM_VREG_MSMP_ID", "02 - PM_VREG_MSME_ID", "03 - PM_VREG_MSMC1_ID", "09 - PM_VREG_TCXO_ID", "0A - PM_VREG_PA_ID", "0B - PM_VREG_RFTX_ID", "0C - PM_VREG_RFRX1_ID", "0D - PM_VREG_RFRX2_ID", "0E - PM_VREG_SYNT_ID", "0F - PM_VREG_WLAN_ID", "10 - PM_VREG_USB_ID", "11 - PM_VREG_BOOST_ID", "12 - PM_VREG_MMC_ID", "13 - PM_VREG_RUIM_ID"})
		Me.comboLDOControl.Location = New System.Drawing.Point(5, 29)
		Me.comboLDOControl.Name = "comboLDOControl"
		Me.comboLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboLDOControl.Size = New System.Drawing.Size(171, 21)
		Me.comboLDOControl.TabIndex = 89
		'
		'cmdLDOControl
		'
		Me.cmdLDOControl.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLDOControl.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLDOControl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLDOControl.Location = New System.Drawing.Point(96, 61)
		Me.cmdLDOControl.Name = "cmdLDOControl"
		Me.cmdLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLDOControl.Size = New System.Drawing.Size(57, 19)
		Me.cmdLDOControl.TabIndex = 88
		Me.cmdLDOControl.Text = "Execute"
		Me.cmdLDOControl.UseVisualStyleBackColor = False
		'
		'lblLDOControlSelection
		'
		Me.lblLDOControlSelection.BackColor = System.Drawing.SystemColors.Control
		Me.lblLDOControlSelection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLDOControlSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLDOControlSelection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLDOControlSelection.Location = New System.Drawing.Point(8, 13)
		Me.lblLDOControlSelection.Name = "lblLDOControlSelection"
		Me.lblLDOControlSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLDOControlSelection.Size = New System.Drawing.Size(97, 17)
		Me.lblLDOControlSelection.TabIndex = 90
		Me.lblLDOControlSelection.Text = "Select LDO:"
		'
		'frmGpioTest
		'
		Me.frmGpioTest.BackColor = System.Drawing.SystemColors.Control
		Me.frmGpioTest.Controls.Add(txtGPIOHexData)
		Me.frmGpioTest.Controls.Add(optGpioConfigure)
		Me.frmGpioTest.Controls.Add(frmGPIO_TESTFormat)
		Me.frmGpioTest.Controls.Add(txtGpioPinDirection)
		Me.frmGpioTest.Controls.Add(cmdGpioExecute)
		Me.frmGpioTest.Controls.Add(txtGpioPortData)
		Me.frmGpioTest.Controls.Add(txtGpioPinValues)
		Me.frmGpioTest.Controls.Add(txtGpioPinMask)
		Me.frmGpioTest.Controls.Add(comboGpioPort)
		Me.frmGpioTest.Controls.Add(optGpioWrite)
		Me.frmGpioTest.Controls.Add(optGpioRead)
		Me.frmGpioTest.Controls.Add(lblGPIOHexData)
		Me.frmGpioTest.Controls.Add(LblGpioPinDirection)
		Me.frmGpioTest.Controls.Add(lblGpioPortData)
		Me.frmGpioTest.Controls.Add(lblGpioPinValues)
		Me.frmGpioTest.Controls.Add(lblGpioPinMask)
		Me.frmGpioTest.Controls.Add(lblGpioPort)
		Me.frmGpioTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGpioTest.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGpioTest.Location = New System.Drawing.Point(8, 392)
		Me.frmGpioTest.Name = "frmGpioTest"
		Me.frmGpioTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGpioTest.Size = New System.Drawing.Size(616, 107)
		Me.frmGpioTest.TabIndex = 67
		Me.frmGpioTest.TabStop = False
		Me.frmGpioTest.Text = "GPIO_TEST"
		'
		'txtGPIOHexData
		'
		Me.txtGPIOHexData.AcceptsReturn = True
		Me.txtGPIOHexData.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPIOHexData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPIOHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPIOHexData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPIOHexData.Location = New System.Drawing.Point(136, 81)
		Me.txtGPIOHexData.MaxLength = 0
		Me.txtGPIOHexData.Name = "txtGPIOHexData"
		Me.txtGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPIOHexData.Size = New System.Drawing.Size(153, 20)
		Me.txtGPIOHexData.TabIndex = 80
		'
		'optGpioConfigure
		'
		Me.optGpioConfigure.BackColor = System.Drawing.SystemColors.Control
		Me.optGpioConfigure.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGpioConfigure.Enabled = False
		Me.optGpioConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGpioConfigure.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGpioConfigure.Location = New System.Drawing.Point(8, 48)
		Me.optGpioConfigure.Name = "optGpioConfigure"
		Me.optGpioConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGpioConfigure.Size = New System.Drawing.Size(73, 17)
		Me.optGpioConfigure.TabIndex = 79
		Me.optGpioConfigure.TabStop = True
		Me.optGpioConfigure.Text = "Configure"
		Me.optGpioConfigure.UseVisualStyleBackColor = False
		'
		'frmGPIO_TESTFormat
		'
		Me.frmGPIO_TESTFormat.BackColor = System.Drawing.SystemColors.Control
		Me.frmGPIO_TESTFormat.Controls.Add(optGPIOHex)
		Me.frmGPIO_TESTFormat.Controls.Add(optGPIOBinary)
		Me.frmGPIO_TESTFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGPIO_TESTFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGPIO_TESTFormat.Location = New System.Drawing.Point(3, 62)
		Me.frmGPIO_TESTFormat.Name = "frmGPIO_TESTFormat"
		Me.frmGPIO_TESTFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGPIO_TESTFormat.Size = New System.Drawing.Size(73, 43)
		Me.frmGPIO_TESTFormat.TabIndex = 76
		Me.frmGPIO_TESTFormat.TabStop = False
		'
		'optGPIOHex
		'
		Me.optGPIOHex.BackColor = System.Drawing.SystemColors.Control
		Me.optGPIOHex.Checked = True
		Me.optGPIOHex.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPIOHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPIOHex.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPIOHex.Location = New System.Drawing.Point(7, 24)
		Me.optGPIOHex.Name = "optGPIOHex"
		Me.optGPIOHex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPIOHex.Size = New System.Drawing.Size(57, 17)
		Me.optGPIOHex.TabIndex = 78
		Me.optGPIOHex.TabStop = True
		Me.optGPIOHex.Text = "Hex"
		Me.optGPIOHex.UseVisualStyleBackColor = False
		'
		'optGPIOBinary
		'
		Me.optGPIOBinary.BackColor = System.Drawing.SystemColors.Control
		Me.optGPIOBinary.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPIOBinary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPIOBinary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPIOBinary.Location = New System.Drawing.Point(7, 8)
		Me.optGPIOBinary.Name = "optGPIOBinary"
		Me.optGPIOBinary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPIOBinary.Size = New System.Drawing.Size(57, 17)
		Me.optGPIOBinary.TabIndex = 77
		Me.optGPIOBinary.TabStop = True
		Me.optGPIOBinary.Text = "Binary"
		Me.optGPIOBinary.UseVisualStyleBackColor = False
		'
		'txtGpioPinDirection
		'
		Me.txtGpioPinDirection.AcceptsReturn = True
		Me.txtGpioPinDirection.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpioPinDirection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpioPinDirection.Enabled = False
		Me.txtGpioPinDirection.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGpioPinDirection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpioPinDirection.Location = New System.Drawing.Point(360, 54)
		Me.txtGpioPinDirection.MaxLength = 32
		Me.txtGpioPinDirection.Name = "txtGpioPinDirection"
		Me.txtGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinDirection.Size = New System.Drawing.Size(232, 20)
		Me.txtGpioPinDirection.TabIndex = 75
		Me.txtGpioPinDirection.Text = "11111111111111111111111111111111"
		Me.txtGpioPinDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdGpioExecute
		'
		Me.cmdGpioExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGpioExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGpioExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGpioExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGpioExecute.Location = New System.Drawing.Point(216, 48)
		Me.cmdGpioExecute.Name = "cmdGpioExecute"
		Me.cmdGpioExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGpioExecute.Size = New System.Drawing.Size(73, 20)
		Me.cmdGpioExecute.TabIndex = 74
		Me.cmdGpioExecute.Text = "Execute"
		Me.cmdGpioExecute.UseVisualStyleBackColor = False
		'
		'txtGpioPortData
		'
		Me.txtGpioPortData.AcceptsReturn = True
		Me.txtGpioPortData.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpioPortData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpioPortData.Enabled = False
		Me.txtGpioPortData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGpioPortData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpioPortData.Location = New System.Drawing.Point(360, 80)
		Me.txtGpioPortData.MaxLength = 32
		Me.txtGpioPortData.Name = "txtGpioPortData"
		Me.txtGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPortData.Size = New System.Drawing.Size(232, 20)
		Me.txtGpioPortData.TabIndex = 73
		Me.txtGpioPortData.Text = "00000000000000000000000000000000"
		Me.txtGpioPortData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtGpioPinValues
		'
		Me.txtGpioPinValues.AcceptsReturn = True
		Me.txtGpioPinValues.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpioPinValues.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpioPinValues.Enabled = False
		Me.txtGpioPinValues.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGpioPinValues.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpioPinValues.Location = New System.Drawing.Point(360, 34)
		Me.txtGpioPinValues.MaxLength = 32
		Me.txtGpioPinValues.Name = "txtGpioPinValues"
		Me.txtGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinValues.Size = New System.Drawing.Size(232, 20)
		Me.txtGpioPinValues.TabIndex = 72
		Me.txtGpioPinValues.Text = "00000000000000000000000000000000"
		Me.txtGpioPinValues.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtGpioPinMask
		'
		Me.txtGpioPinMask.AcceptsReturn = True
		Me.txtGpioPinMask.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpioPinMask.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpioPinMask.Enabled = False
		Me.txtGpioPinMask.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGpioPinMask.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpioPinMask.Location = New System.Drawing.Point(360, 14)
		Me.txtGpioPinMask.MaxLength = 32
		Me.txtGpioPinMask.Name = "txtGpioPinMask"
		Me.txtGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinMask.Size = New System.Drawing.Size(232, 20)
		Me.txtGpioPinMask.TabIndex = 71
		Me.txtGpioPinMask.Text = "00000000000000000000000000000000"
		Me.txtGpioPinMask.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'comboGpioPort
		'
		Me.comboGpioPort.BackColor = System.Drawing.SystemColors.Window
		Me.comboGpioPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboGpioPort.Enabled = False
		Me.comboGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboGpioPort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboGpioPort.Items.AddRange(New Object(){"99 - (Manual Entry)", "00 - MSM GPIO Reg 0", "01 - MSM GPIO Reg 1", "02 - MSM GPIO Reg 2", "03 - MSM GPIO Reg 3", "04 - MSM GPIO Reg 4", "05 - MSM GPIO Reg 5", "10 - PM6650 MPP"})
		Me.comboGpioPort.Location = New System.Drawing.Point(104, 13)
		Me.comboGpioPort.Name = "comboGpioPort"
		Me.comboGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboGpioPort.Size = New System.Drawing.Size(185, 21)
		Me.comboGpioPort.TabIndex = 70
		Me.comboGpioPort.Text = "              Select Port"
		'
		'optGpioWrite
		'
		Me.optGpioWrite.BackColor = System.Drawing.SystemColors.Control
		Me.optGpioWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGpioWrite.Enabled = False
		Me.optGpioWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGpioWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGpioWrite.Location = New System.Drawing.Point(8, 32)
		Me.optGpioWrite.Name = "optGpioWrite"
		Me.optGpioWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGpioWrite.Size = New System.Drawing.Size(73, 17)
		Me.optGpioWrite.TabIndex = 69
		Me.optGpioWrite.TabStop = True
		Me.optGpioWrite.Text = "Write"
		Me.optGpioWrite.UseVisualStyleBackColor = False
		'
		'optGpioRead
		'
		Me.optGpioRead.BackColor = System.Drawing.SystemColors.Control
		Me.optGpioRead.Checked = True
		Me.optGpioRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGpioRead.Enabled = False
		Me.optGpioRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGpioRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGpioRead.Location = New System.Drawing.Point(8, 16)
		Me.optGpioRead.Name = "optGpioRead"
		Me.optGpioRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGpioRead.Size = New System.Drawing.Size(73, 17)
		Me.optGpioRead.TabIndex = 68
		Me.optGpioRead.TabStop = True
		Me.optGpioRead.Text = "Read"
		Me.optGpioRead.UseVisualStyleBackColor = False
		'
		'lblGPIOHexData
		'
		Me.lblGPIOHexData.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPIOHexData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPIOHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPIOHexData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPIOHexData.Location = New System.Drawing.Point(80, 84)
		Me.lblGPIOHexData.Name = "lblGPIOHexData"
		Me.lblGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPIOHexData.Size = New System.Drawing.Size(57, 17)
		Me.lblGPIOHexData.TabIndex = 86
		Me.lblGPIOHexData.Text = "Hex Data: "
		Me.lblGPIOHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblGpioPinDirection
		'
		Me.LblGpioPinDirection.BackColor = System.Drawing.SystemColors.Control
		Me.LblGpioPinDirection.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGpioPinDirection.Enabled = False
		Me.LblGpioPinDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblGpioPinDirection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGpioPinDirection.Location = New System.Drawing.Point(294, 56)
		Me.LblGpioPinDirection.Name = "LblGpioPinDirection"
		Me.LblGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGpioPinDirection.Size = New System.Drawing.Size(72, 17)
		Me.LblGpioPinDirection.TabIndex = 85
		Me.LblGpioPinDirection.Text = "Pin Direction: "
		Me.LblGpioPinDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGpioPortData
		'
		Me.lblGpioPortData.BackColor = System.Drawing.SystemColors.Control
		Me.lblGpioPortData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpioPortData.Enabled = False
		Me.lblGpioPortData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGpioPortData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpioPortData.Location = New System.Drawing.Point(304, 84)
		Me.lblGpioPortData.Name = "lblGpioPortData"
		Me.lblGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPortData.Size = New System.Drawing.Size(57, 17)
		Me.lblGpioPortData.TabIndex = 84
		Me.lblGpioPortData.Text = "Port Data: "
		Me.lblGpioPortData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGpioPinValues
		'
		Me.lblGpioPinValues.BackColor = System.Drawing.SystemColors.Control
		Me.lblGpioPinValues.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpioPinValues.Enabled = False
		Me.lblGpioPinValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGpioPinValues.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpioPinValues.Location = New System.Drawing.Point(296, 36)
		Me.lblGpioPinValues.Name = "lblGpioPinValues"
		Me.lblGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPinValues.Size = New System.Drawing.Size(65, 17)
		Me.lblGpioPinValues.TabIndex = 83
		Me.lblGpioPinValues.Text = "Pin Values: "
		Me.lblGpioPinValues.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGpioPinMask
		'
		Me.lblGpioPinMask.BackColor = System.Drawing.SystemColors.Control
		Me.lblGpioPinMask.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpioPinMask.Enabled = False
		Me.lblGpioPinMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGpioPinMask.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpioPinMask.Location = New System.Drawing.Point(304, 16)
		Me.lblGpioPinMask.Name = "lblGpioPinMask"
		Me.lblGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPinMask.Size = New System.Drawing.Size(56, 17)
		Me.lblGpioPinMask.TabIndex = 82
		Me.lblGpioPinMask.Text = "Pin Mask: "
		Me.lblGpioPinMask.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGpioPort
		'
		Me.lblGpioPort.BackColor = System.Drawing.SystemColors.Control
		Me.lblGpioPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpioPort.Enabled = False
		Me.lblGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGpioPort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpioPort.Location = New System.Drawing.Point(76, 16)
		Me.lblGpioPort.Name = "lblGpioPort"
		Me.lblGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPort.Size = New System.Drawing.Size(30, 17)
		Me.lblGpioPort.TabIndex = 81
		Me.lblGpioPort.Text = "Port: "
		Me.lblGpioPort.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmFTM_PM_CHARGE
		'
		Me.frmFTM_PM_CHARGE.BackColor = System.Drawing.SystemColors.Control
		Me.frmFTM_PM_CHARGE.Controls.Add(cmdFTM_PM_DISABLE_CHARGE)
		Me.frmFTM_PM_CHARGE.Controls.Add(cmdFTM_PM_FAST_CHARGE)
		Me.frmFTM_PM_CHARGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFTM_PM_CHARGE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFTM_PM_CHARGE.Location = New System.Drawing.Point(5, 117)
		Me.frmFTM_PM_CHARGE.Name = "frmFTM_PM_CHARGE"
		Me.frmFTM_PM_CHARGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFTM_PM_CHARGE.Size = New System.Drawing.Size(116, 54)
		Me.frmFTM_PM_CHARGE.TabIndex = 39
		Me.frmFTM_PM_CHARGE.TabStop = False
		Me.frmFTM_PM_CHARGE.Text = "PM_CHARGE"
		'
		'cmdFTM_PM_DISABLE_CHARGE
		'
		Me.cmdFTM_PM_DISABLE_CHARGE.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_DISABLE_CHARGE.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_DISABLE_CHARGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_DISABLE_CHARGE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_DISABLE_CHARGE.Location = New System.Drawing.Point(16, 32)
		Me.cmdFTM_PM_DISABLE_CHARGE.Name = "cmdFTM_PM_DISABLE_CHARGE"
		Me.cmdFTM_PM_DISABLE_CHARGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_DISABLE_CHARGE.Size = New System.Drawing.Size(88, 19)
		Me.cmdFTM_PM_DISABLE_CHARGE.TabIndex = 41
		Me.cmdFTM_PM_DISABLE_CHARGE.Text = "Charge OFF"
		Me.cmdFTM_PM_DISABLE_CHARGE.UseVisualStyleBackColor = False
		'
		'cmdFTM_PM_FAST_CHARGE
		'
		Me.cmdFTM_PM_FAST_CHARGE.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_FAST_CHARGE.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_FAST_CHARGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_FAST_CHARGE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_FAST_CHARGE.Location = New System.Drawing.Point(16, 14)
		Me.cmdFTM_PM_FAST_CHARGE.Name = "cmdFTM_PM_FAST_CHARGE"
		Me.cmdFTM_PM_FAST_CHARGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_FAST_CHARGE.Size = New System.Drawing.Size(88, 19)
		Me.cmdFTM_PM_FAST_CHARGE.TabIndex = 40
		Me.cmdFTM_PM_FAST_CHARGE.Text = "Fast Charge ON"
		Me.cmdFTM_PM_FAST_CHARGE.UseVisualStyleBackColor = False
		'
		'frmFTM_PM_CHARGE_CONFIG
		'
		Me.frmFTM_PM_CHARGE_CONFIG.BackColor = System.Drawing.SystemColors.Control
		Me.frmFTM_PM_CHARGE_CONFIG.Controls.Add(comboIMAXSEL_FC)
		Me.frmFTM_PM_CHARGE_CONFIG.Controls.Add(cmdFTM_PM_CHARGE_CONFIG)
		Me.frmFTM_PM_CHARGE_CONFIG.Controls.Add(comboVMAXSEL)
		Me.frmFTM_PM_CHARGE_CONFIG.Controls.Add(lblChargeConfigIMAXSEL)
		Me.frmFTM_PM_CHARGE_CONFIG.Controls.Add(lblChargeConfigVMAXSEL)
		Me.frmFTM_PM_CHARGE_CONFIG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFTM_PM_CHARGE_CONFIG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFTM_PM_CHARGE_CONFIG.Location = New System.Drawing.Point(5, 185)
		Me.frmFTM_PM_CHARGE_CONFIG.Name = "frmFTM_PM_CHARGE_CONFIG"
		Me.frmFTM_PM_CHARGE_CONFIG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFTM_PM_CHARGE_CONFIG.Size = New System.Drawing.Size(172, 124)
		Me.frmFTM_PM_CHARGE_CONFIG.TabIndex = 31
		Me.frmFTM_PM_CHARGE_CONFIG.TabStop = False
		Me.frmFTM_PM_CHARGE_CONFIG.Text = "PM_CHARGE_CONFIG"
		'
		'comboIMAXSEL_FC
		'
		Me.comboIMAXSEL_FC.BackColor = System.Drawing.SystemColors.Window
		Me.comboIMAXSEL_FC.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboIMAXSEL_FC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboIMAXSEL_FC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboIMAXSEL_FC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboIMAXSEL_FC.Items.AddRange(New Object(){"List 1 - Radio SW Dep.", "00 - 3.00 A", "01 - 1.05 A", "02 - 0.90 A", "03 - 0.75 A", "04 - 0.60 A", "05 - 0.45 A", "06 - 0.30 A", "07 - 0.15 A", "List 2 - Radio SW Dep.", "00 - 0.1 A", "01 - 0.2 A", "04 - 0.5 A", "05 - 0.6 A", "08 - 0.9 A", "09 - 1.0 A", "0C - 1.3 A", "0D - 1.4 A", "10 - 1.7 A", "11 - 1.8 A", "List 3 - Radio SW Dep.", "00 - 0.1 A", "01 - 0.2 A", "02 - 0.5 A", "03 - 0.6 A", "04 - 0.9 A", "05 - 1.0 A", "06 - 1.3 A", "07 - 1.4 A", "08 - 1.7 A", "09 - 1.8 A", "List 4 - Radio SW Dep.", "00 - 0.1 A", "01 - 0.2 A", "02 - 0.3 A", "03 - 0.4 A", "04 - 0.5 A", "05 - 0.6 A", "06 - 0.7 A", "07 - 0.8 A", "08 - 0.9 A", "09 - 1.0 A", "0A - 1.1 A", "0B - 1.2 A", "0C - 1.3 A", "0D - 1.4 A", "0E - 1.5 A", "0F - 1.6 A", "10 - 1.7 A", "11 - 1.8 A", "12 - 1.9 A", "13 - 2.0 A", "14 - 2.1 A", "15 - 2.2 A", "16 - 2.3 A", "17 - 2.4 A", "18 - 2.5 A", "19 - 2.6 A", "1A - 2.7 A", "1B - 2.8 A", "1C - 2.9 A", "1D - 3.0 A", "PM6658 List", "00 - 0.075 A", "01 - 0.150 A", "02 - 0.225 A", "03 - 0.300 A", "04 - 0.375 A", "05 - 0.450 A", "06 - 0.525 A", "07 - 0.600 A", "08 - 0.675 A", "09 - 0.750 A", "0A - 0.825 A", "0B - 0.900 A", "0C - 0.975 A", "0D - 1.050 A", "0E - 1.125 A", "0F - 1.200 A", "10 - 1.275 A", "11 - 1.350 A", "12 - 1.425 A", "13 - 1.500 A", "14 - 1.575 A", "15 - 1.650 A", "16 - 1.725 A", "17 - 1.800 A", "18 - 1.875 A", "19 - 1.950 A", "1A - 2.025 A", "1B - 2.100 A", "1C - 2.175 A", "1D - 2.250 A"})
		Me.comboIMAXSEL_FC.Location = New System.Drawing.Point(4, 32)
		Me.comboIMAXSEL_FC.Name = "comboIMAXSEL_FC"
		Me.comboIMAXSEL_FC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboIMAXSEL_FC.Size = New System.Drawing.Size(158, 21)
		Me.comboIMAXSEL_FC.TabIndex = 34
		'
		'cmdFTM_PM_CHARGE_CONFIG
		'
		Me.cmdFTM_PM_CHARGE_CONFIG.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_CHARGE_CONFIG.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_CHARGE_CONFIG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_CHARGE_CONFIG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_CHARGE_CONFIG.Location = New System.Drawing.Point(40, 96)
		Me.cmdFTM_PM_CHARGE_CONFIG.Name = "cmdFTM_PM_CHARGE_CONFIG"
		Me.cmdFTM_PM_CHARGE_CONFIG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_CHARGE_CONFIG.Size = New System.Drawing.Size(57, 19)
		Me.cmdFTM_PM_CHARGE_CONFIG.TabIndex = 33
		Me.cmdFTM_PM_CHARGE_CONFIG.Text = "Execute"
		Me.cmdFTM_PM_CHARGE_CONFIG.UseVisualStyleBackColor = False
		'
		'comboVMAXSEL
		'
		Me.comboVMAXSEL.BackColor = System.Drawing.SystemColors.Window
		Me.comboVMAXSEL.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboVMAXSEL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboVMAXSEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboVMAXSEL.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboVMAXSEL.Items.AddRange(New Object(){"List 1 - Radio SW Dep.", "00 - 4.00 V", "01 - 4.10 V", "02 - 4.15 V", "03 - 4.20 V", "04 - 4.25 V", "05 - 4.30 V", "List 2 - Radio SW Dep.", "00 - 4.000 V", "01 - 4.025 V", "02 - 4.050 V", "03 - 4.075 V", "04 - 4.100 V", "05 - 4.125 V", "06 - 4.150 V", "07 - 4.175 V", "08 - 4.200 V", "09 - 4.225 V", "0A - 4.250 V", "0B - 4.275 V", "0C - 4.300 V", "0D - 4.325 V", "0E - 4.350 V", "0F - 4.375 V"})
		Me.comboVMAXSEL.Location = New System.Drawing.Point(4, 72)
		Me.comboVMAXSEL.Name = "comboVMAXSEL"
		Me.comboVMAXSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboVMAXSEL.Size = New System.Drawing.Size(158, 21)
		Me.comboVMAXSEL.TabIndex = 32
		'
		'lblChargeConfigIMAXSEL
		'
		Me.lblChargeConfigIMAXSEL.BackColor = System.Drawing.SystemColors.Control
		Me.lblChargeConfigIMAXSEL.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblChargeConfigIMAXSEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblChargeConfigIMAXSEL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChargeConfigIMAXSEL.Location = New System.Drawing.Point(6, 16)
		Me.lblChargeConfigIMAXSEL.Name = "lblChargeConfigIMAXSEL"
		Me.lblChargeConfigIMAXSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblChargeConfigIMAXSEL.Size = New System.Drawing.Size(97, 17)
		Me.lblChargeConfigIMAXSEL.TabIndex = 36
		Me.lblChargeConfigIMAXSEL.Text = "IMAXSEL_FC"
		'
		'lblChargeConfigVMAXSEL
		'
		Me.lblChargeConfigVMAXSEL.BackColor = System.Drawing.SystemColors.Control
		Me.lblChargeConfigVMAXSEL.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblChargeConfigVMAXSEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblChargeConfigVMAXSEL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChargeConfigVMAXSEL.Location = New System.Drawing.Point(6, 56)
		Me.lblChargeConfigVMAXSEL.Name = "lblChargeConfigVMAXSEL"
		Me.lblChargeConfigVMAXSEL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblChargeConfigVMAXSEL.Size = New System.Drawing.Size(97, 17)
		Me.lblChargeConfigVMAXSEL.TabIndex = 35
		Me.lblChargeConfigVMAXSEL.Text = "VMAXSEL"
		'
		'frmFTM_PM_TRICKLE_CHARGE
		'
		Me.frmFTM_PM_TRICKLE_CHARGE.BackColor = System.Drawing.SystemColors.Control
		Me.frmFTM_PM_TRICKLE_CHARGE.Controls.Add(cmdFTM_PM_TRICKLE_CHARGE)
		Me.frmFTM_PM_TRICKLE_CHARGE.Controls.Add(comboIMAXSEL_TR)
		Me.frmFTM_PM_TRICKLE_CHARGE.Controls.Add(lblIMAXSEL_TR)
		Me.frmFTM_PM_TRICKLE_CHARGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFTM_PM_TRICKLE_CHARGE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFTM_PM_TRICKLE_CHARGE.Location = New System.Drawing.Point(5, 327)
		Me.frmFTM_PM_TRICKLE_CHARGE.Name = "frmFTM_PM_TRICKLE_CHARGE"
		Me.frmFTM_PM_TRICKLE_CHARGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFTM_PM_TRICKLE_CHARGE.Size = New System.Drawing.Size(189, 64)
		Me.frmFTM_PM_TRICKLE_CHARGE.TabIndex = 27
		Me.frmFTM_PM_TRICKLE_CHARGE.TabStop = False
		Me.frmFTM_PM_TRICKLE_CHARGE.Text = "PM_TRICKLE_CHARGE"
		'
		'cmdFTM_PM_TRICKLE_CHARGE
		'
		Me.cmdFTM_PM_TRICKLE_CHARGE.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_TRICKLE_CHARGE.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_TRICKLE_CHARGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_TRICKLE_CHARGE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_TRICKLE_CHARGE.Location = New System.Drawing.Point(128, 32)
		Me.cmdFTM_PM_TRICKLE_CHARGE.Name = "cmdFTM_PM_TRICKLE_CHARGE"
		Me.cmdFTM_PM_TRICKLE_CHARGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_TRICKLE_CHARGE.Size = New System.Drawing.Size(57, 19)
		Me.cmdFTM_PM_TRICKLE_CHARGE.TabIndex = 29
		Me.cmdFTM_PM_TRICKLE_CHARGE.Text = "Execute"
		Me.cmdFTM_PM_TRICKLE_CHARGE.UseVisualStyleBackColor = False
		'
		'comboIMAXSEL_TR
		'
		Me.comboIMAXSEL_TR.BackColor = System.Drawing.SystemColors.Window
		Me.comboIMAXSEL_TR.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboIMAXSEL_TR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboIMAXSEL_TR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboIMAXSEL_TR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboIMAXSEL_TR.Items.AddRange(New Object(){"00 -  0 mA", "01 - 20 mA", "02 - 30 mA", "03 - 40 mA", "04 - 50 mA", "05 - 60 mA", "06 - 70 mA", "07 - 80 mA"})
		Me.comboIMAXSEL_TR.Location = New System.Drawing.Point(5, 32)
		Me.comboIMAXSEL_TR.Name = "comboIMAXSEL_TR"
		Me.comboIMAXSEL_TR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboIMAXSEL_TR.Size = New System.Drawing.Size(120, 21)
		Me.comboIMAXSEL_TR.TabIndex = 28
		'
		'lblIMAXSEL_TR
		'
		Me.lblIMAXSEL_TR.BackColor = System.Drawing.SystemColors.Control
		Me.lblIMAXSEL_TR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIMAXSEL_TR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIMAXSEL_TR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIMAXSEL_TR.Location = New System.Drawing.Point(8, 16)
		Me.lblIMAXSEL_TR.Name = "lblIMAXSEL_TR"
		Me.lblIMAXSEL_TR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIMAXSEL_TR.Size = New System.Drawing.Size(97, 17)
		Me.lblIMAXSEL_TR.TabIndex = 30
		Me.lblIMAXSEL_TR.Text = "IMAXSEL_TR"
		'
		'frmFTM_PM_CHARGE_SWITCH
		'
		Me.frmFTM_PM_CHARGE_SWITCH.BackColor = System.Drawing.SystemColors.Control
		Me.frmFTM_PM_CHARGE_SWITCH.Controls.Add(cmdFTM_PM_CHARGE_SWITCHOn)
		Me.frmFTM_PM_CHARGE_SWITCH.Controls.Add(cmdFTM_PM_CHARGE_SWITCHOff)
		Me.frmFTM_PM_CHARGE_SWITCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFTM_PM_CHARGE_SWITCH.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFTM_PM_CHARGE_SWITCH.Location = New System.Drawing.Point(122, 117)
		Me.frmFTM_PM_CHARGE_SWITCH.Name = "frmFTM_PM_CHARGE_SWITCH"
		Me.frmFTM_PM_CHARGE_SWITCH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFTM_PM_CHARGE_SWITCH.Size = New System.Drawing.Size(133, 64)
		Me.frmFTM_PM_CHARGE_SWITCH.TabIndex = 24
		Me.frmFTM_PM_CHARGE_SWITCH.TabStop = False
		Me.frmFTM_PM_CHARGE_SWITCH.Text = "PM_CHARGE_SWITCH"
		'
		'cmdFTM_PM_CHARGE_SWITCHOn
		'
		Me.cmdFTM_PM_CHARGE_SWITCHOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_CHARGE_SWITCHOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Location = New System.Drawing.Point(40, 34)
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Name = "cmdFTM_PM_CHARGE_SWITCHOn"
		Me.cmdFTM_PM_CHARGE_SWITCHOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Size = New System.Drawing.Size(57, 19)
		Me.cmdFTM_PM_CHARGE_SWITCHOn.TabIndex = 25
		Me.cmdFTM_PM_CHARGE_SWITCHOn.Text = "ON"
		Me.cmdFTM_PM_CHARGE_SWITCHOn.UseVisualStyleBackColor = False
		'
		'cmdFTM_PM_CHARGE_SWITCHOff
		'
		Me.cmdFTM_PM_CHARGE_SWITCHOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTM_PM_CHARGE_SWITCHOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Location = New System.Drawing.Point(40, 16)
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Name = "cmdFTM_PM_CHARGE_SWITCHOff"
		Me.cmdFTM_PM_CHARGE_SWITCHOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Size = New System.Drawing.Size(57, 19)
		Me.cmdFTM_PM_CHARGE_SWITCHOff.TabIndex = 26
		Me.cmdFTM_PM_CHARGE_SWITCHOff.Text = "OFF"
		Me.cmdFTM_PM_CHARGE_SWITCHOff.UseVisualStyleBackColor = False
		'
		'frmRawData
		'
		Me.frmRawData.BackColor = System.Drawing.SystemColors.Control
		Me.frmRawData.Controls.Add(txtToRadio)
		Me.frmRawData.Controls.Add(txtFromRadio)
		Me.frmRawData.Controls.Add(cmdSendData)
		Me.frmRawData.Controls.Add(lblToRadio)
		Me.frmRawData.Controls.Add(lblFromRadio)
		Me.frmRawData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRawData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRawData.Location = New System.Drawing.Point(5, 24)
		Me.frmRawData.Name = "frmRawData"
		Me.frmRawData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRawData.Size = New System.Drawing.Size(273, 93)
		Me.frmRawData.TabIndex = 14
		Me.frmRawData.TabStop = False
		Me.frmRawData.Text = "Raw Data"
		'
		'txtToRadio
		'
		Me.txtToRadio.AcceptsReturn = True
		Me.txtToRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtToRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToRadio.Location = New System.Drawing.Point(72, 16)
		Me.txtToRadio.MaxLength = 0
		Me.txtToRadio.Name = "txtToRadio"
		Me.txtToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToRadio.Size = New System.Drawing.Size(185, 20)
		Me.txtToRadio.TabIndex = 17
		'
		'txtFromRadio
		'
		Me.txtFromRadio.AcceptsReturn = True
		Me.txtFromRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFromRadio.Location = New System.Drawing.Point(72, 40)
		Me.txtFromRadio.MaxLength = 0
		Me.txtFromRadio.Name = "txtFromRadio"
		Me.txtFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFromRadio.Size = New System.Drawing.Size(185, 20)
		Me.txtFromRadio.TabIndex = 16
		'
		'cmdSendData
		'
		Me.cmdSendData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSendData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSendData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSendData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSendData.Location = New System.Drawing.Point(120, 64)
		Me.cmdSendData.Name = "cmdSendData"
		Me.cmdSendData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSendData.Size = New System.Drawing.Size(97, 24)
		Me.cmdSendData.TabIndex = 15
		Me.cmdSendData.Text = "Send Data"
		Me.cmdSendData.UseVisualStyleBackColor = False
		'
		'lblToRadio
		'
		Me.lblToRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblToRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblToRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblToRadio.Location = New System.Drawing.Point(8, 19)
		Me.lblToRadio.Name = "lblToRadio"
		Me.lblToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblToRadio.Size = New System.Drawing.Size(57, 13)
		Me.lblToRadio.TabIndex = 19
		Me.lblToRadio.Text = "To Radio:"
		Me.lblToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblFromRadio
		'
		Me.lblFromRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblFromRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFromRadio.Location = New System.Drawing.Point(8, 43)
		Me.lblFromRadio.Name = "lblFromRadio"
		Me.lblFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFromRadio.Size = New System.Drawing.Size(64, 12)
		Me.lblFromRadio.TabIndex = 18
		Me.lblFromRadio.Text = "From Radio:"
		Me.lblFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmWriteHandover
		'
		Me.frmWriteHandover.BackColor = System.Drawing.SystemColors.Control
		Me.frmWriteHandover.Controls.Add(cmdWriteHandoverFile)
		Me.frmWriteHandover.Controls.Add(cmdBrowseHandoverFile)
		Me.frmWriteHandover.Controls.Add(txtHandoverFilename)
		Me.frmWriteHandover.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmWriteHandover.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmWriteHandover.Location = New System.Drawing.Point(280, 323)
		Me.frmWriteHandover.Name = "frmWriteHandover"
		Me.frmWriteHandover.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmWriteHandover.Size = New System.Drawing.Size(121, 69)
		Me.frmWriteHandover.TabIndex = 10
		Me.frmWriteHandover.TabStop = False
		Me.frmWriteHandover.Text = "Write Cal File"
		'
		'cmdWriteHandoverFile
		'
		Me.cmdWriteHandoverFile.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWriteHandoverFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWriteHandoverFile.Enabled = False
		Me.cmdWriteHandoverFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWriteHandoverFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWriteHandoverFile.Location = New System.Drawing.Point(64, 42)
		Me.cmdWriteHandoverFile.Name = "cmdWriteHandoverFile"
		Me.cmdWriteHandoverFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWriteHandoverFile.Size = New System.Drawing.Size(49, 19)
		Me.cmdWriteHandoverFile.TabIndex = 11
		Me.cmdWriteHandoverFile.Text = "Write"
		Me.cmdWriteHandoverFile.UseVisualStyleBackColor = False
		'
		'cmdBrowseHandoverFile
		'
		Me.cmdBrowseHandoverFile.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBrowseHandoverFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBrowseHandoverFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBrowseHandoverFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBrowseHandoverFile.Location = New System.Drawing.Point(8, 42)
		Me.cmdBrowseHandoverFile.Name = "cmdBrowseHandoverFile"
		Me.cmdBrowseHandoverFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBrowseHandoverFile.Size = New System.Drawing.Size(51, 19)
		Me.cmdBrowseHandoverFile.TabIndex = 13
		Me.cmdBrowseHandoverFile.Text = "Browse"
		Me.cmdBrowseHandoverFile.UseVisualStyleBackColor = False
		'
		'txtHandoverFilename
		'
		Me.txtHandoverFilename.AcceptsReturn = True
		Me.txtHandoverFilename.BackColor = System.Drawing.SystemColors.Window
		Me.txtHandoverFilename.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHandoverFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHandoverFilename.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHandoverFilename.Location = New System.Drawing.Point(4, 16)
		Me.txtHandoverFilename.MaxLength = 0
		Me.txtHandoverFilename.Name = "txtHandoverFilename"
		Me.txtHandoverFilename.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHandoverFilename.Size = New System.Drawing.Size(113, 20)
		Me.txtHandoverFilename.TabIndex = 12
		Me.txtHandoverFilename.Text = "<No File Selected>"
		Me.txtHandoverFilename.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmNVWrite
		'
		Me.frmNVWrite.BackColor = System.Drawing.SystemColors.Control
		Me.frmNVWrite.Controls.Add(ButtonNV_FTM_MODE)
		Me.frmNVWrite.Controls.Add(Label4)
		Me.frmNVWrite.Controls.Add(Label3)
		Me.frmNVWrite.Controls.Add(cmdWriteNVData)
		Me.frmNVWrite.Controls.Add(txtNVData)
		Me.frmNVWrite.Controls.Add(cmdReadNVData)
		Me.frmNVWrite.Controls.Add(chkNVWriteOfflineDigital)
		Me.frmNVWrite.Controls.Add(comboNVAccess)
		Me.frmNVWrite.Controls.Add(lblNVWriteoptions)
		Me.frmNVWrite.Controls.Add(Line3)
		Me.frmNVWrite.Controls.Add(lblnvwrite2)
		Me.frmNVWrite.Controls.Add(lblNVData)
		Me.frmNVWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmNVWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmNVWrite.Location = New System.Drawing.Point(458, 2)
		Me.frmNVWrite.Name = "frmNVWrite"
		Me.frmNVWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmNVWrite.Size = New System.Drawing.Size(448, 256)
		Me.frmNVWrite.TabIndex = 0
		Me.frmNVWrite.TabStop = False
		Me.frmNVWrite.Text = "NVAccess"
		'
		'ButtonNV_FTM_MODE
		'
		Me.ButtonNV_FTM_MODE.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonNV_FTM_MODE.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonNV_FTM_MODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonNV_FTM_MODE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonNV_FTM_MODE.Location = New System.Drawing.Point(16, 216)
		Me.ButtonNV_FTM_MODE.Name = "ButtonNV_FTM_MODE"
		Me.ButtonNV_FTM_MODE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonNV_FTM_MODE.Size = New System.Drawing.Size(94, 19)
		Me.ButtonNV_FTM_MODE.TabIndex = 13
		Me.ButtonNV_FTM_MODE.Text = "NV_FTM_MODE"
		Me.ButtonNV_FTM_MODE.UseVisualStyleBackColor = False
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 200)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(100, 16)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "Quick Access Buttons"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Location = New System.Drawing.Point(8, 192)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(232, 1)
		Me.Label3.TabIndex = 11
		'
		'cmdWriteNVData
		'
		Me.cmdWriteNVData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWriteNVData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWriteNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWriteNVData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWriteNVData.Location = New System.Drawing.Point(176, 120)
		Me.cmdWriteNVData.Name = "cmdWriteNVData"
		Me.cmdWriteNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWriteNVData.Size = New System.Drawing.Size(49, 19)
		Me.cmdWriteNVData.TabIndex = 6
		Me.cmdWriteNVData.Text = "Write"
		Me.cmdWriteNVData.UseVisualStyleBackColor = False
		'
		'txtNVData
		'
		Me.txtNVData.AcceptsReturn = True
		Me.txtNVData.BackColor = System.Drawing.SystemColors.Window
		Me.txtNVData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNVData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNVData.Location = New System.Drawing.Point(72, 48)
		Me.txtNVData.MaxLength = 0
		Me.txtNVData.Multiline = True
		Me.txtNVData.Name = "txtNVData"
		Me.txtNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNVData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtNVData.Size = New System.Drawing.Size(359, 35)
		Me.txtNVData.TabIndex = 5
		Me.txtNVData.WordWrap = False
		'
		'cmdReadNVData
		'
		Me.cmdReadNVData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReadNVData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReadNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReadNVData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReadNVData.Location = New System.Drawing.Point(128, 120)
		Me.cmdReadNVData.Name = "cmdReadNVData"
		Me.cmdReadNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReadNVData.Size = New System.Drawing.Size(49, 19)
		Me.cmdReadNVData.TabIndex = 4
		Me.cmdReadNVData.Text = "Read"
		Me.cmdReadNVData.UseVisualStyleBackColor = False
		'
		'chkNVWriteOfflineDigital
		'
		Me.chkNVWriteOfflineDigital.BackColor = System.Drawing.SystemColors.Control
		Me.chkNVWriteOfflineDigital.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkNVWriteOfflineDigital.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNVWriteOfflineDigital.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNVWriteOfflineDigital.Location = New System.Drawing.Point(8, 168)
		Me.chkNVWriteOfflineDigital.Name = "chkNVWriteOfflineDigital"
		Me.chkNVWriteOfflineDigital.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkNVWriteOfflineDigital.Size = New System.Drawing.Size(241, 24)
		Me.chkNVWriteOfflineDigital.TabIndex = 3
		Me.chkNVWriteOfflineDigital.Text = "Send Offline Digital command first?"
		Me.chkNVWriteOfflineDigital.UseVisualStyleBackColor = False
		'
		'comboNVAccess
		'
		Me.comboNVAccess.BackColor = System.Drawing.SystemColors.Window
		Me.comboNVAccess.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboNVAccess.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboNVAccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboNVAccess.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboNVAccess.Location = New System.Drawing.Point(8, 16)
		Me.comboNVAccess.Name = "comboNVAccess"
		Me.comboNVAccess.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboNVAccess.Size = New System.Drawing.Size(431, 21)
		Me.comboNVAccess.TabIndex = 1
		'
		'lblNVWriteoptions
		'
		Me.lblNVWriteoptions.BackColor = System.Drawing.SystemColors.Control
		Me.lblNVWriteoptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNVWriteoptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNVWriteoptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNVWriteoptions.Location = New System.Drawing.Point(16, 152)
		Me.lblNVWriteoptions.Name = "lblNVWriteoptions"
		Me.lblNVWriteoptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNVWriteoptions.Size = New System.Drawing.Size(217, 16)
		Me.lblNVWriteoptions.TabIndex = 9
		Me.lblNVWriteoptions.Text = "Options below apply to a WRITE only!"
		Me.lblNVWriteoptions.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line3.Location = New System.Drawing.Point(8, 144)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(232, 1)
		Me.Line3.TabIndex = 10
		'
		'lblnvwrite2
		'
		Me.lblnvwrite2.BackColor = System.Drawing.SystemColors.Control
		Me.lblnvwrite2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblnvwrite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblnvwrite2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblnvwrite2.Location = New System.Drawing.Point(8, 88)
		Me.lblnvwrite2.Name = "lblnvwrite2"
		Me.lblnvwrite2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblnvwrite2.Size = New System.Drawing.Size(233, 25)
		Me.lblnvwrite2.TabIndex = 8
		Me.lblnvwrite2.Text = "For locations with more than one value, enter Hex values with no delimiters."
		'
		'lblNVData
		'
		Me.lblNVData.BackColor = System.Drawing.SystemColors.Control
		Me.lblNVData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNVData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNVData.Location = New System.Drawing.Point(7, 43)
		Me.lblNVData.Name = "lblNVData"
		Me.lblNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNVData.Size = New System.Drawing.Size(58, 17)
		Me.lblNVData.TabIndex = 7
		Me.lblNVData.Text = "Data: (Hex)"
		Me.lblNVData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmADC
		'
		Me.frmADC.BackColor = System.Drawing.SystemColors.Control
		Me.frmADC.Controls.Add(comboGetADCVal)
		Me.frmADC.Controls.Add(txtADC)
		Me.frmADC.Controls.Add(cmdGetADC)
		Me.frmADC.Controls.Add(lblGetADC)
		Me.frmADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmADC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmADC.Location = New System.Drawing.Point(183, 187)
		Me.frmADC.Name = "frmADC"
		Me.frmADC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmADC.Size = New System.Drawing.Size(269, 64)
		Me.frmADC.TabIndex = 103
		Me.frmADC.TabStop = False
		Me.frmADC.Text = "GET_ADC_VAL"
		'
		'comboGetADCVal
		'
		Me.comboGetADCVal.BackColor = System.Drawing.SystemColors.Window
		Me.comboGetADCVal.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboGetADCVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboGetADCVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboGetADCVal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboGetADCVal.Items.AddRange(New Object(){"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0D", "0E", "0F", "10", "11", "FF - Manual Entry"})
		Me.comboGetADCVal.Location = New System.Drawing.Point(16, 32)
		Me.comboGetADCVal.Name = "comboGetADCVal"
		Me.comboGetADCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboGetADCVal.Size = New System.Drawing.Size(120, 21)
		Me.comboGetADCVal.TabIndex = 114
		'
		'txtADC
		'
		Me.txtADC.AcceptsReturn = True
		Me.txtADC.BackColor = System.Drawing.SystemColors.Window
		Me.txtADC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADC.Location = New System.Drawing.Point(176, 40)
		Me.txtADC.MaxLength = 0
		Me.txtADC.Name = "txtADC"
		Me.txtADC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADC.Size = New System.Drawing.Size(33, 20)
		Me.txtADC.TabIndex = 2
		'
		'cmdGetADC
		'
		Me.cmdGetADC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetADC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetADC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetADC.Location = New System.Drawing.Point(176, 16)
		Me.cmdGetADC.Name = "cmdGetADC"
		Me.cmdGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetADC.Size = New System.Drawing.Size(33, 19)
		Me.cmdGetADC.TabIndex = 1
		Me.cmdGetADC.Text = "Get"
		Me.cmdGetADC.UseVisualStyleBackColor = False
		'
		'lblGetADC
		'
		Me.lblGetADC.BackColor = System.Drawing.SystemColors.Control
		Me.lblGetADC.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGetADC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGetADC.Location = New System.Drawing.Point(16, 16)
		Me.lblGetADC.Name = "lblGetADC"
		Me.lblGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGetADC.Size = New System.Drawing.Size(105, 17)
		Me.lblGetADC.TabIndex = 115
		Me.lblGetADC.Text = "ADC Channel:"
		'
		'frmFTMSmartBattery
		'
		Me.frmFTMSmartBattery.BackColor = System.Drawing.SystemColors.Control
		Me.frmFTMSmartBattery.Controls.Add(txtFTMSmartBattery)
		Me.frmFTMSmartBattery.Controls.Add(cmdFTMSmartBattery)
		Me.frmFTMSmartBattery.Controls.Add(lblFTMSmartBattery)
		Me.frmFTMSmartBattery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFTMSmartBattery.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFTMSmartBattery.Location = New System.Drawing.Point(183, 257)
		Me.frmFTMSmartBattery.Name = "frmFTMSmartBattery"
		Me.frmFTMSmartBattery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFTMSmartBattery.Size = New System.Drawing.Size(200, 56)
		Me.frmFTMSmartBattery.TabIndex = 153
		Me.frmFTMSmartBattery.TabStop = False
		Me.frmFTMSmartBattery.Text = "Smart Battery Data"
		'
		'txtFTMSmartBattery
		'
		Me.txtFTMSmartBattery.AcceptsReturn = True
		Me.txtFTMSmartBattery.BackColor = System.Drawing.SystemColors.Window
		Me.txtFTMSmartBattery.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFTMSmartBattery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFTMSmartBattery.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFTMSmartBattery.Location = New System.Drawing.Point(80, 16)
		Me.txtFTMSmartBattery.MaxLength = 0
		Me.txtFTMSmartBattery.Multiline = True
		Me.txtFTMSmartBattery.Name = "txtFTMSmartBattery"
		Me.txtFTMSmartBattery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFTMSmartBattery.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtFTMSmartBattery.Size = New System.Drawing.Size(112, 37)
		Me.txtFTMSmartBattery.TabIndex = 79
		Me.txtFTMSmartBattery.WordWrap = False
		'
		'cmdFTMSmartBattery
		'
		Me.cmdFTMSmartBattery.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTMSmartBattery.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTMSmartBattery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFTMSmartBattery.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTMSmartBattery.Location = New System.Drawing.Point(8, 16)
		Me.cmdFTMSmartBattery.Name = "cmdFTMSmartBattery"
		Me.cmdFTMSmartBattery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTMSmartBattery.Size = New System.Drawing.Size(32, 21)
		Me.cmdFTMSmartBattery.TabIndex = 78
		Me.cmdFTMSmartBattery.Text = "Get"
		Me.cmdFTMSmartBattery.UseVisualStyleBackColor = False
		'
		'lblFTMSmartBattery
		'
		Me.lblFTMSmartBattery.BackColor = System.Drawing.SystemColors.Control
		Me.lblFTMSmartBattery.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTMSmartBattery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFTMSmartBattery.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFTMSmartBattery.Location = New System.Drawing.Point(46, 16)
		Me.lblFTMSmartBattery.Name = "lblFTMSmartBattery"
		Me.lblFTMSmartBattery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTMSmartBattery.Size = New System.Drawing.Size(35, 17)
		Me.lblFTMSmartBattery.TabIndex = 80
		Me.lblFTMSmartBattery.Text = "Data:"
		Me.lblFTMSmartBattery.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmRTCCheck
		'
		Me.frmRTCCheck.BackColor = System.Drawing.SystemColors.Control
		Me.frmRTCCheck.Controls.Add(cmdRTCCheck)
		Me.frmRTCCheck.Controls.Add(txtRTCCheck)
		Me.frmRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRTCCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRTCCheck.Location = New System.Drawing.Point(403, 320)
		Me.frmRTCCheck.Name = "frmRTCCheck"
		Me.frmRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRTCCheck.Size = New System.Drawing.Size(105, 73)
		Me.frmRTCCheck.TabIndex = 154
		Me.frmRTCCheck.TabStop = False
		Me.frmRTCCheck.Text = "RTC Test"
		'
		'cmdRTCCheck
		'
		Me.cmdRTCCheck.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRTCCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRTCCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRTCCheck.Location = New System.Drawing.Point(16, 16)
		Me.cmdRTCCheck.Name = "cmdRTCCheck"
		Me.cmdRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRTCCheck.Size = New System.Drawing.Size(73, 21)
		Me.cmdRTCCheck.TabIndex = 69
		Me.cmdRTCCheck.Text = "Execute"
		Me.cmdRTCCheck.UseVisualStyleBackColor = False
		'
		'txtRTCCheck
		'
		Me.txtRTCCheck.AcceptsReturn = True
		Me.txtRTCCheck.BackColor = System.Drawing.SystemColors.Window
		Me.txtRTCCheck.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRTCCheck.Enabled = False
		Me.txtRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRTCCheck.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCCheck.Location = New System.Drawing.Point(24, 40)
		Me.txtRTCCheck.MaxLength = 0
		Me.txtRTCCheck.Name = "txtRTCCheck"
		Me.txtRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCCheck.Size = New System.Drawing.Size(57, 20)
		Me.txtRTCCheck.TabIndex = 68
		Me.txtRTCCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(5, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(162, 13)
		Me.Label1.TabIndex = 167
		Me.Label1.Text = "Misc or Common commands"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.ButtonQFuseWrite)
		Me.GroupBox1.Controls.Add(Me.ButtonQFuseRead)
		Me.GroupBox1.Controls.Add(Me.TextBoxQFuse)
		Me.GroupBox1.Location = New System.Drawing.Point(280, 8)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(172, 77)
		Me.GroupBox1.TabIndex = 168
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "QFuse"
		'
		'ButtonQFuseWrite
		'
		Me.ButtonQFuseWrite.Location = New System.Drawing.Point(66, 16)
		Me.ButtonQFuseWrite.Name = "ButtonQFuseWrite"
		Me.ButtonQFuseWrite.Size = New System.Drawing.Size(55, 23)
		Me.ButtonQFuseWrite.TabIndex = 2
		Me.ButtonQFuseWrite.Text = "Write"
		Me.ButtonQFuseWrite.UseVisualStyleBackColor = True
		'
		'ButtonQFuseRead
		'
		Me.ButtonQFuseRead.Location = New System.Drawing.Point(4, 16)
		Me.ButtonQFuseRead.Name = "ButtonQFuseRead"
		Me.ButtonQFuseRead.Size = New System.Drawing.Size(55, 23)
		Me.ButtonQFuseRead.TabIndex = 1
		Me.ButtonQFuseRead.Text = "Read"
		Me.ButtonQFuseRead.UseVisualStyleBackColor = True
		'
		'TextBoxQFuse
		'
		Me.TextBoxQFuse.Location = New System.Drawing.Point(8, 50)
		Me.TextBoxQFuse.Name = "TextBoxQFuse"
		Me.TextBoxQFuse.Size = New System.Drawing.Size(149, 20)
		Me.TextBoxQFuse.TabIndex = 0
		'
		'FormCDMA1X_FTM2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 503)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.frmRTCCheck)
		Me.Controls.Add(Me.frmFTMSmartBattery)
		Me.Controls.Add(Me.frmADC)
		Me.Controls.Add(Me.frmI2C)
		Me.Controls.Add(Me.frmLDOLevel)
		Me.Controls.Add(Me.frmLDOControl)
		Me.Controls.Add(Me.frmGpioTest)
		Me.Controls.Add(Me.frmFTM_PM_CHARGE)
		Me.Controls.Add(Me.frmFTM_PM_CHARGE_CONFIG)
		Me.Controls.Add(Me.frmFTM_PM_TRICKLE_CHARGE)
		Me.Controls.Add(Me.frmFTM_PM_CHARGE_SWITCH)
		Me.Controls.Add(Me.frmRawData)
		Me.Controls.Add(Me.frmWriteHandover)
		Me.Controls.Add(Me.frmNVWrite)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormCDMA1X_FTM2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.frmI2C.ResumeLayout(false)
		Me.frmI2C.PerformLayout
		Me.frmLDOLevel.ResumeLayout(false)
		Me.frmLDOControl.ResumeLayout(false)
		Me.frmGpioTest.ResumeLayout(false)
		Me.frmGpioTest.PerformLayout
		Me.frmGPIO_TESTFormat.ResumeLayout(false)
		Me.frmFTM_PM_CHARGE.ResumeLayout(false)
		Me.frmFTM_PM_CHARGE_CONFIG.ResumeLayout(false)
		Me.frmFTM_PM_TRICKLE_CHARGE.ResumeLayout(false)
		Me.frmFTM_PM_CHARGE_SWITCH.ResumeLayout(false)
		Me.frmRawData.ResumeLayout(false)
		Me.frmRawData.PerformLayout
		Me.frmWriteHandover.ResumeLayout(false)
		Me.frmWriteHandover.PerformLayout
		Me.frmNVWrite.ResumeLayout(false)
		Me.frmNVWrite.PerformLayout
		Me.frmADC.ResumeLayout(false)
		Me.frmADC.PerformLayout
		Me.frmFTMSmartBattery.ResumeLayout(false)
		Me.frmFTMSmartBattery.PerformLayout
		Me.frmRTCCheck.ResumeLayout(false)
		Me.frmRTCCheck.PerformLayout
		Me.GroupBox1.ResumeLayout(false)
		Me.GroupBox1.PerformLayout
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
#End Region 
End Class
