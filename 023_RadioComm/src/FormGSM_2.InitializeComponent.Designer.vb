Partial Friend Class FormGSM_2
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmFSAC = New System.Windows.Forms.GroupBox
        Me.CheckBoxFSACUNICODE = New System.Windows.Forms.CheckBox
        Me.optAP = New System.Windows.Forms.RadioButton
        Me.optBP = New System.Windows.Forms.RadioButton
        Me.ComboFSAC = New System.Windows.Forms.ComboBox
        Me.cmdFSACExecute = New System.Windows.Forms.Button
        Me.txtFSACOut = New System.Windows.Forms.TextBox
        Me.txtFSACIn = New System.Windows.Forms.TextBox
        Me.lblFSACIn = New System.Windows.Forms.Label
        Me.lblFSACOut = New System.Windows.Forms.Label
        Me.frmIO = New System.Windows.Forms.GroupBox
        Me.ComboIOAction = New System.Windows.Forms.ComboBox
        Me.cmdRDWR_IO = New System.Windows.Forms.Button
        Me.ComboIOSignal = New System.Windows.Forms.ComboBox
        Me.txtIOWriteData = New System.Windows.Forms.TextBox
        Me.txtIOReadData = New System.Windows.Forms.TextBox
        Me.lblIOAction = New System.Windows.Forms.Label
        Me.lblIOSignal = New System.Windows.Forms.Label
        Me.lblIOWriteData = New System.Windows.Forms.Label
        Me.lblIOReadData = New System.Windows.Forms.Label
        Me.frmStelemRdelem = New System.Windows.Forms.GroupBox
        Me.cmdRdelemExecute = New System.Windows.Forms.Button
        Me.cmdStelemExecute = New System.Windows.Forms.Button
        Me.optELEMDec = New System.Windows.Forms.RadioButton
        Me.optELEMHex = New System.Windows.Forms.RadioButton
        Me.txtElemElementID = New System.Windows.Forms.TextBox
        Me.txtElemRecordNumber = New System.Windows.Forms.TextBox
        Me.txtElemRecordOffset = New System.Windows.Forms.TextBox
        Me.txtElemLength = New System.Windows.Forms.TextBox
        Me.txtElemData = New System.Windows.Forms.TextBox
        Me.txtELEMStatus = New System.Windows.Forms.TextBox
        Me.txtDataLength = New System.Windows.Forms.TextBox
        Me.lblDataLength = New System.Windows.Forms.Label
        Me.lblElemElementID = New System.Windows.Forms.Label
        Me.lblElemRecordNumber = New System.Windows.Forms.Label
        Me.lblElemRecordOffset = New System.Windows.Forms.Label
        Me.lblElemLength = New System.Windows.Forms.Label
        Me.lblElemData = New System.Windows.Forms.Label
        Me.lblELEMStatus = New System.Windows.Forms.Label
        Me.frmMemacs = New System.Windows.Forms.GroupBox
        Me.cmdMemacsExecute = New System.Windows.Forms.Button
        Me.txtMemacsData = New System.Windows.Forms.TextBox
        Me.txtMemacsNumberDataBytes = New System.Windows.Forms.TextBox
        Me.comboMemacsDevice = New System.Windows.Forms.ComboBox
        Me.txtMemacsAddress = New System.Windows.Forms.TextBox
        Me.optMemacsRead = New System.Windows.Forms.RadioButton
        Me.optMemacsWrite = New System.Windows.Forms.RadioButton
        Me.frmMEMACSFormat = New System.Windows.Forms.GroupBox
        Me.optMEMACSBinary = New System.Windows.Forms.RadioButton
        Me.optMEMACSHex = New System.Windows.Forms.RadioButton
        Me.txtMEMACSHexData = New System.Windows.Forms.TextBox
        Me.UpDownMemacsBytes = New System.Windows.Forms.Label
        Me.lblMemacsData = New System.Windows.Forms.Label
        Me.lblMemacsNumberBytes = New System.Windows.Forms.Label
        Me.lblMemacsDevice = New System.Windows.Forms.Label
        Me.lblMemacsAddress = New System.Windows.Forms.Label
        Me.lblMEMACSHexData = New System.Windows.Forms.Label
        Me.frmSmartcard = New System.Windows.Forms.GroupBox
        Me.txtSmartID = New System.Windows.Forms.TextBox
        Me.txtSmartFile = New System.Windows.Forms.TextBox
        Me.txtSmartRecNum = New System.Windows.Forms.TextBox
        Me.txtSmartLength = New System.Windows.Forms.TextBox
        Me.txtSmartData = New System.Windows.Forms.TextBox
        Me.cmdSmartExecute = New System.Windows.Forms.Button
        Me.txtSmartRecOffset = New System.Windows.Forms.TextBox
        Me.optSmartRead = New System.Windows.Forms.RadioButton
        Me.optSmartWrite = New System.Windows.Forms.RadioButton
        Me.lblSmartID = New System.Windows.Forms.Label
        Me.lblSmartFile = New System.Windows.Forms.Label
        Me.lblSmartRecordNumber = New System.Windows.Forms.Label
        Me.lblSmartLength = New System.Windows.Forms.Label
        Me.lblSmartcardData = New System.Windows.Forms.Label
        Me.lblSmartRecordOffset = New System.Windows.Forms.Label
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton
        Me.txtRawOut = New System.Windows.Forms.TextBox
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button
        Me.LblRawInput = New System.Windows.Forms.Label
        Me.frmSPI = New System.Windows.Forms.GroupBox
        Me.ComboSPIDevice = New System.Windows.Forms.ComboBox
        Me.txtSPIDataToRadio = New System.Windows.Forms.TextBox
        Me.txtSPIDataFromRadio = New System.Windows.Forms.TextBox
        Me.cmdSPIExecute = New System.Windows.Forms.Button
        Me.lblSPIDataFromRadio = New System.Windows.Forms.Label
        Me.lblSPIDevice = New System.Windows.Forms.Label
        Me.lblSPIDataToRadio = New System.Windows.Forms.Label
        Me.frmGpioTest = New System.Windows.Forms.GroupBox
        Me.frmGPIO_TESTFormat = New System.Windows.Forms.GroupBox
        Me.optGPIOHex = New System.Windows.Forms.RadioButton
        Me.optGPIOBinary = New System.Windows.Forms.RadioButton
        Me.txtGPIOHexData = New System.Windows.Forms.TextBox
        Me.frmGpioPinDirection = New System.Windows.Forms.GroupBox
        Me.optGpioPinOutput = New System.Windows.Forms.RadioButton
        Me.optGpioPinInput = New System.Windows.Forms.RadioButton
        Me.optGpioRead = New System.Windows.Forms.RadioButton
        Me.optGpioWrite = New System.Windows.Forms.RadioButton
        Me.optGpioConfigure = New System.Windows.Forms.RadioButton
        Me.comboGpioPort = New System.Windows.Forms.ComboBox
        Me.txtGpioPinMask = New System.Windows.Forms.TextBox
        Me.txtGpioPinValues = New System.Windows.Forms.TextBox
        Me.txtGpioPortData = New System.Windows.Forms.TextBox
        Me.cmdGpioExecute = New System.Windows.Forms.Button
        Me.lblGPIOHexData = New System.Windows.Forms.Label
        Me.lblGpioPort = New System.Windows.Forms.Label
        Me.lblGpioPinMask = New System.Windows.Forms.Label
        Me.lblGpioPinValues = New System.Windows.Forms.Label
        Me.lblGpioPortData = New System.Windows.Forms.Label
        Me.frmSPIP2K05 = New System.Windows.Forms.GroupBox
        Me.txtRDWRSPIP2K05DataFromRadio = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRDWRSPIP2K05DataToRadio = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtRDWRSPIP2K05NumBits = New System.Windows.Forms.TextBox
        Me.lblRDWRSPIP2K05NumBits = New System.Windows.Forms.Label
        Me.txtRDWRSPIP2K05StartBit = New System.Windows.Forms.TextBox
        Me.lblRDWRSPIP2K05StartBit = New System.Windows.Forms.Label
        Me.optRDWRSPIP2K05Read = New System.Windows.Forms.RadioButton
        Me.optRDWRSPIP2K05Write = New System.Windows.Forms.RadioButton
        Me.txtRDWRSPIP2K05RegisterNumber = New System.Windows.Forms.TextBox
        Me.cmdRDWRSPIP2K05Execute = New System.Windows.Forms.Button
        Me.lblRDWRSPIP2K05RegisterNumber = New System.Windows.Forms.Label
        Me.GroupBoxRDWR_I2C = New System.Windows.Forms.GroupBox
        Me.TextBoxRDWR_I2CReadLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CReadLength = New System.Windows.Forms.Label
        Me.RadioButtonRDWR_I2CWriteRead = New System.Windows.Forms.RadioButton
        Me.ComboBoxRDWR_I2CBus = New System.Windows.Forms.ComboBox
        Me.RadioButtonRDWR_I2CRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_I2CWrite = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_I2CSlaveAddress = New System.Windows.Forms.TextBox
        Me.ButtonRDWR_I2C = New System.Windows.Forms.Button
        Me.TextBoxRDWR_I2CData = New System.Windows.Forms.TextBox
        Me.TextBoxRDWR_I2CLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CSlaveAddress = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CData = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CLength = New System.Windows.Forms.Label
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox
        Me.frmFSAC.SuspendLayout()
        Me.frmIO.SuspendLayout()
        Me.frmStelemRdelem.SuspendLayout()
        Me.frmMemacs.SuspendLayout()
        Me.frmMEMACSFormat.SuspendLayout()
        Me.frmSmartcard.SuspendLayout()
        Me.frmRawTestCommand.SuspendLayout()
        Me.frmSPI.SuspendLayout()
        Me.frmGpioTest.SuspendLayout()
        Me.frmGPIO_TESTFormat.SuspendLayout()
        Me.frmGpioPinDirection.SuspendLayout()
        Me.frmSPIP2K05.SuspendLayout()
        Me.GroupBoxRDWR_I2C.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmFSAC
        '
        Me.frmFSAC.BackColor = System.Drawing.SystemColors.Control
        Me.frmFSAC.Controls.Add(Me.CheckBoxFSACUNICODE)
        Me.frmFSAC.Controls.Add(Me.optAP)
        Me.frmFSAC.Controls.Add(Me.optBP)
        Me.frmFSAC.Controls.Add(Me.ComboFSAC)
        Me.frmFSAC.Controls.Add(Me.cmdFSACExecute)
        Me.frmFSAC.Controls.Add(Me.txtFSACOut)
        Me.frmFSAC.Controls.Add(Me.txtFSACIn)
        Me.frmFSAC.Controls.Add(Me.lblFSACIn)
        Me.frmFSAC.Controls.Add(Me.lblFSACOut)
        Me.frmFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFSAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFSAC.Location = New System.Drawing.Point(624, 392)
        Me.frmFSAC.Name = "frmFSAC"
        Me.frmFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFSAC.Size = New System.Drawing.Size(281, 135)
        Me.frmFSAC.TabIndex = 35
        Me.frmFSAC.TabStop = False
        Me.frmFSAC.Text = "FSAC"
        '
        'CheckBoxFSACUNICODE
        '
        Me.CheckBoxFSACUNICODE.Location = New System.Drawing.Point(168, 8)
        Me.CheckBoxFSACUNICODE.Name = "CheckBoxFSACUNICODE"
        Me.CheckBoxFSACUNICODE.Size = New System.Drawing.Size(104, 16)
        Me.CheckBoxFSACUNICODE.TabIndex = 78
        Me.CheckBoxFSACUNICODE.Text = "Use UNICODE"
        '
        'optAP
        '
        Me.optAP.Location = New System.Drawing.Point(120, 10)
        Me.optAP.Name = "optAP"
        Me.optAP.Size = New System.Drawing.Size(64, 16)
        Me.optAP.TabIndex = 77
        Me.optAP.Text = "AP"
        '
        'optBP
        '
        Me.optBP.Checked = True
        Me.optBP.Location = New System.Drawing.Point(80, 10)
        Me.optBP.Name = "optBP"
        Me.optBP.Size = New System.Drawing.Size(40, 16)
        Me.optBP.TabIndex = 76
        Me.optBP.TabStop = True
        Me.optBP.Text = "BP"
        '
        'ComboFSAC
        '
        Me.ComboFSAC.BackColor = System.Drawing.SystemColors.Window
        Me.ComboFSAC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFSAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space", "FDI Reclaim"})
        Me.ComboFSAC.Location = New System.Drawing.Point(80, 29)
        Me.ComboFSAC.Name = "ComboFSAC"
        Me.ComboFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboFSAC.Size = New System.Drawing.Size(193, 21)
        Me.ComboFSAC.TabIndex = 75
        Me.ComboFSAC.Text = "Select a Parameter"
        '
        'cmdFSACExecute
        '
        Me.cmdFSACExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFSACExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFSACExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFSACExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFSACExecute.Location = New System.Drawing.Point(16, 19)
        Me.cmdFSACExecute.Name = "cmdFSACExecute"
        Me.cmdFSACExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFSACExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdFSACExecute.TabIndex = 40
        Me.cmdFSACExecute.Text = "Execute"
        Me.cmdFSACExecute.UseVisualStyleBackColor = False
        '
        'txtFSACOut
        '
        Me.txtFSACOut.AcceptsReturn = True
        Me.txtFSACOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtFSACOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFSACOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFSACOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFSACOut.Location = New System.Drawing.Point(112, 94)
        Me.txtFSACOut.MaxLength = 0
        Me.txtFSACOut.Multiline = True
        Me.txtFSACOut.Name = "txtFSACOut"
        Me.txtFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFSACOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFSACOut.Size = New System.Drawing.Size(161, 37)
        Me.txtFSACOut.TabIndex = 37
        Me.txtFSACOut.WordWrap = False
        '
        'txtFSACIn
        '
        Me.txtFSACIn.AcceptsReturn = True
        Me.txtFSACIn.BackColor = System.Drawing.SystemColors.Window
        Me.txtFSACIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFSACIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFSACIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFSACIn.Location = New System.Drawing.Point(112, 54)
        Me.txtFSACIn.MaxLength = 0
        Me.txtFSACIn.Multiline = True
        Me.txtFSACIn.Name = "txtFSACIn"
        Me.txtFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFSACIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFSACIn.Size = New System.Drawing.Size(161, 37)
        Me.txtFSACIn.TabIndex = 36
        Me.txtFSACIn.WordWrap = False
        '
        'lblFSACIn
        '
        Me.lblFSACIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblFSACIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFSACIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSACIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFSACIn.Location = New System.Drawing.Point(8, 58)
        Me.lblFSACIn.Name = "lblFSACIn"
        Me.lblFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFSACIn.Size = New System.Drawing.Size(97, 12)
        Me.lblFSACIn.TabIndex = 39
        Me.lblFSACIn.Text = "Data TO Radio: "
        Me.lblFSACIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFSACOut
        '
        Me.lblFSACOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblFSACOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFSACOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSACOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFSACOut.Location = New System.Drawing.Point(8, 98)
        Me.lblFSACOut.Name = "lblFSACOut"
        Me.lblFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFSACOut.Size = New System.Drawing.Size(97, 12)
        Me.lblFSACOut.TabIndex = 38
        Me.lblFSACOut.Text = "Data FROM Radio: "
        Me.lblFSACOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmIO
        '
        Me.frmIO.BackColor = System.Drawing.SystemColors.Control
        Me.frmIO.Controls.Add(Me.ComboIOAction)
        Me.frmIO.Controls.Add(Me.cmdRDWR_IO)
        Me.frmIO.Controls.Add(Me.ComboIOSignal)
        Me.frmIO.Controls.Add(Me.txtIOWriteData)
        Me.frmIO.Controls.Add(Me.txtIOReadData)
        Me.frmIO.Controls.Add(Me.lblIOAction)
        Me.frmIO.Controls.Add(Me.lblIOSignal)
        Me.frmIO.Controls.Add(Me.lblIOWriteData)
        Me.frmIO.Controls.Add(Me.lblIOReadData)
        Me.frmIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIO.Location = New System.Drawing.Point(480, 121)
        Me.frmIO.Name = "frmIO"
        Me.frmIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIO.Size = New System.Drawing.Size(232, 134)
        Me.frmIO.TabIndex = 95
        Me.frmIO.TabStop = False
        Me.frmIO.Text = "RDWR_IO"
        '
        'ComboIOAction
        '
        Me.ComboIOAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOAction.Items.AddRange(New Object() {"00 - Read", "01 - Write", "02 - Enable Alt Sig", "03 - Disable Alt Sig"})
        Me.ComboIOAction.Location = New System.Drawing.Point(56, 22)
        Me.ComboIOAction.Name = "ComboIOAction"
        Me.ComboIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOAction.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOAction.TabIndex = 100
        '
        'cmdRDWR_IO
        '
        Me.cmdRDWR_IO.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRDWR_IO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRDWR_IO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRDWR_IO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRDWR_IO.Location = New System.Drawing.Point(24, 96)
        Me.cmdRDWR_IO.Name = "cmdRDWR_IO"
        Me.cmdRDWR_IO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRDWR_IO.Size = New System.Drawing.Size(57, 21)
        Me.cmdRDWR_IO.TabIndex = 99
        Me.cmdRDWR_IO.Text = "Execute"
        Me.cmdRDWR_IO.UseVisualStyleBackColor = False
        '
        'ComboIOSignal
        '
        Me.ComboIOSignal.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOSignal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOSignal.Enabled = False
        Me.ComboIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOSignal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOSignal.Items.AddRange(New Object() {"99 - Manual Entry", "00 - CTS2_B", "01 - RI2_B", "02 - DSR2_B", "03 - DCD2_B", "04 - DTR2_B", "05 - OPT1", "06 - OPT2", "07 - BLUE_HOST_WAKE", "08 - BLUE_WAKE", "09 - LOGIC_SENSE", "0A - SWB+_EN", "0B - Midrate 1", "0C - Midrate 2", "0D - VID_RESET", "0E - VID_MODE_SEL", "0F - VID_PD", "10 - VID_CTS", "11 - VID_RTS", "12 - VID_RX", "13 - VID_TX", "14 - VID_SWB+_EN", "15 - MUX CTS", "16 - MUX RI/DSR", "21 - Set_Charger_Cur", "22 - SWB+ FET", "23 - PPD_INTB", "24 - SNP_INT_CTL", "25 - SNP_INTB", "60 - Alt CTS", "61 - Alt RI", "62 - Alt DSR"})
        Me.ComboIOSignal.Location = New System.Drawing.Point(56, 48)
        Me.ComboIOSignal.Name = "ComboIOSignal"
        Me.ComboIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOSignal.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOSignal.TabIndex = 98
        '
        'txtIOWriteData
        '
        Me.txtIOWriteData.AcceptsReturn = True
        Me.txtIOWriteData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOWriteData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOWriteData.Enabled = False
        Me.txtIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOWriteData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOWriteData.Location = New System.Drawing.Point(144, 80)
        Me.txtIOWriteData.MaxLength = 1
        Me.txtIOWriteData.Name = "txtIOWriteData"
        Me.txtIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOWriteData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOWriteData.TabIndex = 97
        Me.txtIOWriteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIOReadData
        '
        Me.txtIOReadData.AcceptsReturn = True
        Me.txtIOReadData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOReadData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOReadData.Enabled = False
        Me.txtIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOReadData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOReadData.Location = New System.Drawing.Point(192, 104)
        Me.txtIOReadData.MaxLength = 1
        Me.txtIOReadData.Name = "txtIOReadData"
        Me.txtIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOReadData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOReadData.TabIndex = 96
        Me.txtIOReadData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblIOAction
        '
        Me.lblIOAction.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOAction.Location = New System.Drawing.Point(8, 24)
        Me.lblIOAction.Name = "lblIOAction"
        Me.lblIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOAction.Size = New System.Drawing.Size(37, 13)
        Me.lblIOAction.TabIndex = 104
        Me.lblIOAction.Text = "Action:  "
        Me.lblIOAction.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOSignal
        '
        Me.lblIOSignal.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOSignal.Enabled = False
        Me.lblIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOSignal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOSignal.Location = New System.Drawing.Point(8, 51)
        Me.lblIOSignal.Name = "lblIOSignal"
        Me.lblIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOSignal.Size = New System.Drawing.Size(37, 13)
        Me.lblIOSignal.TabIndex = 103
        Me.lblIOSignal.Text = "Signal:  "
        Me.lblIOSignal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOWriteData
        '
        Me.lblIOWriteData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOWriteData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOWriteData.Enabled = False
        Me.lblIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOWriteData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOWriteData.Location = New System.Drawing.Point(80, 80)
        Me.lblIOWriteData.Name = "lblIOWriteData"
        Me.lblIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOWriteData.Size = New System.Drawing.Size(65, 13)
        Me.lblIOWriteData.TabIndex = 102
        Me.lblIOWriteData.Text = "Write Data:  "
        Me.lblIOWriteData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOReadData
        '
        Me.lblIOReadData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOReadData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOReadData.Enabled = False
        Me.lblIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOReadData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOReadData.Location = New System.Drawing.Point(96, 104)
        Me.lblIOReadData.Name = "lblIOReadData"
        Me.lblIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOReadData.Size = New System.Drawing.Size(97, 13)
        Me.lblIOReadData.TabIndex = 101
        Me.lblIOReadData.Text = "Response Data:  "
        Me.lblIOReadData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmStelemRdelem
        '
        Me.frmStelemRdelem.BackColor = System.Drawing.SystemColors.Control
        Me.frmStelemRdelem.Controls.Add(Me.cmdRdelemExecute)
        Me.frmStelemRdelem.Controls.Add(Me.cmdStelemExecute)
        Me.frmStelemRdelem.Controls.Add(Me.optELEMDec)
        Me.frmStelemRdelem.Controls.Add(Me.optELEMHex)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemElementID)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemRecordNumber)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemRecordOffset)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemLength)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemData)
        Me.frmStelemRdelem.Controls.Add(Me.txtELEMStatus)
        Me.frmStelemRdelem.Controls.Add(Me.txtDataLength)
        Me.frmStelemRdelem.Controls.Add(Me.lblDataLength)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemElementID)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemRecordNumber)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemRecordOffset)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemLength)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemData)
        Me.frmStelemRdelem.Controls.Add(Me.lblELEMStatus)
        Me.frmStelemRdelem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStelemRdelem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStelemRdelem.Location = New System.Drawing.Point(0, 0)
        Me.frmStelemRdelem.Name = "frmStelemRdelem"
        Me.frmStelemRdelem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStelemRdelem.Size = New System.Drawing.Size(297, 145)
        Me.frmStelemRdelem.TabIndex = 76
        Me.frmStelemRdelem.TabStop = False
        Me.frmStelemRdelem.Text = "STELEM / RDELEM"
        '
        'cmdRdelemExecute
        '
        Me.cmdRdelemExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRdelemExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRdelemExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRdelemExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRdelemExecute.Location = New System.Drawing.Point(208, 35)
        Me.cmdRdelemExecute.Name = "cmdRdelemExecute"
        Me.cmdRdelemExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRdelemExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdRdelemExecute.TabIndex = 78
        Me.cmdRdelemExecute.Text = "RDELEM"
        Me.cmdRdelemExecute.UseVisualStyleBackColor = False
        '
        'cmdStelemExecute
        '
        Me.cmdStelemExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStelemExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStelemExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStelemExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStelemExecute.Location = New System.Drawing.Point(208, 16)
        Me.cmdStelemExecute.Name = "cmdStelemExecute"
        Me.cmdStelemExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStelemExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdStelemExecute.TabIndex = 79
        Me.cmdStelemExecute.Text = "STELEM"
        Me.cmdStelemExecute.UseVisualStyleBackColor = False
        '
        'optELEMDec
        '
        Me.optELEMDec.BackColor = System.Drawing.SystemColors.Control
        Me.optELEMDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.optELEMDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optELEMDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optELEMDec.Location = New System.Drawing.Point(128, 32)
        Me.optELEMDec.Name = "optELEMDec"
        Me.optELEMDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optELEMDec.Size = New System.Drawing.Size(89, 17)
        Me.optELEMDec.TabIndex = 87
        Me.optELEMDec.TabStop = True
        Me.optELEMDec.Text = "Dec Entries"
        Me.optELEMDec.UseVisualStyleBackColor = False
        '
        'optELEMHex
        '
        Me.optELEMHex.BackColor = System.Drawing.SystemColors.Control
        Me.optELEMHex.Checked = True
        Me.optELEMHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optELEMHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optELEMHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optELEMHex.Location = New System.Drawing.Point(128, 16)
        Me.optELEMHex.Name = "optELEMHex"
        Me.optELEMHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optELEMHex.Size = New System.Drawing.Size(89, 17)
        Me.optELEMHex.TabIndex = 86
        Me.optELEMHex.TabStop = True
        Me.optELEMHex.Text = "Hex Entries"
        Me.optELEMHex.UseVisualStyleBackColor = False
        '
        'txtElemElementID
        '
        Me.txtElemElementID.AcceptsReturn = True
        Me.txtElemElementID.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemElementID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemElementID.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemElementID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemElementID.Location = New System.Drawing.Point(72, 15)
        Me.txtElemElementID.MaxLength = 4
        Me.txtElemElementID.Name = "txtElemElementID"
        Me.txtElemElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemElementID.Size = New System.Drawing.Size(41, 20)
        Me.txtElemElementID.TabIndex = 85
        Me.txtElemElementID.Text = "0000"
        Me.txtElemElementID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemRecordNumber
        '
        Me.txtElemRecordNumber.AcceptsReturn = True
        Me.txtElemRecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemRecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemRecordNumber.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemRecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemRecordNumber.Location = New System.Drawing.Point(72, 36)
        Me.txtElemRecordNumber.MaxLength = 4
        Me.txtElemRecordNumber.Name = "txtElemRecordNumber"
        Me.txtElemRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemRecordNumber.Size = New System.Drawing.Size(41, 20)
        Me.txtElemRecordNumber.TabIndex = 84
        Me.txtElemRecordNumber.Text = "0000"
        Me.txtElemRecordNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemRecordOffset
        '
        Me.txtElemRecordOffset.AcceptsReturn = True
        Me.txtElemRecordOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemRecordOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemRecordOffset.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemRecordOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemRecordOffset.Location = New System.Drawing.Point(72, 57)
        Me.txtElemRecordOffset.MaxLength = 4
        Me.txtElemRecordOffset.Name = "txtElemRecordOffset"
        Me.txtElemRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemRecordOffset.Size = New System.Drawing.Size(41, 20)
        Me.txtElemRecordOffset.TabIndex = 83
        Me.txtElemRecordOffset.Text = "0000"
        Me.txtElemRecordOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemLength
        '
        Me.txtElemLength.AcceptsReturn = True
        Me.txtElemLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemLength.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemLength.Location = New System.Drawing.Point(72, 78)
        Me.txtElemLength.MaxLength = 4
        Me.txtElemLength.Name = "txtElemLength"
        Me.txtElemLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemLength.Size = New System.Drawing.Size(41, 20)
        Me.txtElemLength.TabIndex = 82
        Me.txtElemLength.Text = "0000"
        Me.txtElemLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemData
        '
        Me.txtElemData.AcceptsReturn = True
        Me.txtElemData.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemData.Location = New System.Drawing.Point(72, 107)
        Me.txtElemData.MaxLength = 0
        Me.txtElemData.Multiline = True
        Me.txtElemData.Name = "txtElemData"
        Me.txtElemData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtElemData.Size = New System.Drawing.Size(209, 35)
        Me.txtElemData.TabIndex = 81
        Me.txtElemData.WordWrap = False
        '
        'txtELEMStatus
        '
        Me.txtELEMStatus.AcceptsReturn = True
        Me.txtELEMStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtELEMStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtELEMStatus.Enabled = False
        Me.txtELEMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtELEMStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtELEMStatus.Location = New System.Drawing.Point(264, 61)
        Me.txtELEMStatus.MaxLength = 0
        Me.txtELEMStatus.Name = "txtELEMStatus"
        Me.txtELEMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtELEMStatus.Size = New System.Drawing.Size(25, 20)
        Me.txtELEMStatus.TabIndex = 80
        Me.txtELEMStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDataLength
        '
        Me.txtDataLength.AcceptsReturn = True
        Me.txtDataLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDataLength.Enabled = False
        Me.txtDataLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDataLength.Location = New System.Drawing.Point(260, 80)
        Me.txtDataLength.MaxLength = 0
        Me.txtDataLength.Name = "txtDataLength"
        Me.txtDataLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDataLength.Size = New System.Drawing.Size(33, 20)
        Me.txtDataLength.TabIndex = 77
        Me.txtDataLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataLength
        '
        Me.lblDataLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataLength.Location = New System.Drawing.Point(144, 80)
        Me.lblDataLength.Name = "lblDataLength"
        Me.lblDataLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataLength.Size = New System.Drawing.Size(113, 17)
        Me.lblDataLength.TabIndex = 94
        Me.lblDataLength.Text = "RDELEM Data Length:"
        '
        'lblElemElementID
        '
        Me.lblElemElementID.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemElementID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemElementID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemElementID.Location = New System.Drawing.Point(5, 16)
        Me.lblElemElementID.Name = "lblElemElementID"
        Me.lblElemElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemElementID.Size = New System.Drawing.Size(67, 19)
        Me.lblElemElementID.TabIndex = 93
        Me.lblElemElementID.Text = "Element ID:"
        Me.lblElemElementID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemRecordNumber
        '
        Me.lblElemRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemRecordNumber.Location = New System.Drawing.Point(17, 39)
        Me.lblElemRecordNumber.Name = "lblElemRecordNumber"
        Me.lblElemRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemRecordNumber.Size = New System.Drawing.Size(55, 19)
        Me.lblElemRecordNumber.TabIndex = 92
        Me.lblElemRecordNumber.Text = "Record #:"
        Me.lblElemRecordNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemRecordOffset
        '
        Me.lblElemRecordOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemRecordOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemRecordOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemRecordOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemRecordOffset.Location = New System.Drawing.Point(17, 57)
        Me.lblElemRecordOffset.Name = "lblElemRecordOffset"
        Me.lblElemRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemRecordOffset.Size = New System.Drawing.Size(55, 19)
        Me.lblElemRecordOffset.TabIndex = 91
        Me.lblElemRecordOffset.Text = "Offset:"
        Me.lblElemRecordOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemLength
        '
        Me.lblElemLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemLength.Location = New System.Drawing.Point(17, 81)
        Me.lblElemLength.Name = "lblElemLength"
        Me.lblElemLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemLength.Size = New System.Drawing.Size(55, 19)
        Me.lblElemLength.TabIndex = 90
        Me.lblElemLength.Text = "Length"
        Me.lblElemLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemData
        '
        Me.lblElemData.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemData.Location = New System.Drawing.Point(8, 110)
        Me.lblElemData.Name = "lblElemData"
        Me.lblElemData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemData.Size = New System.Drawing.Size(55, 27)
        Me.lblElemData.TabIndex = 89
        Me.lblElemData.Text = "Data:   (Hex Only)"
        Me.lblElemData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblELEMStatus
        '
        Me.lblELEMStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblELEMStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblELEMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblELEMStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblELEMStatus.Location = New System.Drawing.Point(192, 61)
        Me.lblELEMStatus.Name = "lblELEMStatus"
        Me.lblELEMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblELEMStatus.Size = New System.Drawing.Size(65, 17)
        Me.lblELEMStatus.TabIndex = 88
        Me.lblELEMStatus.Text = "Status (Hex):"
        Me.lblELEMStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmMemacs
        '
        Me.frmMemacs.BackColor = System.Drawing.SystemColors.Control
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
        Me.frmMemacs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMemacs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMemacs.Location = New System.Drawing.Point(304, 0)
        Me.frmMemacs.Name = "frmMemacs"
        Me.frmMemacs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMemacs.Size = New System.Drawing.Size(439, 121)
        Me.frmMemacs.TabIndex = 57
        Me.frmMemacs.TabStop = False
        Me.frmMemacs.Text = "MEMACS"
        '
        'cmdMemacsExecute
        '
        Me.cmdMemacsExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemacsExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemacsExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemacsExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemacsExecute.Location = New System.Drawing.Point(128, 88)
        Me.cmdMemacsExecute.Name = "cmdMemacsExecute"
        Me.cmdMemacsExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemacsExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdMemacsExecute.TabIndex = 68
        Me.cmdMemacsExecute.Text = "Execute"
        Me.cmdMemacsExecute.UseVisualStyleBackColor = False
        '
        'txtMemacsData
        '
        Me.txtMemacsData.AcceptsReturn = True
        Me.txtMemacsData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsData.Enabled = False
        Me.txtMemacsData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsData.Location = New System.Drawing.Point(56, 47)
        Me.txtMemacsData.MaxLength = 0
        Me.txtMemacsData.Name = "txtMemacsData"
        Me.txtMemacsData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsData.Size = New System.Drawing.Size(193, 20)
        Me.txtMemacsData.TabIndex = 67
        '
        'txtMemacsNumberDataBytes
        '
        Me.txtMemacsNumberDataBytes.AcceptsReturn = True
        Me.txtMemacsNumberDataBytes.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsNumberDataBytes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsNumberDataBytes.Enabled = False
        Me.txtMemacsNumberDataBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsNumberDataBytes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsNumberDataBytes.Location = New System.Drawing.Point(402, 16)
        Me.txtMemacsNumberDataBytes.MaxLength = 0
        Me.txtMemacsNumberDataBytes.Name = "txtMemacsNumberDataBytes"
        Me.txtMemacsNumberDataBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsNumberDataBytes.Size = New System.Drawing.Size(27, 18)
        Me.txtMemacsNumberDataBytes.TabIndex = 66
        Me.txtMemacsNumberDataBytes.Text = "1"
        Me.txtMemacsNumberDataBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboMemacsDevice
        '
        Me.comboMemacsDevice.BackColor = System.Drawing.SystemColors.Window
        Me.comboMemacsDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboMemacsDevice.Enabled = False
        Me.comboMemacsDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboMemacsDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboMemacsDevice.Items.AddRange(New Object() {"999 - (Manual Entry)", "000 - MCU", "001 - DSP X", "010 - DSP Y"})
        Me.comboMemacsDevice.Location = New System.Drawing.Point(222, 16)
        Me.comboMemacsDevice.Name = "comboMemacsDevice"
        Me.comboMemacsDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboMemacsDevice.Size = New System.Drawing.Size(113, 21)
        Me.comboMemacsDevice.TabIndex = 65
        Me.comboMemacsDevice.Text = "Device"
        '
        'txtMemacsAddress
        '
        Me.txtMemacsAddress.AcceptsReturn = True
        Me.txtMemacsAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemacsAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemacsAddress.Enabled = False
        Me.txtMemacsAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemacsAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemacsAddress.Location = New System.Drawing.Point(53, 16)
        Me.txtMemacsAddress.MaxLength = 8
        Me.txtMemacsAddress.Name = "txtMemacsAddress"
        Me.txtMemacsAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemacsAddress.Size = New System.Drawing.Size(65, 20)
        Me.txtMemacsAddress.TabIndex = 64
        Me.txtMemacsAddress.Text = "00000000"
        Me.txtMemacsAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optMemacsRead
        '
        Me.optMemacsRead.BackColor = System.Drawing.SystemColors.Control
        Me.optMemacsRead.Checked = True
        Me.optMemacsRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMemacsRead.Enabled = False
        Me.optMemacsRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMemacsRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMemacsRead.Location = New System.Drawing.Point(127, 9)
        Me.optMemacsRead.Name = "optMemacsRead"
        Me.optMemacsRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMemacsRead.Size = New System.Drawing.Size(54, 19)
        Me.optMemacsRead.TabIndex = 63
        Me.optMemacsRead.TabStop = True
        Me.optMemacsRead.Text = "Read"
        Me.optMemacsRead.UseVisualStyleBackColor = False
        '
        'optMemacsWrite
        '
        Me.optMemacsWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optMemacsWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMemacsWrite.Enabled = False
        Me.optMemacsWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMemacsWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMemacsWrite.Location = New System.Drawing.Point(127, 24)
        Me.optMemacsWrite.Name = "optMemacsWrite"
        Me.optMemacsWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMemacsWrite.Size = New System.Drawing.Size(54, 19)
        Me.optMemacsWrite.TabIndex = 62
        Me.optMemacsWrite.TabStop = True
        Me.optMemacsWrite.Text = "Write"
        Me.optMemacsWrite.UseVisualStyleBackColor = False
        '
        'frmMEMACSFormat
        '
        Me.frmMEMACSFormat.BackColor = System.Drawing.SystemColors.Control
        Me.frmMEMACSFormat.Controls.Add(Me.optMEMACSBinary)
        Me.frmMEMACSFormat.Controls.Add(Me.optMEMACSHex)
        Me.frmMEMACSFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMEMACSFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMEMACSFormat.Location = New System.Drawing.Point(24, 72)
        Me.frmMEMACSFormat.Name = "frmMEMACSFormat"
        Me.frmMEMACSFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMEMACSFormat.Size = New System.Drawing.Size(73, 40)
        Me.frmMEMACSFormat.TabIndex = 59
        Me.frmMEMACSFormat.TabStop = False
        '
        'optMEMACSBinary
        '
        Me.optMEMACSBinary.BackColor = System.Drawing.SystemColors.Control
        Me.optMEMACSBinary.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMEMACSBinary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMEMACSBinary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMEMACSBinary.Location = New System.Drawing.Point(7, 8)
        Me.optMEMACSBinary.Name = "optMEMACSBinary"
        Me.optMEMACSBinary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMEMACSBinary.Size = New System.Drawing.Size(57, 15)
        Me.optMEMACSBinary.TabIndex = 61
        Me.optMEMACSBinary.TabStop = True
        Me.optMEMACSBinary.Text = "Binary"
        Me.optMEMACSBinary.UseVisualStyleBackColor = False
        '
        'optMEMACSHex
        '
        Me.optMEMACSHex.BackColor = System.Drawing.SystemColors.Control
        Me.optMEMACSHex.Checked = True
        Me.optMEMACSHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMEMACSHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMEMACSHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMEMACSHex.Location = New System.Drawing.Point(7, 23)
        Me.optMEMACSHex.Name = "optMEMACSHex"
        Me.optMEMACSHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMEMACSHex.Size = New System.Drawing.Size(57, 15)
        Me.optMEMACSHex.TabIndex = 60
        Me.optMEMACSHex.TabStop = True
        Me.optMEMACSHex.Text = "Hex"
        Me.optMEMACSHex.UseVisualStyleBackColor = False
        '
        'txtMEMACSHexData
        '
        Me.txtMEMACSHexData.AcceptsReturn = True
        Me.txtMEMACSHexData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMEMACSHexData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMEMACSHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMEMACSHexData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMEMACSHexData.Location = New System.Drawing.Point(272, 88)
        Me.txtMEMACSHexData.MaxLength = 0
        Me.txtMEMACSHexData.Name = "txtMEMACSHexData"
        Me.txtMEMACSHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMEMACSHexData.Size = New System.Drawing.Size(153, 20)
        Me.txtMEMACSHexData.TabIndex = 58
        '
        'UpDownMemacsBytes
        '
        Me.UpDownMemacsBytes.BackColor = System.Drawing.Color.Red
        Me.UpDownMemacsBytes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDownMemacsBytes.Location = New System.Drawing.Point(474, 16)
        Me.UpDownMemacsBytes.Name = "UpDownMemacsBytes"
        Me.UpDownMemacsBytes.Size = New System.Drawing.Size(16, 19)
        Me.UpDownMemacsBytes.TabIndex = 69
        Me.UpDownMemacsBytes.Text = "UpDownMemacsBytes"
        '
        'lblMemacsData
        '
        Me.lblMemacsData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsData.Enabled = False
        Me.lblMemacsData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsData.Location = New System.Drawing.Point(24, 50)
        Me.lblMemacsData.Name = "lblMemacsData"
        Me.lblMemacsData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsData.Size = New System.Drawing.Size(30, 17)
        Me.lblMemacsData.TabIndex = 74
        Me.lblMemacsData.Text = "Data: "
        Me.lblMemacsData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMemacsNumberBytes
        '
        Me.lblMemacsNumberBytes.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsNumberBytes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsNumberBytes.Enabled = False
        Me.lblMemacsNumberBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsNumberBytes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsNumberBytes.Location = New System.Drawing.Point(336, 12)
        Me.lblMemacsNumberBytes.Name = "lblMemacsNumberBytes"
        Me.lblMemacsNumberBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsNumberBytes.Size = New System.Drawing.Size(65, 29)
        Me.lblMemacsNumberBytes.TabIndex = 73
        Me.lblMemacsNumberBytes.Text = "Number of Data Bytes:"
        '
        'lblMemacsDevice
        '
        Me.lblMemacsDevice.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsDevice.Enabled = False
        Me.lblMemacsDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsDevice.Location = New System.Drawing.Point(171, 19)
        Me.lblMemacsDevice.Name = "lblMemacsDevice"
        Me.lblMemacsDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsDevice.Size = New System.Drawing.Size(47, 13)
        Me.lblMemacsDevice.TabIndex = 72
        Me.lblMemacsDevice.Text = "Device:  "
        Me.lblMemacsDevice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMemacsAddress
        '
        Me.lblMemacsAddress.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemacsAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemacsAddress.Enabled = False
        Me.lblMemacsAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemacsAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemacsAddress.Location = New System.Drawing.Point(5, 19)
        Me.lblMemacsAddress.Name = "lblMemacsAddress"
        Me.lblMemacsAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemacsAddress.Size = New System.Drawing.Size(47, 13)
        Me.lblMemacsAddress.TabIndex = 71
        Me.lblMemacsAddress.Text = "Address: "
        Me.lblMemacsAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMEMACSHexData
        '
        Me.lblMEMACSHexData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMEMACSHexData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMEMACSHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMEMACSHexData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMEMACSHexData.Location = New System.Drawing.Point(216, 91)
        Me.lblMEMACSHexData.Name = "lblMEMACSHexData"
        Me.lblMEMACSHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMEMACSHexData.Size = New System.Drawing.Size(57, 17)
        Me.lblMEMACSHexData.TabIndex = 70
        Me.lblMEMACSHexData.Text = "Hex Data: "
        Me.lblMEMACSHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSmartcard
        '
        Me.frmSmartcard.BackColor = System.Drawing.SystemColors.Control
        Me.frmSmartcard.Controls.Add(Me.txtSmartID)
        Me.frmSmartcard.Controls.Add(Me.txtSmartFile)
        Me.frmSmartcard.Controls.Add(Me.txtSmartRecNum)
        Me.frmSmartcard.Controls.Add(Me.txtSmartLength)
        Me.frmSmartcard.Controls.Add(Me.txtSmartData)
        Me.frmSmartcard.Controls.Add(Me.cmdSmartExecute)
        Me.frmSmartcard.Controls.Add(Me.txtSmartRecOffset)
        Me.frmSmartcard.Controls.Add(Me.optSmartRead)
        Me.frmSmartcard.Controls.Add(Me.optSmartWrite)
        Me.frmSmartcard.Controls.Add(Me.lblSmartID)
        Me.frmSmartcard.Controls.Add(Me.lblSmartFile)
        Me.frmSmartcard.Controls.Add(Me.lblSmartRecordNumber)
        Me.frmSmartcard.Controls.Add(Me.lblSmartLength)
        Me.frmSmartcard.Controls.Add(Me.lblSmartcardData)
        Me.frmSmartcard.Controls.Add(Me.lblSmartRecordOffset)
        Me.frmSmartcard.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSmartcard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSmartcard.Location = New System.Drawing.Point(0, 280)
        Me.frmSmartcard.Name = "frmSmartcard"
        Me.frmSmartcard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSmartcard.Size = New System.Drawing.Size(609, 81)
        Me.frmSmartcard.TabIndex = 41
        Me.frmSmartcard.TabStop = False
        Me.frmSmartcard.Text = "SMARTCARD"
        '
        'txtSmartID
        '
        Me.txtSmartID.AcceptsReturn = True
        Me.txtSmartID.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartID.Location = New System.Drawing.Point(16, 44)
        Me.txtSmartID.MaxLength = 2
        Me.txtSmartID.Name = "txtSmartID"
        Me.txtSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartID.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartID.TabIndex = 50
        Me.txtSmartID.Text = "00"
        Me.txtSmartID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartFile
        '
        Me.txtSmartFile.AcceptsReturn = True
        Me.txtSmartFile.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartFile.Location = New System.Drawing.Point(64, 44)
        Me.txtSmartFile.MaxLength = 2
        Me.txtSmartFile.Name = "txtSmartFile"
        Me.txtSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartFile.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartFile.TabIndex = 49
        Me.txtSmartFile.Text = "00"
        Me.txtSmartFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartRecNum
        '
        Me.txtSmartRecNum.AcceptsReturn = True
        Me.txtSmartRecNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartRecNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartRecNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartRecNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartRecNum.Location = New System.Drawing.Point(112, 44)
        Me.txtSmartRecNum.MaxLength = 2
        Me.txtSmartRecNum.Name = "txtSmartRecNum"
        Me.txtSmartRecNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartRecNum.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartRecNum.TabIndex = 48
        Me.txtSmartRecNum.Text = "00"
        Me.txtSmartRecNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartLength
        '
        Me.txtSmartLength.AcceptsReturn = True
        Me.txtSmartLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartLength.Location = New System.Drawing.Point(200, 44)
        Me.txtSmartLength.MaxLength = 4
        Me.txtSmartLength.Name = "txtSmartLength"
        Me.txtSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartLength.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartLength.TabIndex = 47
        Me.txtSmartLength.Text = "0000"
        Me.txtSmartLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartData
        '
        Me.txtSmartData.AcceptsReturn = True
        Me.txtSmartData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartData.Location = New System.Drawing.Point(368, 37)
        Me.txtSmartData.MaxLength = 0
        Me.txtSmartData.Multiline = True
        Me.txtSmartData.Name = "txtSmartData"
        Me.txtSmartData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSmartData.Size = New System.Drawing.Size(233, 37)
        Me.txtSmartData.TabIndex = 46
        Me.txtSmartData.WordWrap = False
        '
        'cmdSmartExecute
        '
        Me.cmdSmartExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSmartExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSmartExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSmartExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSmartExecute.Location = New System.Drawing.Point(288, 14)
        Me.cmdSmartExecute.Name = "cmdSmartExecute"
        Me.cmdSmartExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSmartExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdSmartExecute.TabIndex = 45
        Me.cmdSmartExecute.Text = "Execute"
        Me.cmdSmartExecute.UseVisualStyleBackColor = False
        '
        'txtSmartRecOffset
        '
        Me.txtSmartRecOffset.AcceptsReturn = True
        Me.txtSmartRecOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartRecOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartRecOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartRecOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartRecOffset.Location = New System.Drawing.Point(156, 43)
        Me.txtSmartRecOffset.MaxLength = 4
        Me.txtSmartRecOffset.Name = "txtSmartRecOffset"
        Me.txtSmartRecOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartRecOffset.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartRecOffset.TabIndex = 44
        Me.txtSmartRecOffset.Text = "0000"
        Me.txtSmartRecOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optSmartRead
        '
        Me.optSmartRead.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartRead.Checked = True
        Me.optSmartRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartRead.Location = New System.Drawing.Point(248, 37)
        Me.optSmartRead.Name = "optSmartRead"
        Me.optSmartRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartRead.Size = New System.Drawing.Size(73, 15)
        Me.optSmartRead.TabIndex = 43
        Me.optSmartRead.TabStop = True
        Me.optSmartRead.Text = "Read"
        Me.optSmartRead.UseVisualStyleBackColor = False
        '
        'optSmartWrite
        '
        Me.optSmartWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartWrite.Location = New System.Drawing.Point(248, 56)
        Me.optSmartWrite.Name = "optSmartWrite"
        Me.optSmartWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartWrite.Size = New System.Drawing.Size(73, 15)
        Me.optSmartWrite.TabIndex = 42
        Me.optSmartWrite.TabStop = True
        Me.optSmartWrite.Text = "Write"
        Me.optSmartWrite.UseVisualStyleBackColor = False
        '
        'lblSmartID
        '
        Me.lblSmartID.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartID.Location = New System.Drawing.Point(7, 16)
        Me.lblSmartID.Name = "lblSmartID"
        Me.lblSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartID.Size = New System.Drawing.Size(57, 27)
        Me.lblSmartID.TabIndex = 56
        Me.lblSmartID.Text = "Card Reader ID"
        Me.lblSmartID.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartFile
        '
        Me.lblSmartFile.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartFile.Location = New System.Drawing.Point(60, 16)
        Me.lblSmartFile.Name = "lblSmartFile"
        Me.lblSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartFile.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartFile.TabIndex = 55
        Me.lblSmartFile.Text = "File"
        Me.lblSmartFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartRecordNumber
        '
        Me.lblSmartRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartRecordNumber.Location = New System.Drawing.Point(108, 16)
        Me.lblSmartRecordNumber.Name = "lblSmartRecordNumber"
        Me.lblSmartRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartRecordNumber.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartRecordNumber.TabIndex = 54
        Me.lblSmartRecordNumber.Text = "Record Number"
        Me.lblSmartRecordNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartLength
        '
        Me.lblSmartLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartLength.Location = New System.Drawing.Point(195, 16)
        Me.lblSmartLength.Name = "lblSmartLength"
        Me.lblSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartLength.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartLength.TabIndex = 53
        Me.lblSmartLength.Text = "Length"
        Me.lblSmartLength.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartcardData
        '
        Me.lblSmartcardData.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartcardData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartcardData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartcardData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartcardData.Location = New System.Drawing.Point(331, 37)
        Me.lblSmartcardData.Name = "lblSmartcardData"
        Me.lblSmartcardData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartcardData.Size = New System.Drawing.Size(30, 19)
        Me.lblSmartcardData.TabIndex = 52
        Me.lblSmartcardData.Text = "Data:"
        Me.lblSmartcardData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSmartRecordOffset
        '
        Me.lblSmartRecordOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartRecordOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartRecordOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartRecordOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartRecordOffset.Location = New System.Drawing.Point(152, 16)
        Me.lblSmartRecordOffset.Name = "lblSmartRecordOffset"
        Me.lblSmartRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartRecordOffset.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartRecordOffset.TabIndex = 51
        Me.lblSmartRecordOffset.Text = "Record Offset"
        Me.lblSmartRecordOffset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmRawTestCommand
        '
        Me.frmRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawTestCommand.Controls.Add(Me.chkRawPortPolling)
        Me.frmRawTestCommand.Controls.Add(Me.Label2)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonATCommand)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonTestCommand)
        Me.frmRawTestCommand.Controls.Add(Me.txtRawOut)
        Me.frmRawTestCommand.Controls.Add(Me.cmdExecuteRawCommand)
        Me.frmRawTestCommand.Controls.Add(Me.LblRawInput)
        Me.frmRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawTestCommand.Location = New System.Drawing.Point(0, 368)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.Size = New System.Drawing.Size(376, 134)
        Me.frmRawTestCommand.TabIndex = 29
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 40)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command selec" & _
            "tion below or USB test commands will not function."
        '
        'RadioButtonATCommand
        '
        Me.RadioButtonATCommand.Location = New System.Drawing.Point(104, 90)
        Me.RadioButtonATCommand.Name = "RadioButtonATCommand"
        Me.RadioButtonATCommand.Size = New System.Drawing.Size(128, 16)
        Me.RadioButtonATCommand.TabIndex = 60
        Me.RadioButtonATCommand.Text = "AT Modem Command"
        '
        'RadioButtonTestCommand
        '
        Me.RadioButtonTestCommand.Checked = True
        Me.RadioButtonTestCommand.Location = New System.Drawing.Point(8, 90)
        Me.RadioButtonTestCommand.Name = "RadioButtonTestCommand"
        Me.RadioButtonTestCommand.Size = New System.Drawing.Size(96, 16)
        Me.RadioButtonTestCommand.TabIndex = 59
        Me.RadioButtonTestCommand.TabStop = True
        Me.RadioButtonTestCommand.Text = "Test Command"
        '
        'txtRawOut
        '
        Me.txtRawOut.AcceptsReturn = True
        Me.txtRawOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRawOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRawOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRawOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRawOut.Location = New System.Drawing.Point(64, 24)
        Me.txtRawOut.MaxLength = 0
        Me.txtRawOut.Name = "txtRawOut"
        Me.txtRawOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawOut.Size = New System.Drawing.Size(304, 20)
        Me.txtRawOut.TabIndex = 32
        Me.txtRawOut.Text = "Enter Data Here"
        '
        'cmdExecuteRawCommand
        '
        Me.cmdExecuteRawCommand.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExecuteRawCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExecuteRawCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExecuteRawCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExecuteRawCommand.Location = New System.Drawing.Point(240, 64)
        Me.cmdExecuteRawCommand.Name = "cmdExecuteRawCommand"
        Me.cmdExecuteRawCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExecuteRawCommand.Size = New System.Drawing.Size(56, 25)
        Me.cmdExecuteRawCommand.TabIndex = 31
        Me.cmdExecuteRawCommand.Text = "Execute"
        Me.cmdExecuteRawCommand.UseVisualStyleBackColor = False
        '
        'LblRawInput
        '
        Me.LblRawInput.BackColor = System.Drawing.SystemColors.Control
        Me.LblRawInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRawInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRawInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRawInput.Location = New System.Drawing.Point(7, 24)
        Me.LblRawInput.Name = "LblRawInput"
        Me.LblRawInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRawInput.Size = New System.Drawing.Size(49, 17)
        Me.LblRawInput.TabIndex = 33
        Me.LblRawInput.Text = "To Radio:"
        Me.LblRawInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSPI
        '
        Me.frmSPI.BackColor = System.Drawing.SystemColors.Control
        Me.frmSPI.Controls.Add(Me.ComboSPIDevice)
        Me.frmSPI.Controls.Add(Me.txtSPIDataToRadio)
        Me.frmSPI.Controls.Add(Me.txtSPIDataFromRadio)
        Me.frmSPI.Controls.Add(Me.cmdSPIExecute)
        Me.frmSPI.Controls.Add(Me.lblSPIDataFromRadio)
        Me.frmSPI.Controls.Add(Me.lblSPIDevice)
        Me.frmSPI.Controls.Add(Me.lblSPIDataToRadio)
        Me.frmSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSPI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSPI.Location = New System.Drawing.Point(624, 255)
        Me.frmSPI.Name = "frmSPI"
        Me.frmSPI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSPI.Size = New System.Drawing.Size(281, 137)
        Me.frmSPI.TabIndex = 16
        Me.frmSPI.TabStop = False
        Me.frmSPI.Text = "RDWR_SPI"
        '
        'ComboSPIDevice
        '
        Me.ComboSPIDevice.BackColor = System.Drawing.SystemColors.Window
        Me.ComboSPIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSPIDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSPIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSPIDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSPIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "07 - SEAWEED", "08 - ALGAE", "09 - NEPTUNE", "0A - PCAP_AP", "0B - PCAP_BP", "0C - Harmony", "0D - FunLights", "0E - Polaris II", "10 - AUL", "11 - TransAAM"})
        Me.ComboSPIDevice.Location = New System.Drawing.Point(56, 22)
        Me.ComboSPIDevice.Name = "ComboSPIDevice"
        Me.ComboSPIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSPIDevice.Size = New System.Drawing.Size(113, 21)
        Me.ComboSPIDevice.TabIndex = 20
        '
        'txtSPIDataToRadio
        '
        Me.txtSPIDataToRadio.AcceptsReturn = True
        Me.txtSPIDataToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPIDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPIDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPIDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPIDataToRadio.Location = New System.Drawing.Point(112, 47)
        Me.txtSPIDataToRadio.MaxLength = 0
        Me.txtSPIDataToRadio.Multiline = True
        Me.txtSPIDataToRadio.Name = "txtSPIDataToRadio"
        Me.txtSPIDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPIDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSPIDataToRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtSPIDataToRadio.TabIndex = 19
        Me.txtSPIDataToRadio.WordWrap = False
        '
        'txtSPIDataFromRadio
        '
        Me.txtSPIDataFromRadio.AcceptsReturn = True
        Me.txtSPIDataFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPIDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPIDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPIDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPIDataFromRadio.Location = New System.Drawing.Point(112, 89)
        Me.txtSPIDataFromRadio.MaxLength = 0
        Me.txtSPIDataFromRadio.Multiline = True
        Me.txtSPIDataFromRadio.Name = "txtSPIDataFromRadio"
        Me.txtSPIDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPIDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSPIDataFromRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtSPIDataFromRadio.TabIndex = 18
        Me.txtSPIDataFromRadio.WordWrap = False
        '
        'cmdSPIExecute
        '
        Me.cmdSPIExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSPIExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSPIExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSPIExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSPIExecute.Location = New System.Drawing.Point(216, 22)
        Me.cmdSPIExecute.Name = "cmdSPIExecute"
        Me.cmdSPIExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSPIExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdSPIExecute.TabIndex = 17
        Me.cmdSPIExecute.Text = "Execute"
        Me.cmdSPIExecute.UseVisualStyleBackColor = False
        '
        'lblSPIDataFromRadio
        '
        Me.lblSPIDataFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDataFromRadio.Location = New System.Drawing.Point(8, 92)
        Me.lblSPIDataFromRadio.Name = "lblSPIDataFromRadio"
        Me.lblSPIDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDataFromRadio.Size = New System.Drawing.Size(97, 17)
        Me.lblSPIDataFromRadio.TabIndex = 23
        Me.lblSPIDataFromRadio.Text = "Data FROM Radio: "
        Me.lblSPIDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSPIDevice
        '
        Me.lblSPIDevice.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDevice.Location = New System.Drawing.Point(8, 24)
        Me.lblSPIDevice.Name = "lblSPIDevice"
        Me.lblSPIDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDevice.Size = New System.Drawing.Size(37, 13)
        Me.lblSPIDevice.TabIndex = 22
        Me.lblSPIDevice.Text = "Device:  "
        Me.lblSPIDevice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSPIDataToRadio
        '
        Me.lblSPIDataToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblSPIDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSPIDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPIDataToRadio.Location = New System.Drawing.Point(16, 50)
        Me.lblSPIDataToRadio.Name = "lblSPIDataToRadio"
        Me.lblSPIDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSPIDataToRadio.Size = New System.Drawing.Size(89, 17)
        Me.lblSPIDataToRadio.TabIndex = 21
        Me.lblSPIDataToRadio.Text = "Data TO Radio: "
        Me.lblSPIDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGpioTest
        '
        Me.frmGpioTest.BackColor = System.Drawing.SystemColors.Control
        Me.frmGpioTest.Controls.Add(Me.frmGPIO_TESTFormat)
        Me.frmGpioTest.Controls.Add(Me.txtGPIOHexData)
        Me.frmGpioTest.Controls.Add(Me.frmGpioPinDirection)
        Me.frmGpioTest.Controls.Add(Me.optGpioRead)
        Me.frmGpioTest.Controls.Add(Me.optGpioWrite)
        Me.frmGpioTest.Controls.Add(Me.optGpioConfigure)
        Me.frmGpioTest.Controls.Add(Me.comboGpioPort)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPortData)
        Me.frmGpioTest.Controls.Add(Me.cmdGpioExecute)
        Me.frmGpioTest.Controls.Add(Me.lblGPIOHexData)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPort)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPortData)
        Me.frmGpioTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGpioTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGpioTest.Location = New System.Drawing.Point(0, 160)
        Me.frmGpioTest.Name = "frmGpioTest"
        Me.frmGpioTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGpioTest.Size = New System.Drawing.Size(473, 113)
        Me.frmGpioTest.TabIndex = 0
        Me.frmGpioTest.TabStop = False
        Me.frmGpioTest.Text = "GPIO_TEST"
        '
        'frmGPIO_TESTFormat
        '
        Me.frmGPIO_TESTFormat.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOHex)
        Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOBinary)
        Me.frmGPIO_TESTFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPIO_TESTFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPIO_TESTFormat.Location = New System.Drawing.Point(8, 64)
        Me.frmGPIO_TESTFormat.Name = "frmGPIO_TESTFormat"
        Me.frmGPIO_TESTFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPIO_TESTFormat.Size = New System.Drawing.Size(73, 40)
        Me.frmGPIO_TESTFormat.TabIndex = 25
        Me.frmGPIO_TESTFormat.TabStop = False
        '
        'optGPIOHex
        '
        Me.optGPIOHex.BackColor = System.Drawing.SystemColors.Control
        Me.optGPIOHex.Checked = True
        Me.optGPIOHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGPIOHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGPIOHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGPIOHex.Location = New System.Drawing.Point(7, 23)
        Me.optGPIOHex.Name = "optGPIOHex"
        Me.optGPIOHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGPIOHex.Size = New System.Drawing.Size(57, 15)
        Me.optGPIOHex.TabIndex = 27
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
        Me.optGPIOBinary.Size = New System.Drawing.Size(57, 15)
        Me.optGPIOBinary.TabIndex = 26
        Me.optGPIOBinary.TabStop = True
        Me.optGPIOBinary.Text = "Binary"
        Me.optGPIOBinary.UseVisualStyleBackColor = False
        '
        'txtGPIOHexData
        '
        Me.txtGPIOHexData.AcceptsReturn = True
        Me.txtGPIOHexData.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPIOHexData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPIOHexData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPIOHexData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPIOHexData.Location = New System.Drawing.Point(311, 88)
        Me.txtGPIOHexData.MaxLength = 0
        Me.txtGPIOHexData.Name = "txtGPIOHexData"
        Me.txtGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPIOHexData.Size = New System.Drawing.Size(153, 20)
        Me.txtGPIOHexData.TabIndex = 24
        '
        'frmGpioPinDirection
        '
        Me.frmGpioPinDirection.BackColor = System.Drawing.SystemColors.Control
        Me.frmGpioPinDirection.Controls.Add(Me.optGpioPinOutput)
        Me.frmGpioPinDirection.Controls.Add(Me.optGpioPinInput)
        Me.frmGpioPinDirection.Enabled = False
        Me.frmGpioPinDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGpioPinDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGpioPinDirection.Location = New System.Drawing.Point(120, 38)
        Me.frmGpioPinDirection.Name = "frmGpioPinDirection"
        Me.frmGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGpioPinDirection.Size = New System.Drawing.Size(127, 33)
        Me.frmGpioPinDirection.TabIndex = 9
        Me.frmGpioPinDirection.TabStop = False
        '
        'optGpioPinOutput
        '
        Me.optGpioPinOutput.BackColor = System.Drawing.SystemColors.Control
        Me.optGpioPinOutput.Checked = True
        Me.optGpioPinOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGpioPinOutput.Enabled = False
        Me.optGpioPinOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGpioPinOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGpioPinOutput.Location = New System.Drawing.Point(64, 14)
        Me.optGpioPinOutput.Name = "optGpioPinOutput"
        Me.optGpioPinOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGpioPinOutput.Size = New System.Drawing.Size(57, 17)
        Me.optGpioPinOutput.TabIndex = 11
        Me.optGpioPinOutput.TabStop = True
        Me.optGpioPinOutput.Text = "Output"
        Me.optGpioPinOutput.UseVisualStyleBackColor = False
        '
        'optGpioPinInput
        '
        Me.optGpioPinInput.BackColor = System.Drawing.SystemColors.Control
        Me.optGpioPinInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGpioPinInput.Enabled = False
        Me.optGpioPinInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGpioPinInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGpioPinInput.Location = New System.Drawing.Point(8, 14)
        Me.optGpioPinInput.Name = "optGpioPinInput"
        Me.optGpioPinInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGpioPinInput.Size = New System.Drawing.Size(49, 17)
        Me.optGpioPinInput.TabIndex = 10
        Me.optGpioPinInput.TabStop = True
        Me.optGpioPinInput.Text = "Input"
        Me.optGpioPinInput.UseVisualStyleBackColor = False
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
        Me.optGpioRead.Size = New System.Drawing.Size(55, 15)
        Me.optGpioRead.TabIndex = 8
        Me.optGpioRead.TabStop = True
        Me.optGpioRead.Text = "Read"
        Me.optGpioRead.UseVisualStyleBackColor = False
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
        Me.optGpioWrite.Size = New System.Drawing.Size(73, 15)
        Me.optGpioWrite.TabIndex = 7
        Me.optGpioWrite.TabStop = True
        Me.optGpioWrite.Text = "Write"
        Me.optGpioWrite.UseVisualStyleBackColor = False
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
        Me.optGpioConfigure.TabIndex = 6
        Me.optGpioConfigure.TabStop = True
        Me.optGpioConfigure.Text = "Configure"
        Me.optGpioConfigure.UseVisualStyleBackColor = False
        '
        'comboGpioPort
        '
        Me.comboGpioPort.BackColor = System.Drawing.SystemColors.Window
        Me.comboGpioPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGpioPort.Enabled = False
        Me.comboGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGpioPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGpioPort.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - Port A", "01 - Port B", "02 - Port C", "03 - Port D", "04 - Port E", "05 - Port F", "08 - DOC Card Test", "09 - 32kHz Clock Test"})
        Me.comboGpioPort.Location = New System.Drawing.Point(96, 13)
        Me.comboGpioPort.Name = "comboGpioPort"
        Me.comboGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGpioPort.Size = New System.Drawing.Size(185, 21)
        Me.comboGpioPort.TabIndex = 5
        Me.comboGpioPort.Text = "              Select Port"
        '
        'txtGpioPinMask
        '
        Me.txtGpioPinMask.AcceptsReturn = True
        Me.txtGpioPinMask.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPinMask.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPinMask.Enabled = False
        Me.txtGpioPinMask.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPinMask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPinMask.Location = New System.Drawing.Point(344, 14)
        Me.txtGpioPinMask.MaxLength = 16
        Me.txtGpioPinMask.Name = "txtGpioPinMask"
        Me.txtGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPinMask.Size = New System.Drawing.Size(120, 20)
        Me.txtGpioPinMask.TabIndex = 4
        Me.txtGpioPinMask.Text = "0000000000000000"
        Me.txtGpioPinMask.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGpioPinValues
        '
        Me.txtGpioPinValues.AcceptsReturn = True
        Me.txtGpioPinValues.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPinValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPinValues.Enabled = False
        Me.txtGpioPinValues.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPinValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPinValues.Location = New System.Drawing.Point(344, 37)
        Me.txtGpioPinValues.MaxLength = 16
        Me.txtGpioPinValues.Name = "txtGpioPinValues"
        Me.txtGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPinValues.Size = New System.Drawing.Size(120, 20)
        Me.txtGpioPinValues.TabIndex = 3
        Me.txtGpioPinValues.Text = "0000000000000000"
        Me.txtGpioPinValues.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGpioPortData
        '
        Me.txtGpioPortData.AcceptsReturn = True
        Me.txtGpioPortData.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPortData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPortData.Enabled = False
        Me.txtGpioPortData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPortData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPortData.Location = New System.Drawing.Point(344, 61)
        Me.txtGpioPortData.MaxLength = 0
        Me.txtGpioPortData.Name = "txtGpioPortData"
        Me.txtGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPortData.Size = New System.Drawing.Size(120, 20)
        Me.txtGpioPortData.TabIndex = 2
        '
        'cmdGpioExecute
        '
        Me.cmdGpioExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGpioExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGpioExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGpioExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGpioExecute.Location = New System.Drawing.Point(152, 80)
        Me.cmdGpioExecute.Name = "cmdGpioExecute"
        Me.cmdGpioExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGpioExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdGpioExecute.TabIndex = 1
        Me.cmdGpioExecute.Text = "Execute"
        Me.cmdGpioExecute.UseVisualStyleBackColor = False
        '
        'lblGPIOHexData
        '
        Me.lblGPIOHexData.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPIOHexData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPIOHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPIOHexData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPIOHexData.Location = New System.Drawing.Point(255, 91)
        Me.lblGPIOHexData.Name = "lblGPIOHexData"
        Me.lblGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPIOHexData.Size = New System.Drawing.Size(57, 17)
        Me.lblGPIOHexData.TabIndex = 28
        Me.lblGPIOHexData.Text = "Hex Data: "
        Me.lblGPIOHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPort
        '
        Me.lblGpioPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPort.Enabled = False
        Me.lblGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPort.Location = New System.Drawing.Point(63, 16)
        Me.lblGpioPort.Name = "lblGpioPort"
        Me.lblGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPort.Size = New System.Drawing.Size(34, 17)
        Me.lblGpioPort.TabIndex = 15
        Me.lblGpioPort.Text = "Port: "
        Me.lblGpioPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPinMask
        '
        Me.lblGpioPinMask.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPinMask.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPinMask.Enabled = False
        Me.lblGpioPinMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPinMask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPinMask.Location = New System.Drawing.Point(280, 16)
        Me.lblGpioPinMask.Name = "lblGpioPinMask"
        Me.lblGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPinMask.Size = New System.Drawing.Size(57, 17)
        Me.lblGpioPinMask.TabIndex = 14
        Me.lblGpioPinMask.Text = "Pin Mask: "
        Me.lblGpioPinMask.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPinValues
        '
        Me.lblGpioPinValues.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPinValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPinValues.Enabled = False
        Me.lblGpioPinValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPinValues.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPinValues.Location = New System.Drawing.Point(264, 40)
        Me.lblGpioPinValues.Name = "lblGpioPinValues"
        Me.lblGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPinValues.Size = New System.Drawing.Size(73, 17)
        Me.lblGpioPinValues.TabIndex = 13
        Me.lblGpioPinValues.Text = "Pin Values: "
        Me.lblGpioPinValues.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPortData
        '
        Me.lblGpioPortData.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPortData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPortData.Enabled = False
        Me.lblGpioPortData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPortData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPortData.Location = New System.Drawing.Point(280, 64)
        Me.lblGpioPortData.Name = "lblGpioPortData"
        Me.lblGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPortData.Size = New System.Drawing.Size(57, 17)
        Me.lblGpioPortData.TabIndex = 12
        Me.lblGpioPortData.Text = "Port Data: "
        Me.lblGpioPortData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSPIP2K05
        '
        Me.frmSPIP2K05.BackColor = System.Drawing.SystemColors.Control
        Me.frmSPIP2K05.Controls.Add(Me.txtRDWRSPIP2K05DataFromRadio)
        Me.frmSPIP2K05.Controls.Add(Me.Label3)
        Me.frmSPIP2K05.Controls.Add(Me.txtRDWRSPIP2K05DataToRadio)
        Me.frmSPIP2K05.Controls.Add(Me.Label1)
        Me.frmSPIP2K05.Controls.Add(Me.txtRDWRSPIP2K05NumBits)
        Me.frmSPIP2K05.Controls.Add(Me.lblRDWRSPIP2K05NumBits)
        Me.frmSPIP2K05.Controls.Add(Me.txtRDWRSPIP2K05StartBit)
        Me.frmSPIP2K05.Controls.Add(Me.lblRDWRSPIP2K05StartBit)
        Me.frmSPIP2K05.Controls.Add(Me.optRDWRSPIP2K05Read)
        Me.frmSPIP2K05.Controls.Add(Me.optRDWRSPIP2K05Write)
        Me.frmSPIP2K05.Controls.Add(Me.txtRDWRSPIP2K05RegisterNumber)
        Me.frmSPIP2K05.Controls.Add(Me.cmdRDWRSPIP2K05Execute)
        Me.frmSPIP2K05.Controls.Add(Me.lblRDWRSPIP2K05RegisterNumber)
        Me.frmSPIP2K05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSPIP2K05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSPIP2K05.Location = New System.Drawing.Point(744, 0)
        Me.frmSPIP2K05.Name = "frmSPIP2K05"
        Me.frmSPIP2K05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSPIP2K05.Size = New System.Drawing.Size(160, 248)
        Me.frmSPIP2K05.TabIndex = 96
        Me.frmSPIP2K05.TabStop = False
        Me.frmSPIP2K05.Text = "RDWR_SPI_P2K05"
        '
        'txtRDWRSPIP2K05DataFromRadio
        '
        Me.txtRDWRSPIP2K05DataFromRadio.AcceptsReturn = True
        Me.txtRDWRSPIP2K05DataFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWRSPIP2K05DataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWRSPIP2K05DataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWRSPIP2K05DataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWRSPIP2K05DataFromRadio.Location = New System.Drawing.Point(16, 200)
        Me.txtRDWRSPIP2K05DataFromRadio.MaxLength = 0
        Me.txtRDWRSPIP2K05DataFromRadio.Multiline = True
        Me.txtRDWRSPIP2K05DataFromRadio.Name = "txtRDWRSPIP2K05DataFromRadio"
        Me.txtRDWRSPIP2K05DataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWRSPIP2K05DataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtRDWRSPIP2K05DataFromRadio.Size = New System.Drawing.Size(128, 37)
        Me.txtRDWRSPIP2K05DataFromRadio.TabIndex = 52
        Me.txtRDWRSPIP2K05DataFromRadio.WordWrap = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Data FROM Radio: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRDWRSPIP2K05DataToRadio
        '
        Me.txtRDWRSPIP2K05DataToRadio.AcceptsReturn = True
        Me.txtRDWRSPIP2K05DataToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWRSPIP2K05DataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWRSPIP2K05DataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWRSPIP2K05DataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWRSPIP2K05DataToRadio.Location = New System.Drawing.Point(16, 136)
        Me.txtRDWRSPIP2K05DataToRadio.MaxLength = 0
        Me.txtRDWRSPIP2K05DataToRadio.Multiline = True
        Me.txtRDWRSPIP2K05DataToRadio.Name = "txtRDWRSPIP2K05DataToRadio"
        Me.txtRDWRSPIP2K05DataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWRSPIP2K05DataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtRDWRSPIP2K05DataToRadio.Size = New System.Drawing.Size(128, 37)
        Me.txtRDWRSPIP2K05DataToRadio.TabIndex = 50
        Me.txtRDWRSPIP2K05DataToRadio.WordWrap = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Data TO Radio: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRDWRSPIP2K05NumBits
        '
        Me.txtRDWRSPIP2K05NumBits.AcceptsReturn = True
        Me.txtRDWRSPIP2K05NumBits.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWRSPIP2K05NumBits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWRSPIP2K05NumBits.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWRSPIP2K05NumBits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWRSPIP2K05NumBits.Location = New System.Drawing.Point(64, 96)
        Me.txtRDWRSPIP2K05NumBits.MaxLength = 0
        Me.txtRDWRSPIP2K05NumBits.Name = "txtRDWRSPIP2K05NumBits"
        Me.txtRDWRSPIP2K05NumBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWRSPIP2K05NumBits.Size = New System.Drawing.Size(32, 20)
        Me.txtRDWRSPIP2K05NumBits.TabIndex = 49
        Me.txtRDWRSPIP2K05NumBits.Text = "00"
        Me.txtRDWRSPIP2K05NumBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRDWRSPIP2K05NumBits
        '
        Me.lblRDWRSPIP2K05NumBits.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWRSPIP2K05NumBits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWRSPIP2K05NumBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWRSPIP2K05NumBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWRSPIP2K05NumBits.Location = New System.Drawing.Point(8, 97)
        Me.lblRDWRSPIP2K05NumBits.Name = "lblRDWRSPIP2K05NumBits"
        Me.lblRDWRSPIP2K05NumBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWRSPIP2K05NumBits.Size = New System.Drawing.Size(56, 15)
        Me.lblRDWRSPIP2K05NumBits.TabIndex = 48
        Me.lblRDWRSPIP2K05NumBits.Text = "Num. Bits:"
        Me.lblRDWRSPIP2K05NumBits.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRDWRSPIP2K05StartBit
        '
        Me.txtRDWRSPIP2K05StartBit.AcceptsReturn = True
        Me.txtRDWRSPIP2K05StartBit.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWRSPIP2K05StartBit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWRSPIP2K05StartBit.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWRSPIP2K05StartBit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWRSPIP2K05StartBit.Location = New System.Drawing.Point(64, 72)
        Me.txtRDWRSPIP2K05StartBit.MaxLength = 0
        Me.txtRDWRSPIP2K05StartBit.Name = "txtRDWRSPIP2K05StartBit"
        Me.txtRDWRSPIP2K05StartBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWRSPIP2K05StartBit.Size = New System.Drawing.Size(32, 20)
        Me.txtRDWRSPIP2K05StartBit.TabIndex = 47
        Me.txtRDWRSPIP2K05StartBit.Text = "FF"
        Me.txtRDWRSPIP2K05StartBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRDWRSPIP2K05StartBit
        '
        Me.lblRDWRSPIP2K05StartBit.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWRSPIP2K05StartBit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWRSPIP2K05StartBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWRSPIP2K05StartBit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWRSPIP2K05StartBit.Location = New System.Drawing.Point(8, 74)
        Me.lblRDWRSPIP2K05StartBit.Name = "lblRDWRSPIP2K05StartBit"
        Me.lblRDWRSPIP2K05StartBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWRSPIP2K05StartBit.Size = New System.Drawing.Size(56, 15)
        Me.lblRDWRSPIP2K05StartBit.TabIndex = 46
        Me.lblRDWRSPIP2K05StartBit.Text = "Start Bit:"
        Me.lblRDWRSPIP2K05StartBit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'optRDWRSPIP2K05Read
        '
        Me.optRDWRSPIP2K05Read.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWRSPIP2K05Read.Checked = True
        Me.optRDWRSPIP2K05Read.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWRSPIP2K05Read.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWRSPIP2K05Read.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWRSPIP2K05Read.Location = New System.Drawing.Point(8, 15)
        Me.optRDWRSPIP2K05Read.Name = "optRDWRSPIP2K05Read"
        Me.optRDWRSPIP2K05Read.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWRSPIP2K05Read.Size = New System.Drawing.Size(73, 15)
        Me.optRDWRSPIP2K05Read.TabIndex = 45
        Me.optRDWRSPIP2K05Read.TabStop = True
        Me.optRDWRSPIP2K05Read.Text = "Read"
        Me.optRDWRSPIP2K05Read.UseVisualStyleBackColor = False
        '
        'optRDWRSPIP2K05Write
        '
        Me.optRDWRSPIP2K05Write.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWRSPIP2K05Write.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWRSPIP2K05Write.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWRSPIP2K05Write.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWRSPIP2K05Write.Location = New System.Drawing.Point(8, 31)
        Me.optRDWRSPIP2K05Write.Name = "optRDWRSPIP2K05Write"
        Me.optRDWRSPIP2K05Write.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWRSPIP2K05Write.Size = New System.Drawing.Size(73, 15)
        Me.optRDWRSPIP2K05Write.TabIndex = 44
        Me.optRDWRSPIP2K05Write.TabStop = True
        Me.optRDWRSPIP2K05Write.Text = "Write"
        Me.optRDWRSPIP2K05Write.UseVisualStyleBackColor = False
        '
        'txtRDWRSPIP2K05RegisterNumber
        '
        Me.txtRDWRSPIP2K05RegisterNumber.AcceptsReturn = True
        Me.txtRDWRSPIP2K05RegisterNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWRSPIP2K05RegisterNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWRSPIP2K05RegisterNumber.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWRSPIP2K05RegisterNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWRSPIP2K05RegisterNumber.Location = New System.Drawing.Point(64, 48)
        Me.txtRDWRSPIP2K05RegisterNumber.MaxLength = 0
        Me.txtRDWRSPIP2K05RegisterNumber.Name = "txtRDWRSPIP2K05RegisterNumber"
        Me.txtRDWRSPIP2K05RegisterNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWRSPIP2K05RegisterNumber.Size = New System.Drawing.Size(32, 20)
        Me.txtRDWRSPIP2K05RegisterNumber.TabIndex = 23
        Me.txtRDWRSPIP2K05RegisterNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdRDWRSPIP2K05Execute
        '
        Me.cmdRDWRSPIP2K05Execute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRDWRSPIP2K05Execute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRDWRSPIP2K05Execute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRDWRSPIP2K05Execute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRDWRSPIP2K05Execute.Location = New System.Drawing.Point(96, 16)
        Me.cmdRDWRSPIP2K05Execute.Name = "cmdRDWRSPIP2K05Execute"
        Me.cmdRDWRSPIP2K05Execute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRDWRSPIP2K05Execute.Size = New System.Drawing.Size(49, 21)
        Me.cmdRDWRSPIP2K05Execute.TabIndex = 17
        Me.cmdRDWRSPIP2K05Execute.Text = "Execute"
        Me.cmdRDWRSPIP2K05Execute.UseVisualStyleBackColor = False
        '
        'lblRDWRSPIP2K05RegisterNumber
        '
        Me.lblRDWRSPIP2K05RegisterNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWRSPIP2K05RegisterNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWRSPIP2K05RegisterNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWRSPIP2K05RegisterNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWRSPIP2K05RegisterNumber.Location = New System.Drawing.Point(8, 50)
        Me.lblRDWRSPIP2K05RegisterNumber.Name = "lblRDWRSPIP2K05RegisterNumber"
        Me.lblRDWRSPIP2K05RegisterNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWRSPIP2K05RegisterNumber.Size = New System.Drawing.Size(56, 15)
        Me.lblRDWRSPIP2K05RegisterNumber.TabIndex = 22
        Me.lblRDWRSPIP2K05RegisterNumber.Text = "Register #:"
        Me.lblRDWRSPIP2K05RegisterNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxRDWR_I2C
        '
        Me.GroupBoxRDWR_I2C.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CReadLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CReadLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWriteRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ComboBoxRDWR_I2CBus)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWrite)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ButtonRDWR_I2C)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_I2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_I2C.Location = New System.Drawing.Point(375, 366)
        Me.GroupBoxRDWR_I2C.Name = "GroupBoxRDWR_I2C"
        Me.GroupBoxRDWR_I2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_I2C.Size = New System.Drawing.Size(243, 121)
        Me.GroupBoxRDWR_I2C.TabIndex = 143
        Me.GroupBoxRDWR_I2C.TabStop = False
        Me.GroupBoxRDWR_I2C.Text = "RDWR_I2C"
        '
        'TextBoxRDWR_I2CReadLength
        '
        Me.TextBoxRDWR_I2CReadLength.AcceptsReturn = True
        Me.TextBoxRDWR_I2CReadLength.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CReadLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CReadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CReadLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CReadLength.Location = New System.Drawing.Point(200, 72)
        Me.TextBoxRDWR_I2CReadLength.MaxLength = 4
        Me.TextBoxRDWR_I2CReadLength.Name = "TextBoxRDWR_I2CReadLength"
        Me.TextBoxRDWR_I2CReadLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CReadLength.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxRDWR_I2CReadLength.TabIndex = 120
        Me.TextBoxRDWR_I2CReadLength.Text = "0"
        Me.TextBoxRDWR_I2CReadLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRDWR_I2CReadLength
        '
        Me.LabelRDWR_I2CReadLength.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CReadLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CReadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CReadLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CReadLength.Location = New System.Drawing.Point(92, 72)
        Me.LabelRDWR_I2CReadLength.Name = "LabelRDWR_I2CReadLength"
        Me.LabelRDWR_I2CReadLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CReadLength.Size = New System.Drawing.Size(100, 16)
        Me.LabelRDWR_I2CReadLength.TabIndex = 121
        Me.LabelRDWR_I2CReadLength.Text = "Read Length (Dec)"
        '
        'RadioButtonRDWR_I2CWriteRead
        '
        Me.RadioButtonRDWR_I2CWriteRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_I2CWriteRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_I2CWriteRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_I2CWriteRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_I2CWriteRead.Location = New System.Drawing.Point(8, 50)
        Me.RadioButtonRDWR_I2CWriteRead.Name = "RadioButtonRDWR_I2CWriteRead"
        Me.RadioButtonRDWR_I2CWriteRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_I2CWriteRead.Size = New System.Drawing.Size(106, 17)
        Me.RadioButtonRDWR_I2CWriteRead.TabIndex = 119
        Me.RadioButtonRDWR_I2CWriteRead.TabStop = True
        Me.RadioButtonRDWR_I2CWriteRead.Text = "Write then Read"
        Me.RadioButtonRDWR_I2CWriteRead.UseVisualStyleBackColor = False
        '
        'ComboBoxRDWR_I2CBus
        '
        Me.ComboBoxRDWR_I2CBus.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxRDWR_I2CBus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxRDWR_I2CBus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRDWR_I2CBus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxRDWR_I2CBus.Items.AddRange(New Object() {"00 - MCU", "01 - GPU"})
        Me.ComboBoxRDWR_I2CBus.Location = New System.Drawing.Point(72, 8)
        Me.ComboBoxRDWR_I2CBus.Name = "ComboBoxRDWR_I2CBus"
        Me.ComboBoxRDWR_I2CBus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxRDWR_I2CBus.Size = New System.Drawing.Size(161, 21)
        Me.ComboBoxRDWR_I2CBus.TabIndex = 118
        Me.ComboBoxRDWR_I2CBus.Text = "Select I2C Bus:"
        '
        'RadioButtonRDWR_I2CRead
        '
        Me.RadioButtonRDWR_I2CRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_I2CRead.Checked = True
        Me.RadioButtonRDWR_I2CRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_I2CRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_I2CRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_I2CRead.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_I2CRead.Name = "RadioButtonRDWR_I2CRead"
        Me.RadioButtonRDWR_I2CRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_I2CRead.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonRDWR_I2CRead.TabIndex = 112
        Me.RadioButtonRDWR_I2CRead.TabStop = True
        Me.RadioButtonRDWR_I2CRead.Text = "Read"
        Me.RadioButtonRDWR_I2CRead.UseVisualStyleBackColor = False
        '
        'RadioButtonRDWR_I2CWrite
        '
        Me.RadioButtonRDWR_I2CWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_I2CWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_I2CWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_I2CWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_I2CWrite.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_I2CWrite.Name = "RadioButtonRDWR_I2CWrite"
        Me.RadioButtonRDWR_I2CWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_I2CWrite.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonRDWR_I2CWrite.TabIndex = 111
        Me.RadioButtonRDWR_I2CWrite.TabStop = True
        Me.RadioButtonRDWR_I2CWrite.Text = "Write"
        Me.RadioButtonRDWR_I2CWrite.UseVisualStyleBackColor = False
        '
        'TextBoxRDWR_I2CSlaveAddress
        '
        Me.TextBoxRDWR_I2CSlaveAddress.AcceptsReturn = True
        Me.TextBoxRDWR_I2CSlaveAddress.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CSlaveAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CSlaveAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(200, 32)
        Me.TextBoxRDWR_I2CSlaveAddress.MaxLength = 0
        Me.TextBoxRDWR_I2CSlaveAddress.Name = "TextBoxRDWR_I2CSlaveAddress"
        Me.TextBoxRDWR_I2CSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxRDWR_I2CSlaveAddress.TabIndex = 110
        Me.TextBoxRDWR_I2CSlaveAddress.Text = "0"
        Me.TextBoxRDWR_I2CSlaveAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRDWR_I2C
        '
        Me.ButtonRDWR_I2C.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRDWR_I2C.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRDWR_I2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRDWR_I2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRDWR_I2C.Location = New System.Drawing.Point(8, 71)
        Me.ButtonRDWR_I2C.Name = "ButtonRDWR_I2C"
        Me.ButtonRDWR_I2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRDWR_I2C.Size = New System.Drawing.Size(54, 21)
        Me.ButtonRDWR_I2C.TabIndex = 107
        Me.ButtonRDWR_I2C.Text = "Execute"
        Me.ButtonRDWR_I2C.UseVisualStyleBackColor = False
        '
        'TextBoxRDWR_I2CData
        '
        Me.TextBoxRDWR_I2CData.AcceptsReturn = True
        Me.TextBoxRDWR_I2CData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CData.Location = New System.Drawing.Point(64, 95)
        Me.TextBoxRDWR_I2CData.MaxLength = 0
        Me.TextBoxRDWR_I2CData.Name = "TextBoxRDWR_I2CData"
        Me.TextBoxRDWR_I2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CData.Size = New System.Drawing.Size(170, 20)
        Me.TextBoxRDWR_I2CData.TabIndex = 106
        '
        'TextBoxRDWR_I2CLength
        '
        Me.TextBoxRDWR_I2CLength.AcceptsReturn = True
        Me.TextBoxRDWR_I2CLength.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_I2CLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_I2CLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_I2CLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_I2CLength.Location = New System.Drawing.Point(200, 52)
        Me.TextBoxRDWR_I2CLength.MaxLength = 4
        Me.TextBoxRDWR_I2CLength.Name = "TextBoxRDWR_I2CLength"
        Me.TextBoxRDWR_I2CLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_I2CLength.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxRDWR_I2CLength.TabIndex = 105
        Me.TextBoxRDWR_I2CLength.Text = "0"
        Me.TextBoxRDWR_I2CLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRDWR_I2CSlaveAddress
        '
        Me.LabelRDWR_I2CSlaveAddress.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CSlaveAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CSlaveAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CSlaveAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(96, 32)
        Me.LabelRDWR_I2CSlaveAddress.Name = "LabelRDWR_I2CSlaveAddress"
        Me.LabelRDWR_I2CSlaveAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(104, 16)
        Me.LabelRDWR_I2CSlaveAddress.TabIndex = 117
        Me.LabelRDWR_I2CSlaveAddress.Text = "Slave Address (Dec)"
        '
        'LabelRDWR_I2CData
        '
        Me.LabelRDWR_I2CData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CData.Location = New System.Drawing.Point(16, 95)
        Me.LabelRDWR_I2CData.Name = "LabelRDWR_I2CData"
        Me.LabelRDWR_I2CData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CData.Size = New System.Drawing.Size(41, 17)
        Me.LabelRDWR_I2CData.TabIndex = 114
        Me.LabelRDWR_I2CData.Text = "Data:"
        Me.LabelRDWR_I2CData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRDWR_I2CLength
        '
        Me.LabelRDWR_I2CLength.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_I2CLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_I2CLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_I2CLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_I2CLength.Location = New System.Drawing.Point(120, 52)
        Me.LabelRDWR_I2CLength.Name = "LabelRDWR_I2CLength"
        Me.LabelRDWR_I2CLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_I2CLength.Size = New System.Drawing.Size(72, 16)
        Me.LabelRDWR_I2CLength.TabIndex = 113
        Me.LabelRDWR_I2CLength.Text = "Length (Dec)"
        '
        'chkRawPortPolling
        '
        Me.chkRawPortPolling.BackColor = System.Drawing.SystemColors.Control
        Me.chkRawPortPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRawPortPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRawPortPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRawPortPolling.Location = New System.Drawing.Point(104, 111)
        Me.chkRawPortPolling.Name = "chkRawPortPolling"
        Me.chkRawPortPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRawPortPolling.Size = New System.Drawing.Size(169, 17)
        Me.chkRawPortPolling.TabIndex = 112
        Me.chkRawPortPolling.Text = "Poll Port After Command"
        Me.chkRawPortPolling.UseVisualStyleBackColor = False
        '
        'FormGSM_2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxRDWR_I2C)
        Me.Controls.Add(Me.frmSPIP2K05)
        Me.Controls.Add(Me.frmFSAC)
        Me.Controls.Add(Me.frmIO)
        Me.Controls.Add(Me.frmStelemRdelem)
        Me.Controls.Add(Me.frmMemacs)
        Me.Controls.Add(Me.frmSmartcard)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.Controls.Add(Me.frmSPI)
        Me.Controls.Add(Me.frmGpioTest)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "FormGSM_2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmFSAC.ResumeLayout(False)
        Me.frmFSAC.PerformLayout()
        Me.frmIO.ResumeLayout(False)
        Me.frmIO.PerformLayout()
        Me.frmStelemRdelem.ResumeLayout(False)
        Me.frmStelemRdelem.PerformLayout()
        Me.frmMemacs.ResumeLayout(False)
        Me.frmMemacs.PerformLayout()
        Me.frmMEMACSFormat.ResumeLayout(False)
        Me.frmSmartcard.ResumeLayout(False)
        Me.frmSmartcard.PerformLayout()
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmRawTestCommand.PerformLayout()
        Me.frmSPI.ResumeLayout(False)
        Me.frmSPI.PerformLayout()
        Me.frmGpioTest.ResumeLayout(False)
        Me.frmGpioTest.PerformLayout()
        Me.frmGPIO_TESTFormat.ResumeLayout(False)
        Me.frmGpioPinDirection.ResumeLayout(False)
        Me.frmSPIP2K05.ResumeLayout(False)
        Me.frmSPIP2K05.PerformLayout()
        Me.GroupBoxRDWR_I2C.ResumeLayout(False)
        Me.GroupBoxRDWR_I2C.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
