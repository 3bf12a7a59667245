Partial Friend Class FormCDMA1X_PhoneT2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmRawData = New System.Windows.Forms.GroupBox
        Me.cmdSendData = New System.Windows.Forms.Button
        Me.txtFromRadio = New System.Windows.Forms.TextBox
        Me.txtToRadio = New System.Windows.Forms.TextBox
        Me.lblFromRadio = New System.Windows.Forms.Label
        Me.lblToRadio = New System.Windows.Forms.Label
        Me.frmSBI = New System.Windows.Forms.GroupBox
        Me.cmdSBIExecute = New System.Windows.Forms.Button
        Me.optSBIWrite = New System.Windows.Forms.RadioButton
        Me.optSBIRead = New System.Windows.Forms.RadioButton
        Me.txtSBIData = New System.Windows.Forms.TextBox
        Me.txtSBIMask = New System.Windows.Forms.TextBox
        Me.txtSBIRegister = New System.Windows.Forms.TextBox
        Me.comboSBIDevice = New System.Windows.Forms.ComboBox
        Me.lblSBIData = New System.Windows.Forms.Label
        Me.lblSBIMask = New System.Windows.Forms.Label
        Me.lblSBIRegister = New System.Windows.Forms.Label
        Me.lblSBIDevice = New System.Windows.Forms.Label
        Me.frmAutocycle = New System.Windows.Forms.GroupBox
        Me.cmdAutocycle = New System.Windows.Forms.Button
        Me.lblAutocycle = New System.Windows.Forms.Label
        Me.frmPeek = New System.Windows.Forms.GroupBox
        Me.cmdPoke = New System.Windows.Forms.Button
        Me.cmdPeek = New System.Windows.Forms.Button
        Me.txtPeekData = New System.Windows.Forms.TextBox
        Me.txtPeekLen = New System.Windows.Forms.TextBox
        Me.txtPeekAddress = New System.Windows.Forms.TextBox
        Me.lblPeekData = New System.Windows.Forms.Label
        Me.lblPeekLen = New System.Windows.Forms.Label
        Me.lblPeekAddress = New System.Windows.Forms.Label
        Me.frmSetDTMF = New System.Windows.Forms.GroupBox
        Me.comboSetDTMF = New System.Windows.Forms.ComboBox
        Me.cmdSetDTMF = New System.Windows.Forms.Button
        Me.frmGPIOTristate = New System.Windows.Forms.GroupBox
        Me.cmdSetGPIOLowTristate = New System.Windows.Forms.Button
        Me.comboGPIOTristate = New System.Windows.Forms.ComboBox
        Me.cmdSetGPIOHighTristate = New System.Windows.Forms.Button
        Me.lblSetGPIOTristate = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.frmNVWrite = New System.Windows.Forms.GroupBox
        Me.cmdWriteNVData = New System.Windows.Forms.Button
        Me.txtNVData = New System.Windows.Forms.TextBox
        Me.cmdReadNVData = New System.Windows.Forms.Button
        Me.chkNVWriteRamOrNV = New System.Windows.Forms.CheckBox
        Me.chkNVWriteRestart = New System.Windows.Forms.CheckBox
        Me.comboNVAccess = New System.Windows.Forms.ComboBox
        Me.lblNVWriteoptions = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.lblnvwrite2 = New System.Windows.Forms.Label
        Me.lblNVData = New System.Windows.Forms.Label
        Me.frmSetDVTOption = New System.Windows.Forms.GroupBox
        Me.cmdSetDVTOptionGPSAntRad = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionGPSAntCond = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionDispBLOff = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionDispBLOn = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionChargOff = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionChargOn = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionBLOff = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionBLOn = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionVibOff = New System.Windows.Forms.Button
        Me.cmdSetDVTOptionVibOn = New System.Windows.Forms.Button
        Me.comboDVTOption = New System.Windows.Forms.ComboBox
        Me.cmdSetDVTOption = New System.Windows.Forms.Button
        Me.txtDVTData = New System.Windows.Forms.TextBox
        Me.txtDVTOption = New System.Windows.Forms.TextBox
        Me.lblSetDVTPreset = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblDVTData = New System.Windows.Forms.Label
        Me.lblDVTOption = New System.Windows.Forms.Label
        Me.frmGPIO = New System.Windows.Forms.GroupBox
        Me.cmdGetGPIO = New System.Windows.Forms.Button
        Me.cmdSetGPIOLow = New System.Windows.Forms.Button
        Me.cmdSetGPIOHigh = New System.Windows.Forms.Button
        Me.comboGPIO = New System.Windows.Forms.ComboBox
        Me.lblGPIOState = New System.Windows.Forms.Label
        Me.lblGetGPIO = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblSetGPIO = New System.Windows.Forms.Label
        Me.frmSetBaudRate = New System.Windows.Forms.GroupBox
        Me.cmdSetBaudRate = New System.Windows.Forms.Button
        Me.comboSetBaudRate = New System.Windows.Forms.ComboBox
        Me.frmWriteHandover = New System.Windows.Forms.GroupBox
        Me.cmdWriteHandoverFile = New System.Windows.Forms.Button
        Me.cmdBrowseHandoverFile = New System.Windows.Forms.Button
        Me.optDirect = New System.Windows.Forms.RadioButton
        Me.OptHandover = New System.Windows.Forms.RadioButton
        Me.txtHandoverFilename = New System.Windows.Forms.TextBox
        Me.frmRawData.SuspendLayout()
        Me.frmSBI.SuspendLayout()
        Me.frmAutocycle.SuspendLayout()
        Me.frmPeek.SuspendLayout()
        Me.frmSetDTMF.SuspendLayout()
        Me.frmGPIOTristate.SuspendLayout()
        Me.frmNVWrite.SuspendLayout()
        Me.frmSetDVTOption.SuspendLayout()
        Me.frmGPIO.SuspendLayout()
        Me.frmSetBaudRate.SuspendLayout()
        Me.frmWriteHandover.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRawData
        '
        Me.frmRawData.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawData.Controls.Add(Me.cmdSendData)
        Me.frmRawData.Controls.Add(Me.txtFromRadio)
        Me.frmRawData.Controls.Add(Me.txtToRadio)
        Me.frmRawData.Controls.Add(Me.lblFromRadio)
        Me.frmRawData.Controls.Add(Me.lblToRadio)
        Me.frmRawData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawData.Location = New System.Drawing.Point(8, 304)
        Me.frmRawData.Name = "frmRawData"
        Me.frmRawData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawData.Size = New System.Drawing.Size(353, 105)
        Me.frmRawData.TabIndex = 74
        Me.frmRawData.TabStop = False
        Me.frmRawData.Text = "Raw Data"
        '
        'cmdSendData
        '
        Me.cmdSendData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSendData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSendData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSendData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSendData.Location = New System.Drawing.Point(248, 64)
        Me.cmdSendData.Name = "cmdSendData"
        Me.cmdSendData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSendData.Size = New System.Drawing.Size(97, 33)
        Me.cmdSendData.TabIndex = 79
        Me.cmdSendData.Text = "Send Data"
        Me.cmdSendData.UseVisualStyleBackColor = False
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
        Me.txtFromRadio.Size = New System.Drawing.Size(273, 19)
        Me.txtFromRadio.TabIndex = 77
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
        Me.txtToRadio.Size = New System.Drawing.Size(273, 19)
        Me.txtToRadio.TabIndex = 75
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
        Me.lblFromRadio.Size = New System.Drawing.Size(57, 12)
        Me.lblFromRadio.TabIndex = 78
        Me.lblFromRadio.Text = "From Radio:"
        Me.lblFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblToRadio.TabIndex = 76
        Me.lblToRadio.Text = "To Radio:"
        Me.lblToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSBI
        '
        Me.frmSBI.BackColor = System.Drawing.SystemColors.Control
        Me.frmSBI.Controls.Add(Me.cmdSBIExecute)
        Me.frmSBI.Controls.Add(Me.optSBIWrite)
        Me.frmSBI.Controls.Add(Me.optSBIRead)
        Me.frmSBI.Controls.Add(Me.txtSBIData)
        Me.frmSBI.Controls.Add(Me.txtSBIMask)
        Me.frmSBI.Controls.Add(Me.txtSBIRegister)
        Me.frmSBI.Controls.Add(Me.comboSBIDevice)
        Me.frmSBI.Controls.Add(Me.lblSBIData)
        Me.frmSBI.Controls.Add(Me.lblSBIMask)
        Me.frmSBI.Controls.Add(Me.lblSBIRegister)
        Me.frmSBI.Controls.Add(Me.lblSBIDevice)
        Me.frmSBI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSBI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSBI.Location = New System.Drawing.Point(248, 176)
        Me.frmSBI.Name = "frmSBI"
        Me.frmSBI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSBI.Size = New System.Drawing.Size(201, 121)
        Me.frmSBI.TabIndex = 57
        Me.frmSBI.TabStop = False
        Me.frmSBI.Text = "SBI Control"
        '
        'cmdSBIExecute
        '
        Me.cmdSBIExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSBIExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSBIExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSBIExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSBIExecute.Location = New System.Drawing.Point(136, 88)
        Me.cmdSBIExecute.Name = "cmdSBIExecute"
        Me.cmdSBIExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSBIExecute.Size = New System.Drawing.Size(57, 19)
        Me.cmdSBIExecute.TabIndex = 68
        Me.cmdSBIExecute.Text = "Execute"
        Me.cmdSBIExecute.UseVisualStyleBackColor = False
        '
        'optSBIWrite
        '
        Me.optSBIWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optSBIWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSBIWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSBIWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSBIWrite.Location = New System.Drawing.Point(144, 64)
        Me.optSBIWrite.Name = "optSBIWrite"
        Me.optSBIWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSBIWrite.Size = New System.Drawing.Size(49, 17)
        Me.optSBIWrite.TabIndex = 67
        Me.optSBIWrite.TabStop = True
        Me.optSBIWrite.Text = "Write"
        Me.optSBIWrite.UseVisualStyleBackColor = False
        '
        'optSBIRead
        '
        Me.optSBIRead.BackColor = System.Drawing.SystemColors.Control
        Me.optSBIRead.Checked = True
        Me.optSBIRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSBIRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSBIRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSBIRead.Location = New System.Drawing.Point(144, 48)
        Me.optSBIRead.Name = "optSBIRead"
        Me.optSBIRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSBIRead.Size = New System.Drawing.Size(54, 17)
        Me.optSBIRead.TabIndex = 66
        Me.optSBIRead.TabStop = True
        Me.optSBIRead.Text = "Read"
        Me.optSBIRead.UseVisualStyleBackColor = False
        '
        'txtSBIData
        '
        Me.txtSBIData.AcceptsReturn = True
        Me.txtSBIData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBIData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBIData.Enabled = False
        Me.txtSBIData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBIData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBIData.Location = New System.Drawing.Point(88, 88)
        Me.txtSBIData.MaxLength = 4
        Me.txtSBIData.Name = "txtSBIData"
        Me.txtSBIData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBIData.Size = New System.Drawing.Size(41, 19)
        Me.txtSBIData.TabIndex = 64
        Me.txtSBIData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSBIMask
        '
        Me.txtSBIMask.AcceptsReturn = True
        Me.txtSBIMask.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBIMask.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBIMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBIMask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBIMask.Location = New System.Drawing.Point(88, 64)
        Me.txtSBIMask.MaxLength = 2
        Me.txtSBIMask.Name = "txtSBIMask"
        Me.txtSBIMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBIMask.Size = New System.Drawing.Size(41, 19)
        Me.txtSBIMask.TabIndex = 62
        Me.txtSBIMask.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSBIRegister
        '
        Me.txtSBIRegister.AcceptsReturn = True
        Me.txtSBIRegister.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBIRegister.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBIRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBIRegister.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBIRegister.Location = New System.Drawing.Point(88, 40)
        Me.txtSBIRegister.MaxLength = 2
        Me.txtSBIRegister.Name = "txtSBIRegister"
        Me.txtSBIRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBIRegister.Size = New System.Drawing.Size(41, 19)
        Me.txtSBIRegister.TabIndex = 60
        Me.txtSBIRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboSBIDevice
        '
        Me.comboSBIDevice.BackColor = System.Drawing.SystemColors.Window
        Me.comboSBIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboSBIDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSBIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSBIDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboSBIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "33 - PM1000", "16 - RFT", "2A - IFT", "1F - IFR"})
        Me.comboSBIDevice.Location = New System.Drawing.Point(64, 16)
        Me.comboSBIDevice.Name = "comboSBIDevice"
        Me.comboSBIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboSBIDevice.Size = New System.Drawing.Size(113, 21)
        Me.comboSBIDevice.TabIndex = 58
        '
        'lblSBIData
        '
        Me.lblSBIData.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBIData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBIData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBIData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBIData.Location = New System.Drawing.Point(24, 88)
        Me.lblSBIData.Name = "lblSBIData"
        Me.lblSBIData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBIData.Size = New System.Drawing.Size(57, 17)
        Me.lblSBIData.TabIndex = 65
        Me.lblSBIData.Text = "Data (Hex):"
        Me.lblSBIData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSBIMask
        '
        Me.lblSBIMask.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBIMask.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBIMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBIMask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBIMask.Location = New System.Drawing.Point(24, 64)
        Me.lblSBIMask.Name = "lblSBIMask"
        Me.lblSBIMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBIMask.Size = New System.Drawing.Size(57, 17)
        Me.lblSBIMask.TabIndex = 63
        Me.lblSBIMask.Text = "Mask (Hex):"
        Me.lblSBIMask.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSBIRegister
        '
        Me.lblSBIRegister.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBIRegister.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBIRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBIRegister.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBIRegister.Location = New System.Drawing.Point(8, 40)
        Me.lblSBIRegister.Name = "lblSBIRegister"
        Me.lblSBIRegister.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBIRegister.Size = New System.Drawing.Size(73, 17)
        Me.lblSBIRegister.TabIndex = 61
        Me.lblSBIRegister.Text = "Register (Hex):"
        Me.lblSBIRegister.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSBIDevice
        '
        Me.lblSBIDevice.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBIDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBIDevice.Location = New System.Drawing.Point(16, 16)
        Me.lblSBIDevice.Name = "lblSBIDevice"
        Me.lblSBIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBIDevice.Size = New System.Drawing.Size(41, 17)
        Me.lblSBIDevice.TabIndex = 59
        Me.lblSBIDevice.Text = "Device:"
        Me.lblSBIDevice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAutocycle
        '
        Me.frmAutocycle.BackColor = System.Drawing.SystemColors.Control
        Me.frmAutocycle.Controls.Add(Me.cmdAutocycle)
        Me.frmAutocycle.Controls.Add(Me.lblAutocycle)
        Me.frmAutocycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAutocycle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAutocycle.Location = New System.Drawing.Point(224, 112)
        Me.frmAutocycle.Name = "frmAutocycle"
        Me.frmAutocycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAutocycle.Size = New System.Drawing.Size(169, 61)
        Me.frmAutocycle.TabIndex = 48
        Me.frmAutocycle.TabStop = False
        Me.frmAutocycle.Text = "AutoCycle"
        '
        'cmdAutocycle
        '
        Me.cmdAutocycle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAutocycle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAutocycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutocycle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAutocycle.Location = New System.Drawing.Point(8, 16)
        Me.cmdAutocycle.Name = "cmdAutocycle"
        Me.cmdAutocycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAutocycle.Size = New System.Drawing.Size(65, 19)
        Me.cmdAutocycle.TabIndex = 49
        Me.cmdAutocycle.Text = "AutoCycle"
        Me.cmdAutocycle.UseVisualStyleBackColor = False
        '
        'lblAutocycle
        '
        Me.lblAutocycle.BackColor = System.Drawing.SystemColors.Control
        Me.lblAutocycle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAutocycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutocycle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAutocycle.Location = New System.Drawing.Point(80, 10)
        Me.lblAutocycle.Name = "lblAutocycle"
        Me.lblAutocycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAutocycle.Size = New System.Drawing.Size(81, 44)
        Me.lblAutocycle.TabIndex = 69
        Me.lblAutocycle.Text = "V120X Only.  All others use P2K Autocycle"
        '
        'frmPeek
        '
        Me.frmPeek.BackColor = System.Drawing.SystemColors.Control
        Me.frmPeek.Controls.Add(Me.cmdPoke)
        Me.frmPeek.Controls.Add(Me.cmdPeek)
        Me.frmPeek.Controls.Add(Me.txtPeekData)
        Me.frmPeek.Controls.Add(Me.txtPeekLen)
        Me.frmPeek.Controls.Add(Me.txtPeekAddress)
        Me.frmPeek.Controls.Add(Me.lblPeekData)
        Me.frmPeek.Controls.Add(Me.lblPeekLen)
        Me.frmPeek.Controls.Add(Me.lblPeekAddress)
        Me.frmPeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPeek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPeek.Location = New System.Drawing.Point(8, 176)
        Me.frmPeek.Name = "frmPeek"
        Me.frmPeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPeek.Size = New System.Drawing.Size(233, 89)
        Me.frmPeek.TabIndex = 34
        Me.frmPeek.TabStop = False
        Me.frmPeek.Text = "Peek/Poke"
        '
        'cmdPoke
        '
        Me.cmdPoke.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPoke.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPoke.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPoke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPoke.Location = New System.Drawing.Point(160, 34)
        Me.cmdPoke.Name = "cmdPoke"
        Me.cmdPoke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPoke.Size = New System.Drawing.Size(41, 19)
        Me.cmdPoke.TabIndex = 43
        Me.cmdPoke.Text = "Poke"
        Me.cmdPoke.UseVisualStyleBackColor = False
        '
        'cmdPeek
        '
        Me.cmdPeek.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPeek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPeek.Location = New System.Drawing.Point(160, 16)
        Me.cmdPeek.Name = "cmdPeek"
        Me.cmdPeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPeek.Size = New System.Drawing.Size(41, 19)
        Me.cmdPeek.TabIndex = 42
        Me.cmdPeek.Text = "Peek"
        Me.cmdPeek.UseVisualStyleBackColor = False
        '
        'txtPeekData
        '
        Me.txtPeekData.AcceptsReturn = True
        Me.txtPeekData.BackColor = System.Drawing.SystemColors.Window
        Me.txtPeekData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPeekData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeekData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPeekData.Location = New System.Drawing.Point(48, 64)
        Me.txtPeekData.MaxLength = 0
        Me.txtPeekData.Name = "txtPeekData"
        Me.txtPeekData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPeekData.Size = New System.Drawing.Size(177, 19)
        Me.txtPeekData.TabIndex = 40
        '
        'txtPeekLen
        '
        Me.txtPeekLen.AcceptsReturn = True
        Me.txtPeekLen.BackColor = System.Drawing.SystemColors.Window
        Me.txtPeekLen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPeekLen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeekLen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPeekLen.Location = New System.Drawing.Point(48, 40)
        Me.txtPeekLen.MaxLength = 0
        Me.txtPeekLen.Name = "txtPeekLen"
        Me.txtPeekLen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPeekLen.Size = New System.Drawing.Size(25, 19)
        Me.txtPeekLen.TabIndex = 37
        Me.txtPeekLen.Text = "1"
        Me.txtPeekLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPeekAddress
        '
        Me.txtPeekAddress.AcceptsReturn = True
        Me.txtPeekAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtPeekAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPeekAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeekAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPeekAddress.Location = New System.Drawing.Point(88, 16)
        Me.txtPeekAddress.MaxLength = 0
        Me.txtPeekAddress.Name = "txtPeekAddress"
        Me.txtPeekAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPeekAddress.Size = New System.Drawing.Size(65, 19)
        Me.txtPeekAddress.TabIndex = 35
        '
        'lblPeekData
        '
        Me.lblPeekData.BackColor = System.Drawing.SystemColors.Control
        Me.lblPeekData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeekData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeekData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeekData.Location = New System.Drawing.Point(5, 67)
        Me.lblPeekData.Name = "lblPeekData"
        Me.lblPeekData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeekData.Size = New System.Drawing.Size(42, 17)
        Me.lblPeekData.TabIndex = 41
        Me.lblPeekData.Text = "Data:"
        Me.lblPeekData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPeekLen
        '
        Me.lblPeekLen.BackColor = System.Drawing.SystemColors.Control
        Me.lblPeekLen.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeekLen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeekLen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeekLen.Location = New System.Drawing.Point(5, 43)
        Me.lblPeekLen.Name = "lblPeekLen"
        Me.lblPeekLen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeekLen.Size = New System.Drawing.Size(42, 17)
        Me.lblPeekLen.TabIndex = 38
        Me.lblPeekLen.Text = "Length:"
        Me.lblPeekLen.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPeekAddress
        '
        Me.lblPeekAddress.BackColor = System.Drawing.SystemColors.Control
        Me.lblPeekAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeekAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeekAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeekAddress.Location = New System.Drawing.Point(5, 19)
        Me.lblPeekAddress.Name = "lblPeekAddress"
        Me.lblPeekAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeekAddress.Size = New System.Drawing.Size(80, 17)
        Me.lblPeekAddress.TabIndex = 36
        Me.lblPeekAddress.Text = "Address (Hex):"
        Me.lblPeekAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetDTMF
        '
        Me.frmSetDTMF.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetDTMF.Controls.Add(Me.comboSetDTMF)
        Me.frmSetDTMF.Controls.Add(Me.cmdSetDTMF)
        Me.frmSetDTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetDTMF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetDTMF.Location = New System.Drawing.Point(112, 112)
        Me.frmSetDTMF.Name = "frmSetDTMF"
        Me.frmSetDTMF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetDTMF.Size = New System.Drawing.Size(105, 61)
        Me.frmSetDTMF.TabIndex = 31
        Me.frmSetDTMF.TabStop = False
        Me.frmSetDTMF.Text = "SetDTMF"
        '
        'comboSetDTMF
        '
        Me.comboSetDTMF.BackColor = System.Drawing.SystemColors.Window
        Me.comboSetDTMF.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboSetDTMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSetDTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSetDTMF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboSetDTMF.Items.AddRange(New Object() {"23 - KEY_POUND", "2A - KEY_STAR", "30 - KEY_0", "31 - KEY_1", "32 - KEY_2", "33 - KEY_3", "34 - KEY_4", "35 - KEY_5", "36 - KEY_6", "37 - KEY_7", "38 - KEY_8", "39 - KEY_9"})
        Me.comboSetDTMF.Location = New System.Drawing.Point(8, 16)
        Me.comboSetDTMF.Name = "comboSetDTMF"
        Me.comboSetDTMF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboSetDTMF.Size = New System.Drawing.Size(89, 21)
        Me.comboSetDTMF.TabIndex = 33
        '
        'cmdSetDTMF
        '
        Me.cmdSetDTMF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDTMF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDTMF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDTMF.Location = New System.Drawing.Point(8, 38)
        Me.cmdSetDTMF.Name = "cmdSetDTMF"
        Me.cmdSetDTMF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDTMF.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetDTMF.TabIndex = 32
        Me.cmdSetDTMF.Text = "Set"
        Me.cmdSetDTMF.UseVisualStyleBackColor = False
        '
        'frmGPIOTristate
        '
        Me.frmGPIOTristate.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPIOTristate.Controls.Add(Me.cmdSetGPIOLowTristate)
        Me.frmGPIOTristate.Controls.Add(Me.comboGPIOTristate)
        Me.frmGPIOTristate.Controls.Add(Me.cmdSetGPIOHighTristate)
        Me.frmGPIOTristate.Controls.Add(Me.lblSetGPIOTristate)
        Me.frmGPIOTristate.Controls.Add(Me.Label1)
        Me.frmGPIOTristate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPIOTristate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPIOTristate.Location = New System.Drawing.Point(336, 8)
        Me.frmGPIOTristate.Name = "frmGPIOTristate"
        Me.frmGPIOTristate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPIOTristate.Size = New System.Drawing.Size(113, 97)
        Me.frmGPIOTristate.TabIndex = 25
        Me.frmGPIOTristate.TabStop = False
        Me.frmGPIOTristate.Text = "GPIOTristate"
        '
        'cmdSetGPIOLowTristate
        '
        Me.cmdSetGPIOLowTristate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetGPIOLowTristate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetGPIOLowTristate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGPIOLowTristate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetGPIOLowTristate.Location = New System.Drawing.Point(32, 73)
        Me.cmdSetGPIOLowTristate.Name = "cmdSetGPIOLowTristate"
        Me.cmdSetGPIOLowTristate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetGPIOLowTristate.Size = New System.Drawing.Size(41, 19)
        Me.cmdSetGPIOLowTristate.TabIndex = 26
        Me.cmdSetGPIOLowTristate.Text = "Low"
        Me.cmdSetGPIOLowTristate.UseVisualStyleBackColor = False
        '
        'comboGPIOTristate
        '
        Me.comboGPIOTristate.BackColor = System.Drawing.SystemColors.Window
        Me.comboGPIOTristate.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGPIOTristate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGPIOTristate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGPIOTristate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGPIOTristate.Items.AddRange(New Object() {"00 - GPIO 0", "01 - GPIO 1", "02 - GPIO 2", "03 - GPIO 3", "04 - GPIO 4", "05 - GPIO 5", "06 - GPIO 6", "07 - GPIO 7", "08 - GPIO 8", "09 - GPIO 9", "0A - GPIO 10", "0B - GPIO 11", "0C - GPIO 12", "0D - GPIO 13", "0E - GPIO 14", "0F - GPIO 15", "10 - GPIO 16", "11 - GPIO 17", "12 - GPIO 18", "13 - GPIO 19", "14 - GPIO 20", "15 - GPIO 21", "16 - GPIO 22", "17 - GPIO 23", "18 - GPIO 24", "19 - GPIO 25", "1A - GPIO 26", "1B - GPIO 27", "1C - GPIO 28", "1D - GPIO 29", "1E - GPIO 30", "1F - GPIO 31", "20 - GPIO 32", "21 - GPIO 33", "22 - GPIO 34", "23 - GPIO 35", "24 - GPIO 36", "25 - GPIO 37", "26 - GPIO 38", "27 - GPIO 39", "28 - GPIO 40", "29 - GPIO 41", "2A - GPIO 42", "2B - GPIO 43", "2C - GPIO 44", "2D - GPIO 45", "2E - GPIO 46", "2F - GPIO 47"})
        Me.comboGPIOTristate.Location = New System.Drawing.Point(8, 16)
        Me.comboGPIOTristate.Name = "comboGPIOTristate"
        Me.comboGPIOTristate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGPIOTristate.Size = New System.Drawing.Size(97, 21)
        Me.comboGPIOTristate.TabIndex = 28
        '
        'cmdSetGPIOHighTristate
        '
        Me.cmdSetGPIOHighTristate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetGPIOHighTristate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetGPIOHighTristate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGPIOHighTristate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetGPIOHighTristate.Location = New System.Drawing.Point(32, 55)
        Me.cmdSetGPIOHighTristate.Name = "cmdSetGPIOHighTristate"
        Me.cmdSetGPIOHighTristate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetGPIOHighTristate.Size = New System.Drawing.Size(41, 19)
        Me.cmdSetGPIOHighTristate.TabIndex = 27
        Me.cmdSetGPIOHighTristate.Text = "High"
        Me.cmdSetGPIOHighTristate.UseVisualStyleBackColor = False
        '
        'lblSetGPIOTristate
        '
        Me.lblSetGPIOTristate.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetGPIOTristate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetGPIOTristate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetGPIOTristate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetGPIOTristate.Location = New System.Drawing.Point(24, 40)
        Me.lblSetGPIOTristate.Name = "lblSetGPIOTristate"
        Me.lblSetGPIOTristate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetGPIOTristate.Size = New System.Drawing.Size(48, 17)
        Me.lblSetGPIOTristate.TabIndex = 30
        Me.lblSetGPIOTristate.Text = "SetGPIO"
        Me.lblSetGPIOTristate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(64, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmNVWrite
        '
        Me.frmNVWrite.BackColor = System.Drawing.SystemColors.Control
        Me.frmNVWrite.Controls.Add(Me.cmdWriteNVData)
        Me.frmNVWrite.Controls.Add(Me.txtNVData)
        Me.frmNVWrite.Controls.Add(Me.cmdReadNVData)
        Me.frmNVWrite.Controls.Add(Me.chkNVWriteRamOrNV)
        Me.frmNVWrite.Controls.Add(Me.chkNVWriteRestart)
        Me.frmNVWrite.Controls.Add(Me.comboNVAccess)
        Me.frmNVWrite.Controls.Add(Me.lblNVWriteoptions)
        Me.frmNVWrite.Controls.Add(Me.Line3)
        Me.frmNVWrite.Controls.Add(Me.lblnvwrite2)
        Me.frmNVWrite.Controls.Add(Me.lblNVData)
        Me.frmNVWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNVWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmNVWrite.Location = New System.Drawing.Point(464, 144)
        Me.frmNVWrite.Name = "frmNVWrite"
        Me.frmNVWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmNVWrite.Size = New System.Drawing.Size(274, 265)
        Me.frmNVWrite.TabIndex = 21
        Me.frmNVWrite.TabStop = False
        Me.frmNVWrite.Text = "NVAccess"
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
        Me.cmdWriteNVData.TabIndex = 24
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
        Me.txtNVData.Size = New System.Drawing.Size(177, 35)
        Me.txtNVData.TabIndex = 82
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
        Me.cmdReadNVData.TabIndex = 81
        Me.cmdReadNVData.Text = "Read"
        Me.cmdReadNVData.UseVisualStyleBackColor = False
        '
        'chkNVWriteRamOrNV
        '
        Me.chkNVWriteRamOrNV.BackColor = System.Drawing.SystemColors.Control
        Me.chkNVWriteRamOrNV.Checked = True
        Me.chkNVWriteRamOrNV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNVWriteRamOrNV.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNVWriteRamOrNV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNVWriteRamOrNV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNVWriteRamOrNV.Location = New System.Drawing.Point(8, 168)
        Me.chkNVWriteRamOrNV.Name = "chkNVWriteRamOrNV"
        Me.chkNVWriteRamOrNV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNVWriteRamOrNV.Size = New System.Drawing.Size(241, 33)
        Me.chkNVWriteRamOrNV.TabIndex = 80
        Me.chkNVWriteRamOrNV.Text = "Check if Writing to NV (if not checked, will write to RAM, ex: FREQ_SENSE_GAIN)"
        Me.chkNVWriteRamOrNV.UseVisualStyleBackColor = False
        '
        'chkNVWriteRestart
        '
        Me.chkNVWriteRestart.BackColor = System.Drawing.SystemColors.Control
        Me.chkNVWriteRestart.Checked = True
        Me.chkNVWriteRestart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNVWriteRestart.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNVWriteRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNVWriteRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNVWriteRestart.Location = New System.Drawing.Point(8, 200)
        Me.chkNVWriteRestart.Name = "chkNVWriteRestart"
        Me.chkNVWriteRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNVWriteRestart.Size = New System.Drawing.Size(243, 57)
        Me.chkNVWriteRestart.TabIndex = 45
        Me.chkNVWriteRestart.Text = "Restart Radio at end (If you are writing to more than one NV only reset radio aft" & _
            "er the LAST NVWrite!"
        Me.chkNVWriteRestart.UseVisualStyleBackColor = False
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
        Me.comboNVAccess.Size = New System.Drawing.Size(241, 21)
        Me.comboNVAccess.TabIndex = 22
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
        Me.lblNVWriteoptions.Size = New System.Drawing.Size(217, 17)
        Me.lblNVWriteoptions.TabIndex = 83
        Me.lblNVWriteoptions.Text = "Options below apply to a WRITE only!"
        Me.lblNVWriteoptions.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(8, 144)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(232, 1)
        Me.Line3.TabIndex = 84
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
        Me.lblnvwrite2.Size = New System.Drawing.Size(243, 33)
        Me.lblnvwrite2.TabIndex = 73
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
        Me.lblNVData.TabIndex = 23
        Me.lblNVData.Text = "Data: (Hex)"
        Me.lblNVData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetDVTOption
        '
        Me.frmSetDVTOption.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionGPSAntRad)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionGPSAntCond)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionDispBLOff)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionDispBLOn)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionChargOff)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionChargOn)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionBLOff)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionBLOn)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionVibOff)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOptionVibOn)
        Me.frmSetDVTOption.Controls.Add(Me.comboDVTOption)
        Me.frmSetDVTOption.Controls.Add(Me.cmdSetDVTOption)
        Me.frmSetDVTOption.Controls.Add(Me.txtDVTData)
        Me.frmSetDVTOption.Controls.Add(Me.txtDVTOption)
        Me.frmSetDVTOption.Controls.Add(Me.lblSetDVTPreset)
        Me.frmSetDVTOption.Controls.Add(Me.Line2)
        Me.frmSetDVTOption.Controls.Add(Me.lblDVTData)
        Me.frmSetDVTOption.Controls.Add(Me.lblDVTOption)
        Me.frmSetDVTOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetDVTOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetDVTOption.Location = New System.Drawing.Point(456, 8)
        Me.frmSetDVTOption.Name = "frmSetDVTOption"
        Me.frmSetDVTOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetDVTOption.Size = New System.Drawing.Size(329, 130)
        Me.frmSetDVTOption.TabIndex = 15
        Me.frmSetDVTOption.TabStop = False
        Me.frmSetDVTOption.Text = "SetDVTOption"
        '
        'cmdSetDVTOptionGPSAntRad
        '
        Me.cmdSetDVTOptionGPSAntRad.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionGPSAntRad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionGPSAntRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionGPSAntRad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionGPSAntRad.Location = New System.Drawing.Point(240, 104)
        Me.cmdSetDVTOptionGPSAntRad.Name = "cmdSetDVTOptionGPSAntRad"
        Me.cmdSetDVTOptionGPSAntRad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionGPSAntRad.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionGPSAntRad.TabIndex = 72
        Me.cmdSetDVTOptionGPSAntRad.Text = "GPS Ant Rad"
        Me.cmdSetDVTOptionGPSAntRad.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionGPSAntCond
        '
        Me.cmdSetDVTOptionGPSAntCond.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionGPSAntCond.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionGPSAntCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionGPSAntCond.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionGPSAntCond.Location = New System.Drawing.Point(160, 104)
        Me.cmdSetDVTOptionGPSAntCond.Name = "cmdSetDVTOptionGPSAntCond"
        Me.cmdSetDVTOptionGPSAntCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionGPSAntCond.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionGPSAntCond.TabIndex = 84
        Me.cmdSetDVTOptionGPSAntCond.Text = "GPS Ant Con"
        Me.cmdSetDVTOptionGPSAntCond.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionDispBLOff
        '
        Me.cmdSetDVTOptionDispBLOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionDispBLOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionDispBLOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionDispBLOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionDispBLOff.Location = New System.Drawing.Point(240, 86)
        Me.cmdSetDVTOptionDispBLOff.Name = "cmdSetDVTOptionDispBLOff"
        Me.cmdSetDVTOptionDispBLOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionDispBLOff.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionDispBLOff.TabIndex = 71
        Me.cmdSetDVTOptionDispBLOff.Text = "Disp BL Off"
        Me.cmdSetDVTOptionDispBLOff.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionDispBLOn
        '
        Me.cmdSetDVTOptionDispBLOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionDispBLOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionDispBLOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionDispBLOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionDispBLOn.Location = New System.Drawing.Point(160, 86)
        Me.cmdSetDVTOptionDispBLOn.Name = "cmdSetDVTOptionDispBLOn"
        Me.cmdSetDVTOptionDispBLOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionDispBLOn.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionDispBLOn.TabIndex = 70
        Me.cmdSetDVTOptionDispBLOn.Text = "Disp BL On"
        Me.cmdSetDVTOptionDispBLOn.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionChargOff
        '
        Me.cmdSetDVTOptionChargOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionChargOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionChargOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionChargOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionChargOff.Location = New System.Drawing.Point(240, 68)
        Me.cmdSetDVTOptionChargOff.Name = "cmdSetDVTOptionChargOff"
        Me.cmdSetDVTOptionChargOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionChargOff.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionChargOff.TabIndex = 56
        Me.cmdSetDVTOptionChargOff.Text = "Chrg Off"
        Me.cmdSetDVTOptionChargOff.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionChargOn
        '
        Me.cmdSetDVTOptionChargOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionChargOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionChargOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionChargOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionChargOn.Location = New System.Drawing.Point(160, 68)
        Me.cmdSetDVTOptionChargOn.Name = "cmdSetDVTOptionChargOn"
        Me.cmdSetDVTOptionChargOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionChargOn.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionChargOn.TabIndex = 55
        Me.cmdSetDVTOptionChargOn.Text = "Chrg On"
        Me.cmdSetDVTOptionChargOn.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionBLOff
        '
        Me.cmdSetDVTOptionBLOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionBLOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionBLOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionBLOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionBLOff.Location = New System.Drawing.Point(240, 50)
        Me.cmdSetDVTOptionBLOff.Name = "cmdSetDVTOptionBLOff"
        Me.cmdSetDVTOptionBLOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionBLOff.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionBLOff.TabIndex = 54
        Me.cmdSetDVTOptionBLOff.Text = "Key BL Off"
        Me.cmdSetDVTOptionBLOff.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionBLOn
        '
        Me.cmdSetDVTOptionBLOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionBLOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionBLOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionBLOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionBLOn.Location = New System.Drawing.Point(160, 50)
        Me.cmdSetDVTOptionBLOn.Name = "cmdSetDVTOptionBLOn"
        Me.cmdSetDVTOptionBLOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionBLOn.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionBLOn.TabIndex = 53
        Me.cmdSetDVTOptionBLOn.Text = "Key BL On"
        Me.cmdSetDVTOptionBLOn.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionVibOff
        '
        Me.cmdSetDVTOptionVibOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionVibOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionVibOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionVibOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionVibOff.Location = New System.Drawing.Point(240, 32)
        Me.cmdSetDVTOptionVibOff.Name = "cmdSetDVTOptionVibOff"
        Me.cmdSetDVTOptionVibOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionVibOff.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionVibOff.TabIndex = 52
        Me.cmdSetDVTOptionVibOff.Text = "Vib Off"
        Me.cmdSetDVTOptionVibOff.UseVisualStyleBackColor = False
        '
        'cmdSetDVTOptionVibOn
        '
        Me.cmdSetDVTOptionVibOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOptionVibOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOptionVibOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOptionVibOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOptionVibOn.Location = New System.Drawing.Point(160, 32)
        Me.cmdSetDVTOptionVibOn.Name = "cmdSetDVTOptionVibOn"
        Me.cmdSetDVTOptionVibOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOptionVibOn.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDVTOptionVibOn.TabIndex = 51
        Me.cmdSetDVTOptionVibOn.Text = "Vib On"
        Me.cmdSetDVTOptionVibOn.UseVisualStyleBackColor = False
        '
        'comboDVTOption
        '
        Me.comboDVTOption.BackColor = System.Drawing.SystemColors.Window
        Me.comboDVTOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboDVTOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboDVTOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboDVTOption.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboDVTOption.Items.AddRange(New Object() {"User Defined", "Local DTMF Level", "DTMF Tone Duration", "RX Audio Level", "TX Audio Level", "TX DTMF Level", "SAT Level", "FM Dev Limiter Level", "GPS Ant Switch"})
        Me.comboDVTOption.Location = New System.Drawing.Point(24, 16)
        Me.comboDVTOption.Name = "comboDVTOption"
        Me.comboDVTOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboDVTOption.Size = New System.Drawing.Size(113, 21)
        Me.comboDVTOption.TabIndex = 44
        '
        'cmdSetDVTOption
        '
        Me.cmdSetDVTOption.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDVTOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDVTOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDVTOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDVTOption.Location = New System.Drawing.Point(24, 96)
        Me.cmdSetDVTOption.Name = "cmdSetDVTOption"
        Me.cmdSetDVTOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDVTOption.Size = New System.Drawing.Size(65, 19)
        Me.cmdSetDVTOption.TabIndex = 18
        Me.cmdSetDVTOption.Text = "Write"
        Me.cmdSetDVTOption.UseVisualStyleBackColor = False
        '
        'txtDVTData
        '
        Me.txtDVTData.AcceptsReturn = True
        Me.txtDVTData.BackColor = System.Drawing.SystemColors.Window
        Me.txtDVTData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDVTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDVTData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDVTData.Location = New System.Drawing.Point(48, 72)
        Me.txtDVTData.MaxLength = 0
        Me.txtDVTData.Name = "txtDVTData"
        Me.txtDVTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDVTData.Size = New System.Drawing.Size(65, 19)
        Me.txtDVTData.TabIndex = 17
        '
        'txtDVTOption
        '
        Me.txtDVTOption.AcceptsReturn = True
        Me.txtDVTOption.BackColor = System.Drawing.SystemColors.Window
        Me.txtDVTOption.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDVTOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDVTOption.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDVTOption.Location = New System.Drawing.Point(48, 48)
        Me.txtDVTOption.MaxLength = 0
        Me.txtDVTOption.Name = "txtDVTOption"
        Me.txtDVTOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDVTOption.Size = New System.Drawing.Size(65, 19)
        Me.txtDVTOption.TabIndex = 16
        '
        'lblSetDVTPreset
        '
        Me.lblSetDVTPreset.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetDVTPreset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetDVTPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetDVTPreset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetDVTPreset.Location = New System.Drawing.Point(168, 16)
        Me.lblSetDVTPreset.Name = "lblSetDVTPreset"
        Me.lblSetDVTPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetDVTPreset.Size = New System.Drawing.Size(89, 17)
        Me.lblSetDVTPreset.TabIndex = 50
        Me.lblSetDVTPreset.Text = "Preset Commands"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(144, 16)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 96)
        Me.Line2.TabIndex = 85
        '
        'lblDVTData
        '
        Me.lblDVTData.BackColor = System.Drawing.SystemColors.Control
        Me.lblDVTData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDVTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDVTData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDVTData.Location = New System.Drawing.Point(5, 72)
        Me.lblDVTData.Name = "lblDVTData"
        Me.lblDVTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDVTData.Size = New System.Drawing.Size(33, 17)
        Me.lblDVTData.TabIndex = 20
        Me.lblDVTData.Text = "Data:"
        Me.lblDVTData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDVTOption
        '
        Me.lblDVTOption.BackColor = System.Drawing.SystemColors.Control
        Me.lblDVTOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDVTOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDVTOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDVTOption.Location = New System.Drawing.Point(5, 48)
        Me.lblDVTOption.Name = "lblDVTOption"
        Me.lblDVTOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDVTOption.Size = New System.Drawing.Size(33, 17)
        Me.lblDVTOption.TabIndex = 19
        Me.lblDVTOption.Text = "Option:"
        Me.lblDVTOption.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGPIO
        '
        Me.frmGPIO.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPIO.Controls.Add(Me.cmdGetGPIO)
        Me.frmGPIO.Controls.Add(Me.cmdSetGPIOLow)
        Me.frmGPIO.Controls.Add(Me.cmdSetGPIOHigh)
        Me.frmGPIO.Controls.Add(Me.comboGPIO)
        Me.frmGPIO.Controls.Add(Me.lblGPIOState)
        Me.frmGPIO.Controls.Add(Me.lblGetGPIO)
        Me.frmGPIO.Controls.Add(Me.Line1)
        Me.frmGPIO.Controls.Add(Me.lblSetGPIO)
        Me.frmGPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPIO.Location = New System.Drawing.Point(216, 8)
        Me.frmGPIO.Name = "frmGPIO"
        Me.frmGPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPIO.Size = New System.Drawing.Size(113, 97)
        Me.frmGPIO.TabIndex = 7
        Me.frmGPIO.TabStop = False
        Me.frmGPIO.Text = "GPIO"
        '
        'cmdGetGPIO
        '
        Me.cmdGetGPIO.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetGPIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetGPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetGPIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetGPIO.Location = New System.Drawing.Point(64, 56)
        Me.cmdGetGPIO.Name = "cmdGetGPIO"
        Me.cmdGetGPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetGPIO.Size = New System.Drawing.Size(41, 19)
        Me.cmdGetGPIO.TabIndex = 12
        Me.cmdGetGPIO.Text = "Get"
        Me.cmdGetGPIO.UseVisualStyleBackColor = False
        '
        'cmdSetGPIOLow
        '
        Me.cmdSetGPIOLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetGPIOLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetGPIOLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGPIOLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetGPIOLow.Location = New System.Drawing.Point(8, 73)
        Me.cmdSetGPIOLow.Name = "cmdSetGPIOLow"
        Me.cmdSetGPIOLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetGPIOLow.Size = New System.Drawing.Size(41, 19)
        Me.cmdSetGPIOLow.TabIndex = 10
        Me.cmdSetGPIOLow.Text = "Low"
        Me.cmdSetGPIOLow.UseVisualStyleBackColor = False
        '
        'cmdSetGPIOHigh
        '
        Me.cmdSetGPIOHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetGPIOHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetGPIOHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGPIOHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetGPIOHigh.Location = New System.Drawing.Point(8, 55)
        Me.cmdSetGPIOHigh.Name = "cmdSetGPIOHigh"
        Me.cmdSetGPIOHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetGPIOHigh.Size = New System.Drawing.Size(41, 19)
        Me.cmdSetGPIOHigh.TabIndex = 9
        Me.cmdSetGPIOHigh.Text = "High"
        Me.cmdSetGPIOHigh.UseVisualStyleBackColor = False
        '
        'comboGPIO
        '
        Me.comboGPIO.BackColor = System.Drawing.SystemColors.Window
        Me.comboGPIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGPIO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGPIO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGPIO.Items.AddRange(New Object() {"00 - GPIO 0", "01 - GPIO 1", "02 - GPIO 2", "03 - GPIO 3", "04 - GPIO 4", "05 - GPIO 5", "06 - GPIO 6", "07 - GPIO 7", "08 - GPIO 8", "09 - GPIO 9", "0A - GPIO 10", "0B - GPIO 11", "0C - GPIO 12", "0D - GPIO 13", "0E - GPIO 14", "0F - GPIO 15", "10 - GPIO 16", "11 - GPIO 17", "12 - GPIO 18", "13 - GPIO 19", "14 - GPIO 20", "15 - GPIO 21", "16 - GPIO 22", "17 - GPIO 23", "18 - GPIO 24", "19 - GPIO 25", "1A - GPIO 26", "1B - GPIO 27", "1C - GPIO 28", "1D - GPIO 29", "1E - GPIO 30", "1F - GPIO 31", "20 - GPIO 32", "21 - GPIO 33", "22 - GPIO 34", "23 - GPIO 35", "24 - GPIO 36", "25 - GPIO 37", "26 - GPIO 38", "27 - GPIO 39", "28 - GPIO 40", "29 - GPIO 41", "2A - GPIO 42", "2B - GPIO 43", "2C - GPIO 44", "2D - GPIO 45", "2E - GPIO 46", "2F - GPIO 47"})
        Me.comboGPIO.Location = New System.Drawing.Point(8, 16)
        Me.comboGPIO.Name = "comboGPIO"
        Me.comboGPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGPIO.Size = New System.Drawing.Size(97, 21)
        Me.comboGPIO.TabIndex = 8
        '
        'lblGPIOState
        '
        Me.lblGPIOState.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPIOState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPIOState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPIOState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPIOState.Location = New System.Drawing.Point(64, 77)
        Me.lblGPIOState.Name = "lblGPIOState"
        Me.lblGPIOState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPIOState.Size = New System.Drawing.Size(41, 15)
        Me.lblGPIOState.TabIndex = 14
        Me.lblGPIOState.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGetGPIO
        '
        Me.lblGetGPIO.BackColor = System.Drawing.SystemColors.Control
        Me.lblGetGPIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGetGPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetGPIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGetGPIO.Location = New System.Drawing.Point(56, 40)
        Me.lblGetGPIO.Name = "lblGetGPIO"
        Me.lblGetGPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGetGPIO.Size = New System.Drawing.Size(48, 17)
        Me.lblGetGPIO.TabIndex = 13
        Me.lblGetGPIO.Text = "GetGPIO"
        Me.lblGetGPIO.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(56, 42)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 49)
        Me.Line1.TabIndex = 15
        '
        'lblSetGPIO
        '
        Me.lblSetGPIO.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetGPIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetGPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetGPIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetGPIO.Location = New System.Drawing.Point(2, 40)
        Me.lblSetGPIO.Name = "lblSetGPIO"
        Me.lblSetGPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetGPIO.Size = New System.Drawing.Size(48, 17)
        Me.lblSetGPIO.TabIndex = 11
        Me.lblSetGPIO.Text = "SetGPIO"
        Me.lblSetGPIO.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSetBaudRate
        '
        Me.frmSetBaudRate.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetBaudRate.Controls.Add(Me.cmdSetBaudRate)
        Me.frmSetBaudRate.Controls.Add(Me.comboSetBaudRate)
        Me.frmSetBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetBaudRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetBaudRate.Location = New System.Drawing.Point(8, 112)
        Me.frmSetBaudRate.Name = "frmSetBaudRate"
        Me.frmSetBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetBaudRate.Size = New System.Drawing.Size(97, 61)
        Me.frmSetBaudRate.TabIndex = 4
        Me.frmSetBaudRate.TabStop = False
        Me.frmSetBaudRate.Text = "SetBaudRate"
        '
        'cmdSetBaudRate
        '
        Me.cmdSetBaudRate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetBaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetBaudRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetBaudRate.Location = New System.Drawing.Point(8, 39)
        Me.cmdSetBaudRate.Name = "cmdSetBaudRate"
        Me.cmdSetBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetBaudRate.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetBaudRate.TabIndex = 6
        Me.cmdSetBaudRate.Text = "Set"
        Me.cmdSetBaudRate.UseVisualStyleBackColor = False
        '
        'comboSetBaudRate
        '
        Me.comboSetBaudRate.BackColor = System.Drawing.SystemColors.Window
        Me.comboSetBaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboSetBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSetBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSetBaudRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboSetBaudRate.Items.AddRange(New Object() {"00 - 2400 Baud", "01 - 9600 Baud", "02 - 19200 Baud", "03 - 38400 Baud", "04 - 57600 Baud", "05 - 115200 Baud"})
        Me.comboSetBaudRate.Location = New System.Drawing.Point(8, 16)
        Me.comboSetBaudRate.Name = "comboSetBaudRate"
        Me.comboSetBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboSetBaudRate.Size = New System.Drawing.Size(81, 21)
        Me.comboSetBaudRate.TabIndex = 5
        '
        'frmWriteHandover
        '
        Me.frmWriteHandover.BackColor = System.Drawing.SystemColors.Control
        Me.frmWriteHandover.Controls.Add(Me.cmdWriteHandoverFile)
        Me.frmWriteHandover.Controls.Add(Me.cmdBrowseHandoverFile)
        Me.frmWriteHandover.Controls.Add(Me.optDirect)
        Me.frmWriteHandover.Controls.Add(Me.OptHandover)
        Me.frmWriteHandover.Controls.Add(Me.txtHandoverFilename)
        Me.frmWriteHandover.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWriteHandover.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWriteHandover.Location = New System.Drawing.Point(8, 8)
        Me.frmWriteHandover.Name = "frmWriteHandover"
        Me.frmWriteHandover.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWriteHandover.Size = New System.Drawing.Size(201, 97)
        Me.frmWriteHandover.TabIndex = 0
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
        Me.cmdWriteHandoverFile.Location = New System.Drawing.Point(136, 34)
        Me.cmdWriteHandoverFile.Name = "cmdWriteHandoverFile"
        Me.cmdWriteHandoverFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWriteHandoverFile.Size = New System.Drawing.Size(59, 19)
        Me.cmdWriteHandoverFile.TabIndex = 3
        Me.cmdWriteHandoverFile.Text = "Write"
        Me.cmdWriteHandoverFile.UseVisualStyleBackColor = False
        '
        'cmdBrowseHandoverFile
        '
        Me.cmdBrowseHandoverFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseHandoverFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseHandoverFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseHandoverFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseHandoverFile.Location = New System.Drawing.Point(136, 16)
        Me.cmdBrowseHandoverFile.Name = "cmdBrowseHandoverFile"
        Me.cmdBrowseHandoverFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseHandoverFile.Size = New System.Drawing.Size(59, 19)
        Me.cmdBrowseHandoverFile.TabIndex = 2
        Me.cmdBrowseHandoverFile.Text = "Browse"
        Me.cmdBrowseHandoverFile.UseVisualStyleBackColor = False
        '
        'optDirect
        '
        Me.optDirect.BackColor = System.Drawing.SystemColors.Control
        Me.optDirect.Checked = True
        Me.optDirect.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDirect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDirect.Location = New System.Drawing.Point(5, 77)
        Me.optDirect.Name = "optDirect"
        Me.optDirect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDirect.Size = New System.Drawing.Size(177, 13)
        Me.optDirect.TabIndex = 47
        Me.optDirect.TabStop = True
        Me.optDirect.Text = "Write Direct to NV"
        Me.optDirect.UseVisualStyleBackColor = False
        '
        'OptHandover
        '
        Me.OptHandover.BackColor = System.Drawing.SystemColors.Control
        Me.OptHandover.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHandover.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptHandover.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptHandover.Location = New System.Drawing.Point(5, 60)
        Me.OptHandover.Name = "OptHandover"
        Me.OptHandover.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHandover.Size = New System.Drawing.Size(193, 13)
        Me.OptHandover.TabIndex = 46
        Me.OptHandover.TabStop = True
        Me.OptHandover.Text = "Write to Handover Block"
        Me.OptHandover.UseVisualStyleBackColor = False
        '
        'txtHandoverFilename
        '
        Me.txtHandoverFilename.AcceptsReturn = True
        Me.txtHandoverFilename.BackColor = System.Drawing.SystemColors.Window
        Me.txtHandoverFilename.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHandoverFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHandoverFilename.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHandoverFilename.Location = New System.Drawing.Point(8, 16)
        Me.txtHandoverFilename.MaxLength = 0
        Me.txtHandoverFilename.Name = "txtHandoverFilename"
        Me.txtHandoverFilename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHandoverFilename.Size = New System.Drawing.Size(121, 19)
        Me.txtHandoverFilename.TabIndex = 1
        Me.txtHandoverFilename.Text = "<No File Selected>"
        Me.txtHandoverFilename.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FormCDMA1X_PhoneT2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frmRawData)
        Me.Controls.Add(Me.frmSBI)
        Me.Controls.Add(Me.frmAutocycle)
        Me.Controls.Add(Me.frmPeek)
        Me.Controls.Add(Me.frmSetDTMF)
        Me.Controls.Add(Me.frmGPIOTristate)
        Me.Controls.Add(Me.frmNVWrite)
        Me.Controls.Add(Me.frmSetDVTOption)
        Me.Controls.Add(Me.frmGPIO)
        Me.Controls.Add(Me.frmSetBaudRate)
        Me.Controls.Add(Me.frmWriteHandover)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_PhoneT2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmRawData.ResumeLayout(False)
        Me.frmSBI.ResumeLayout(False)
        Me.frmAutocycle.ResumeLayout(False)
        Me.frmPeek.ResumeLayout(False)
        Me.frmSetDTMF.ResumeLayout(False)
        Me.frmGPIOTristate.ResumeLayout(False)
        Me.frmNVWrite.ResumeLayout(False)
        Me.frmSetDVTOption.ResumeLayout(False)
        Me.frmGPIO.ResumeLayout(False)
        Me.frmSetBaudRate.ResumeLayout(False)
        Me.frmWriteHandover.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region 
End Class
