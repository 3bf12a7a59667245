Partial Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.frmFSAC = New System.Windows.Forms.GroupBox
		Me.CheckBoxFSACUNICODE = New System.Windows.Forms.CheckBox
		Me.txtFSACIn = New System.Windows.Forms.TextBox
		Me.txtFSACOut = New System.Windows.Forms.TextBox
		Me.cmdFSACExecute = New System.Windows.Forms.Button
		Me.ComboFSAC = New System.Windows.Forms.ComboBox
		Me.lblFSACOut = New System.Windows.Forms.Label
		Me.lblFSACIn = New System.Windows.Forms.Label
		Me.frmBT = New System.Windows.Forms.GroupBox
		Me.txtBTPollData = New System.Windows.Forms.TextBox
		Me.lblBTPollData = New System.Windows.Forms.Label
		Me.chkBlueTooth = New System.Windows.Forms.CheckBox
		Me.cmdBTExecute = New System.Windows.Forms.Button
		Me.txtBTDataFromRadio = New System.Windows.Forms.TextBox
		Me.txtBTDataToRadio = New System.Windows.Forms.TextBox
		Me.ComboBTTCIParm = New System.Windows.Forms.ComboBox
		Me.lblBTDataToRadio = New System.Windows.Forms.Label
		Me.lblBTParam = New System.Windows.Forms.Label
		Me.lblBTDataFromRadio = New System.Windows.Forms.Label
		Me.GroupBoxRDWR_REG = New System.Windows.Forms.GroupBox
		Me.ComboBoxRDWR_REGRegistryHandle = New System.Windows.Forms.ComboBox
		Me.TextBoxRDWR_REGData = New System.Windows.Forms.TextBox
		Me.LabelRDWR_REGData = New System.Windows.Forms.Label
		Me.TextBoxRDWR_REGKey = New System.Windows.Forms.TextBox
		Me.LabelRDWR_REGKey = New System.Windows.Forms.Label
		Me.TextBoxRDWR_REGPath = New System.Windows.Forms.TextBox
		Me.LabelRDWR_REGPath = New System.Windows.Forms.Label
		Me.ComboBoxRDWR_REGDataType = New System.Windows.Forms.ComboBox
		Me.GroupBoxRDWR_REGSubAction = New System.Windows.Forms.GroupBox
		Me.RadioButtonRDWR_REGSubActionExisting = New System.Windows.Forms.RadioButton
		Me.RadioButtonRDWR_REGSubActionNew = New System.Windows.Forms.RadioButton
		Me.ButtonRDWR_REG = New System.Windows.Forms.Button
		Me.GroupBoxRDWR_REGAction = New System.Windows.Forms.GroupBox
		Me.RadioButtonRDWR_REGActionWrite = New System.Windows.Forms.RadioButton
		Me.RadioButtonRDWR_REGActionRead = New System.Windows.Forms.RadioButton
		Me.frmTstDisp = New System.Windows.Forms.GroupBox
		Me.GroupBoxDisplayColor = New System.Windows.Forms.GroupBox
		Me.TextBoxDisplayColorColor = New System.Windows.Forms.TextBox
		Me.LabelDisplayColorColor = New System.Windows.Forms.Label
		Me.TextBoxDisplayColorLRCY = New System.Windows.Forms.TextBox
		Me.LabelDisplayColorLRCY = New System.Windows.Forms.Label
		Me.TextBoxDisplayColorLRCX = New System.Windows.Forms.TextBox
		Me.LabelDisplayColorLRCX = New System.Windows.Forms.Label
		Me.TextBoxDisplayColorULCY = New System.Windows.Forms.TextBox
		Me.LabelDisplayColorULCY = New System.Windows.Forms.Label
		Me.TextBoxDisplayColorULCX = New System.Windows.Forms.TextBox
		Me.LabelDisplayColorULCX = New System.Windows.Forms.Label
		Me.ButtonDisplayColor = New System.Windows.Forms.Button
		Me.GroupBoxDisplayImage = New System.Windows.Forms.GroupBox
		Me.TextBoxDisplayImageFilename = New System.Windows.Forms.TextBox
		Me.LabelDisplayImageFileName = New System.Windows.Forms.Label
		Me.ButtonDisplayImage = New System.Windows.Forms.Button
		Me.GroupBoxDisplayPattern = New System.Windows.Forms.GroupBox
		Me.TextBoxDisplayPatternData = New System.Windows.Forms.TextBox
		Me.LabelDisplayPatternData = New System.Windows.Forms.Label
		Me.ButtonDisplayPattern = New System.Windows.Forms.Button
		Me.GroupBoxShiftPattern = New System.Windows.Forms.GroupBox
		Me.TextBoxTST_DISPShiftPeriod = New System.Windows.Forms.TextBox
		Me.LabelTST_DISPShiftPeriod = New System.Windows.Forms.Label
		Me.ComboBoxTST_DISPShift = New System.Windows.Forms.ComboBox
		Me.ButtonTST_DISPShift = New System.Windows.Forms.Button
		Me.TextBoxTST_DISPShiftNumPixels = New System.Windows.Forms.TextBox
		Me.LabelTST_DISPShiftNumPixels = New System.Windows.Forms.Label
		Me.cmdSetTstDispExternal = New System.Windows.Forms.Button
		Me.cmdSetTstDispCLI = New System.Windows.Forms.Button
		Me.cmdSetTstDispMain = New System.Windows.Forms.Button
		Me.cmdTST_DISPFLOnFull = New System.Windows.Forms.Button
		Me.cmdTST_DISPFLOff = New System.Windows.Forms.Button
		Me.cmdTST_DISPEnable = New System.Windows.Forms.Button
		Me.cmdTST_DISPDisable = New System.Windows.Forms.Button
		Me.cmdGetDisplayConfig = New System.Windows.Forms.Button
		Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox
		Me.frmTstDispPixels = New System.Windows.Forms.GroupBox
		Me.ComboTstDisp = New System.Windows.Forms.ComboBox
		Me.cmdTstDispPreset = New System.Windows.Forms.Button
		Me.frmAD = New System.Windows.Forms.GroupBox
		Me.ComboAD = New System.Windows.Forms.ComboBox
		Me.cmdAD = New System.Windows.Forms.Button
		Me.txtADData = New System.Windows.Forms.TextBox
		Me.lblADData = New System.Windows.Forms.Label
		Me.lblADParameter = New System.Windows.Forms.Label
		Me.frmGpioTest = New System.Windows.Forms.GroupBox
		Me.optGpioRead = New System.Windows.Forms.RadioButton
		Me.optGpioWrite = New System.Windows.Forms.RadioButton
		Me.comboGpioPort = New System.Windows.Forms.ComboBox
		Me.txtGpioPinMask = New System.Windows.Forms.TextBox
		Me.txtGpioPinValues = New System.Windows.Forms.TextBox
		Me.txtGpioPortData = New System.Windows.Forms.TextBox
		Me.cmdGpioExecute = New System.Windows.Forms.Button
		Me.txtGpioPinDirection = New System.Windows.Forms.TextBox
		Me.frmGPIO_TESTFormat = New System.Windows.Forms.GroupBox
		Me.optGPIOBinary = New System.Windows.Forms.RadioButton
		Me.optGPIOHex = New System.Windows.Forms.RadioButton
		Me.optGpioConfigure = New System.Windows.Forms.RadioButton
		Me.txtGPIOHexData = New System.Windows.Forms.TextBox
		Me.lblGpioPort = New System.Windows.Forms.Label
		Me.lblGpioPinMask = New System.Windows.Forms.Label
		Me.lblGpioPinValues = New System.Windows.Forms.Label
		Me.lblGpioPortData = New System.Windows.Forms.Label
		Me.LblGpioPinDirection = New System.Windows.Forms.Label
		Me.lblGPIOHexData = New System.Windows.Forms.Label
		Me.frmRTCC = New System.Windows.Forms.GroupBox
		Me.lblRTCCTime = New System.Windows.Forms.Label
		Me.cmdRTCCExecute = New System.Windows.Forms.Button
		Me.txtRTCCTime = New System.Windows.Forms.TextBox
		Me.txtRTCCDay = New System.Windows.Forms.TextBox
		Me.OptRTCCRead = New System.Windows.Forms.RadioButton
		Me.OptRTCCWrite = New System.Windows.Forms.RadioButton
		Me.lblRTCCDay = New System.Windows.Forms.Label
		Me.frmVersion = New System.Windows.Forms.GroupBox
		Me.txtGetVersion = New System.Windows.Forms.TextBox
		Me.cmdGetVersion = New System.Windows.Forms.Button
		Me.ComboGetVersion = New System.Windows.Forms.ComboBox
		Me.GroupBoxCLKSW = New System.Windows.Forms.GroupBox
		Me.ButtonACCEL = New System.Windows.Forms.Button
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.ButtonCalThinpadAuto = New System.Windows.Forms.Button
		Me.ButtonCalThinpadClear = New System.Windows.Forms.Button
		Me.frmFSAC.SuspendLayout()
		Me.frmBT.SuspendLayout()
		Me.GroupBoxRDWR_REG.SuspendLayout()
		Me.GroupBoxRDWR_REGSubAction.SuspendLayout()
		Me.GroupBoxRDWR_REGAction.SuspendLayout()
		Me.frmTstDisp.SuspendLayout()
		Me.GroupBoxDisplayColor.SuspendLayout()
		Me.GroupBoxDisplayImage.SuspendLayout()
		Me.GroupBoxDisplayPattern.SuspendLayout()
		Me.GroupBoxShiftPattern.SuspendLayout()
		Me.frmTstDispPixels.SuspendLayout()
		Me.frmAD.SuspendLayout()
		Me.frmGpioTest.SuspendLayout()
		Me.frmGPIO_TESTFormat.SuspendLayout()
		Me.frmRTCC.SuspendLayout()
		Me.frmVersion.SuspendLayout()
		Me.GroupBoxCLKSW.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmFSAC
		'
		Me.frmFSAC.BackColor = System.Drawing.SystemColors.Control
		Me.frmFSAC.Controls.Add(Me.CheckBoxFSACUNICODE)
		Me.frmFSAC.Controls.Add(Me.txtFSACIn)
		Me.frmFSAC.Controls.Add(Me.txtFSACOut)
		Me.frmFSAC.Controls.Add(Me.cmdFSACExecute)
		Me.frmFSAC.Controls.Add(Me.ComboFSAC)
		Me.frmFSAC.Controls.Add(Me.lblFSACOut)
		Me.frmFSAC.Controls.Add(Me.lblFSACIn)
		Me.frmFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmFSAC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmFSAC.Location = New System.Drawing.Point(2, 171)
		Me.frmFSAC.Name = "frmFSAC"
		Me.frmFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmFSAC.Size = New System.Drawing.Size(281, 144)
		Me.frmFSAC.TabIndex = 85
		Me.frmFSAC.TabStop = False
		Me.frmFSAC.Text = "FSAC"
		'
		'CheckBoxFSACUNICODE
		'
		Me.CheckBoxFSACUNICODE.Location = New System.Drawing.Point(152, 16)
		Me.CheckBoxFSACUNICODE.Name = "CheckBoxFSACUNICODE"
		Me.CheckBoxFSACUNICODE.Size = New System.Drawing.Size(104, 16)
		Me.CheckBoxFSACUNICODE.TabIndex = 91
		Me.CheckBoxFSACUNICODE.Text = "Use UNICODE"
		'
		'txtFSACIn
		'
		Me.txtFSACIn.AcceptsReturn = True
		Me.txtFSACIn.BackColor = System.Drawing.SystemColors.Window
		Me.txtFSACIn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFSACIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFSACIn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFSACIn.Location = New System.Drawing.Point(112, 64)
		Me.txtFSACIn.MaxLength = 0
		Me.txtFSACIn.Multiline = True
		Me.txtFSACIn.Name = "txtFSACIn"
		Me.txtFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFSACIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtFSACIn.Size = New System.Drawing.Size(161, 37)
		Me.txtFSACIn.TabIndex = 88
		Me.txtFSACIn.WordWrap = False
		'
		'txtFSACOut
		'
		Me.txtFSACOut.AcceptsReturn = True
		Me.txtFSACOut.BackColor = System.Drawing.SystemColors.Window
		Me.txtFSACOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFSACOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFSACOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFSACOut.Location = New System.Drawing.Point(112, 104)
		Me.txtFSACOut.MaxLength = 0
		Me.txtFSACOut.Multiline = True
		Me.txtFSACOut.Name = "txtFSACOut"
		Me.txtFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFSACOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtFSACOut.Size = New System.Drawing.Size(161, 37)
		Me.txtFSACOut.TabIndex = 87
		Me.txtFSACOut.WordWrap = False
		'
		'cmdFSACExecute
		'
		Me.cmdFSACExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFSACExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFSACExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFSACExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFSACExecute.Location = New System.Drawing.Point(16, 40)
		Me.cmdFSACExecute.Name = "cmdFSACExecute"
		Me.cmdFSACExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFSACExecute.Size = New System.Drawing.Size(57, 21)
		Me.cmdFSACExecute.TabIndex = 86
		Me.cmdFSACExecute.Text = "Execute"
		Me.cmdFSACExecute.UseVisualStyleBackColor = False
		'
		'ComboFSAC
		'
		Me.ComboFSAC.BackColor = System.Drawing.SystemColors.Window
		Me.ComboFSAC.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboFSAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboFSAC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space", "Reclaim FDI"})
		Me.ComboFSAC.Location = New System.Drawing.Point(80, 40)
		Me.ComboFSAC.Name = "ComboFSAC"
		Me.ComboFSAC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboFSAC.Size = New System.Drawing.Size(193, 21)
		Me.ComboFSAC.TabIndex = 85
		Me.ComboFSAC.Text = "Select a Parameter"
		'
		'lblFSACOut
		'
		Me.lblFSACOut.BackColor = System.Drawing.SystemColors.Control
		Me.lblFSACOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFSACOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFSACOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFSACOut.Location = New System.Drawing.Point(16, 104)
		Me.lblFSACOut.Name = "lblFSACOut"
		Me.lblFSACOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFSACOut.Size = New System.Drawing.Size(97, 12)
		Me.lblFSACOut.TabIndex = 90
		Me.lblFSACOut.Text = "Data FROM Radio: "
		Me.lblFSACOut.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblFSACIn
		'
		Me.lblFSACIn.BackColor = System.Drawing.SystemColors.Control
		Me.lblFSACIn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFSACIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFSACIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFSACIn.Location = New System.Drawing.Point(16, 64)
		Me.lblFSACIn.Name = "lblFSACIn"
		Me.lblFSACIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFSACIn.Size = New System.Drawing.Size(97, 12)
		Me.lblFSACIn.TabIndex = 89
		Me.lblFSACIn.Text = "Data TO Radio: "
		Me.lblFSACIn.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmBT
		'
		Me.frmBT.BackColor = System.Drawing.SystemColors.Control
		Me.frmBT.Controls.Add(Me.txtBTPollData)
		Me.frmBT.Controls.Add(Me.lblBTPollData)
		Me.frmBT.Controls.Add(Me.chkBlueTooth)
		Me.frmBT.Controls.Add(Me.cmdBTExecute)
		Me.frmBT.Controls.Add(Me.txtBTDataFromRadio)
		Me.frmBT.Controls.Add(Me.txtBTDataToRadio)
		Me.frmBT.Controls.Add(Me.ComboBTTCIParm)
		Me.frmBT.Controls.Add(Me.lblBTDataToRadio)
		Me.frmBT.Controls.Add(Me.lblBTParam)
		Me.frmBT.Controls.Add(Me.lblBTDataFromRadio)
		Me.frmBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmBT.Location = New System.Drawing.Point(2, 321)
		Me.frmBT.Name = "frmBT"
		Me.frmBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmBT.Size = New System.Drawing.Size(264, 181)
		Me.frmBT.TabIndex = 94
		Me.frmBT.TabStop = False
		Me.frmBT.Text = "Blue Tooth"
		'
		'txtBTPollData
		'
		Me.txtBTPollData.AcceptsReturn = True
		Me.txtBTPollData.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTPollData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTPollData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTPollData.Location = New System.Drawing.Point(88, 140)
		Me.txtBTPollData.MaxLength = 0
		Me.txtBTPollData.Multiline = True
		Me.txtBTPollData.Name = "txtBTPollData"
		Me.txtBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTPollData.Size = New System.Drawing.Size(161, 37)
		Me.txtBTPollData.TabIndex = 102
		Me.txtBTPollData.WordWrap = False
		'
		'lblBTPollData
		'
		Me.lblBTPollData.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTPollData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTPollData.Location = New System.Drawing.Point(16, 144)
		Me.lblBTPollData.Name = "lblBTPollData"
		Me.lblBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTPollData.Size = New System.Drawing.Size(70, 17)
		Me.lblBTPollData.TabIndex = 103
		Me.lblBTPollData.Text = "Poll Data:"
		Me.lblBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'chkBlueTooth
		'
		Me.chkBlueTooth.BackColor = System.Drawing.SystemColors.Control
		Me.chkBlueTooth.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBlueTooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBlueTooth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBlueTooth.Location = New System.Drawing.Point(80, 120)
		Me.chkBlueTooth.Name = "chkBlueTooth"
		Me.chkBlueTooth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBlueTooth.Size = New System.Drawing.Size(169, 17)
		Me.chkBlueTooth.TabIndex = 101
		Me.chkBlueTooth.Text = "Poll Port After Command"
		Me.chkBlueTooth.UseVisualStyleBackColor = False
		'
		'cmdBTExecute
		'
		Me.cmdBTExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBTExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBTExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBTExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBTExecute.Location = New System.Drawing.Point(204, 14)
		Me.cmdBTExecute.Name = "cmdBTExecute"
		Me.cmdBTExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBTExecute.Size = New System.Drawing.Size(54, 21)
		Me.cmdBTExecute.TabIndex = 97
		Me.cmdBTExecute.Text = "Execute"
		Me.cmdBTExecute.UseVisualStyleBackColor = False
		'
		'txtBTDataFromRadio
		'
		Me.txtBTDataFromRadio.AcceptsReturn = True
		Me.txtBTDataFromRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTDataFromRadio.Location = New System.Drawing.Point(74, 81)
		Me.txtBTDataFromRadio.MaxLength = 0
		Me.txtBTDataFromRadio.Multiline = True
		Me.txtBTDataFromRadio.Name = "txtBTDataFromRadio"
		Me.txtBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTDataFromRadio.Size = New System.Drawing.Size(161, 37)
		Me.txtBTDataFromRadio.TabIndex = 96
		Me.txtBTDataFromRadio.WordWrap = False
		'
		'txtBTDataToRadio
		'
		Me.txtBTDataToRadio.AcceptsReturn = True
		Me.txtBTDataToRadio.BackColor = System.Drawing.SystemColors.Window
		Me.txtBTDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBTDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBTDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBTDataToRadio.Location = New System.Drawing.Point(74, 39)
		Me.txtBTDataToRadio.MaxLength = 0
		Me.txtBTDataToRadio.Multiline = True
		Me.txtBTDataToRadio.Name = "txtBTDataToRadio"
		Me.txtBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBTDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtBTDataToRadio.Size = New System.Drawing.Size(161, 37)
		Me.txtBTDataToRadio.TabIndex = 95
		Me.txtBTDataToRadio.WordWrap = False
		'
		'ComboBTTCIParm
		'
		Me.ComboBTTCIParm.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBTTCIParm.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBTTCIParm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBTTCIParm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBTTCIParm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBTTCIParm.Items.AddRange(New Object() {"99 - (Manual Entry)", "01 - HCI Command", "02 - HCI ACL Data", "03 - HCI SCO Data", "04 - HCI Event", "80 - No test mode", "81 - HCI test mode", "82 - L2CAP test mode", "83 - BT trans test mode", "84 - Start BT, Test Firmware", "85 - Start BT, Normal Firmware", "86 - Terminate BT", "B0 - Audio Loopback", "B1 - CW Power Out", "B2 - Connection Test"})
		Me.ComboBTTCIParm.Location = New System.Drawing.Point(56, 14)
		Me.ComboBTTCIParm.Name = "ComboBTTCIParm"
		Me.ComboBTTCIParm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBTTCIParm.Size = New System.Drawing.Size(145, 21)
		Me.ComboBTTCIParm.TabIndex = 94
		'
		'lblBTDataToRadio
		'
		Me.lblBTDataToRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTDataToRadio.Location = New System.Drawing.Point(16, 42)
		Me.lblBTDataToRadio.Name = "lblBTDataToRadio"
		Me.lblBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTDataToRadio.Size = New System.Drawing.Size(55, 17)
		Me.lblBTDataToRadio.TabIndex = 100
		Me.lblBTDataToRadio.Text = "TO Radio: "
		Me.lblBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBTParam
		'
		Me.lblBTParam.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTParam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTParam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTParam.Location = New System.Drawing.Point(8, 16)
		Me.lblBTParam.Name = "lblBTParam"
		Me.lblBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTParam.Size = New System.Drawing.Size(40, 13)
		Me.lblBTParam.TabIndex = 99
		Me.lblBTParam.Text = "Param:  "
		Me.lblBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBTDataFromRadio
		'
		Me.lblBTDataFromRadio.BackColor = System.Drawing.SystemColors.Control
		Me.lblBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBTDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBTDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBTDataFromRadio.Location = New System.Drawing.Point(2, 84)
		Me.lblBTDataFromRadio.Name = "lblBTDataFromRadio"
		Me.lblBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBTDataFromRadio.Size = New System.Drawing.Size(70, 17)
		Me.lblBTDataFromRadio.TabIndex = 98
		Me.lblBTDataFromRadio.Text = "FROM Radio: "
		Me.lblBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'GroupBoxRDWR_REG
		'
		Me.GroupBoxRDWR_REG.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGRegistryHandle)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGData)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGData)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGKey)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGKey)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGPath)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGPath)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGDataType)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGSubAction)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.ButtonRDWR_REG)
		Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGAction)
		Me.GroupBoxRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxRDWR_REG.Location = New System.Drawing.Point(2, 0)
		Me.GroupBoxRDWR_REG.Name = "GroupBoxRDWR_REG"
		Me.GroupBoxRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxRDWR_REG.Size = New System.Drawing.Size(452, 153)
		Me.GroupBoxRDWR_REG.TabIndex = 119
		Me.GroupBoxRDWR_REG.TabStop = False
		Me.GroupBoxRDWR_REG.Text = "RDWR_REG"
		'
		'ComboBoxRDWR_REGRegistryHandle
		'
		Me.ComboBoxRDWR_REGRegistryHandle.Items.AddRange(New Object() {"00 - HKEY_CLASSES_ROOT", "01 - HKEY_CURRENT_USER", "02 - HKEY_LOCAL_MACHINE", "03 - HKEY_USERS"})
		Me.ComboBoxRDWR_REGRegistryHandle.Location = New System.Drawing.Point(8, 87)
		Me.ComboBoxRDWR_REGRegistryHandle.Name = "ComboBoxRDWR_REGRegistryHandle"
		Me.ComboBoxRDWR_REGRegistryHandle.Size = New System.Drawing.Size(184, 21)
		Me.ComboBoxRDWR_REGRegistryHandle.TabIndex = 91
		Me.ComboBoxRDWR_REGRegistryHandle.Text = "Select Registry Handle"
		'
		'TextBoxRDWR_REGData
		'
		Me.TextBoxRDWR_REGData.AcceptsReturn = True
		Me.TextBoxRDWR_REGData.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxRDWR_REGData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxRDWR_REGData.Enabled = False
		Me.TextBoxRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxRDWR_REGData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxRDWR_REGData.Location = New System.Drawing.Point(271, 64)
		Me.TextBoxRDWR_REGData.MaxLength = 0
		Me.TextBoxRDWR_REGData.Name = "TextBoxRDWR_REGData"
		Me.TextBoxRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxRDWR_REGData.Size = New System.Drawing.Size(168, 20)
		Me.TextBoxRDWR_REGData.TabIndex = 89
		'
		'LabelRDWR_REGData
		'
		Me.LabelRDWR_REGData.BackColor = System.Drawing.SystemColors.Control
		Me.LabelRDWR_REGData.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelRDWR_REGData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelRDWR_REGData.Location = New System.Drawing.Point(223, 56)
		Me.LabelRDWR_REGData.Name = "LabelRDWR_REGData"
		Me.LabelRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelRDWR_REGData.Size = New System.Drawing.Size(40, 32)
		Me.LabelRDWR_REGData.TabIndex = 90
		Me.LabelRDWR_REGData.Text = "Data:"
		Me.LabelRDWR_REGData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxRDWR_REGKey
		'
		Me.TextBoxRDWR_REGKey.AcceptsReturn = True
		Me.TextBoxRDWR_REGKey.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxRDWR_REGKey.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxRDWR_REGKey.Location = New System.Drawing.Point(271, 40)
		Me.TextBoxRDWR_REGKey.MaxLength = 0
		Me.TextBoxRDWR_REGKey.Name = "TextBoxRDWR_REGKey"
		Me.TextBoxRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxRDWR_REGKey.Size = New System.Drawing.Size(168, 20)
		Me.TextBoxRDWR_REGKey.TabIndex = 87
		Me.TextBoxRDWR_REGKey.Text = "REG_NAME"
		'
		'LabelRDWR_REGKey
		'
		Me.LabelRDWR_REGKey.BackColor = System.Drawing.SystemColors.Control
		Me.LabelRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelRDWR_REGKey.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelRDWR_REGKey.Location = New System.Drawing.Point(223, 40)
		Me.LabelRDWR_REGKey.Name = "LabelRDWR_REGKey"
		Me.LabelRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelRDWR_REGKey.Size = New System.Drawing.Size(40, 16)
		Me.LabelRDWR_REGKey.TabIndex = 88
		Me.LabelRDWR_REGKey.Text = "Key:"
		Me.LabelRDWR_REGKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxRDWR_REGPath
		'
		Me.TextBoxRDWR_REGPath.AcceptsReturn = True
		Me.TextBoxRDWR_REGPath.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxRDWR_REGPath.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxRDWR_REGPath.Location = New System.Drawing.Point(271, 16)
		Me.TextBoxRDWR_REGPath.MaxLength = 0
		Me.TextBoxRDWR_REGPath.Name = "TextBoxRDWR_REGPath"
		Me.TextBoxRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxRDWR_REGPath.Size = New System.Drawing.Size(168, 20)
		Me.TextBoxRDWR_REGPath.TabIndex = 85
		Me.TextBoxRDWR_REGPath.Text = "\SOFTWARE\Config\General"
		'
		'LabelRDWR_REGPath
		'
		Me.LabelRDWR_REGPath.BackColor = System.Drawing.SystemColors.Control
		Me.LabelRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelRDWR_REGPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelRDWR_REGPath.Location = New System.Drawing.Point(223, 16)
		Me.LabelRDWR_REGPath.Name = "LabelRDWR_REGPath"
		Me.LabelRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelRDWR_REGPath.Size = New System.Drawing.Size(40, 16)
		Me.LabelRDWR_REGPath.TabIndex = 86
		Me.LabelRDWR_REGPath.Text = "Path:"
		Me.LabelRDWR_REGPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ComboBoxRDWR_REGDataType
		'
		Me.ComboBoxRDWR_REGDataType.Enabled = False
		Me.ComboBoxRDWR_REGDataType.Items.AddRange(New Object() {"00 - REG_BINARY", "01 - REG_DWORD", "02 - REG_DWORD_LITTLE_ENDIAN", "03 - REG_DWORD_BIG_ENDIAN", "04 - REG_EXPAND_SIZ", "05 - REG_LINK", "06 - REG_MULTI_SZ", "07 - REG_NONE", "08 - REG_RESOURCE_LIST", "09 - REG_SZ"})
		Me.ComboBoxRDWR_REGDataType.Location = New System.Drawing.Point(8, 111)
		Me.ComboBoxRDWR_REGDataType.Name = "ComboBoxRDWR_REGDataType"
		Me.ComboBoxRDWR_REGDataType.Size = New System.Drawing.Size(184, 21)
		Me.ComboBoxRDWR_REGDataType.TabIndex = 84
		Me.ComboBoxRDWR_REGDataType.Text = "Select Data Type"
		'
		'GroupBoxRDWR_REGSubAction
		'
		Me.GroupBoxRDWR_REGSubAction.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionExisting)
		Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionNew)
		Me.GroupBoxRDWR_REGSubAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxRDWR_REGSubAction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxRDWR_REGSubAction.Location = New System.Drawing.Point(72, 16)
		Me.GroupBoxRDWR_REGSubAction.Name = "GroupBoxRDWR_REGSubAction"
		Me.GroupBoxRDWR_REGSubAction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxRDWR_REGSubAction.Size = New System.Drawing.Size(80, 57)
		Me.GroupBoxRDWR_REGSubAction.TabIndex = 83
		Me.GroupBoxRDWR_REGSubAction.TabStop = False
		Me.GroupBoxRDWR_REGSubAction.Text = "Sub Action"
		'
		'RadioButtonRDWR_REGSubActionExisting
		'
		Me.RadioButtonRDWR_REGSubActionExisting.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonRDWR_REGSubActionExisting.Checked = True
		Me.RadioButtonRDWR_REGSubActionExisting.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonRDWR_REGSubActionExisting.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonRDWR_REGSubActionExisting.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonRDWR_REGSubActionExisting.Location = New System.Drawing.Point(8, 32)
		Me.RadioButtonRDWR_REGSubActionExisting.Name = "RadioButtonRDWR_REGSubActionExisting"
		Me.RadioButtonRDWR_REGSubActionExisting.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonRDWR_REGSubActionExisting.Size = New System.Drawing.Size(64, 17)
		Me.RadioButtonRDWR_REGSubActionExisting.TabIndex = 85
		Me.RadioButtonRDWR_REGSubActionExisting.TabStop = True
		Me.RadioButtonRDWR_REGSubActionExisting.Text = "Existing"
		Me.RadioButtonRDWR_REGSubActionExisting.UseVisualStyleBackColor = False
		'
		'RadioButtonRDWR_REGSubActionNew
		'
		Me.RadioButtonRDWR_REGSubActionNew.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonRDWR_REGSubActionNew.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonRDWR_REGSubActionNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonRDWR_REGSubActionNew.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonRDWR_REGSubActionNew.Location = New System.Drawing.Point(8, 16)
		Me.RadioButtonRDWR_REGSubActionNew.Name = "RadioButtonRDWR_REGSubActionNew"
		Me.RadioButtonRDWR_REGSubActionNew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonRDWR_REGSubActionNew.Size = New System.Drawing.Size(49, 17)
		Me.RadioButtonRDWR_REGSubActionNew.TabIndex = 84
		Me.RadioButtonRDWR_REGSubActionNew.Text = "New"
		Me.RadioButtonRDWR_REGSubActionNew.UseVisualStyleBackColor = False
		'
		'ButtonRDWR_REG
		'
		Me.ButtonRDWR_REG.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonRDWR_REG.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonRDWR_REG.Location = New System.Drawing.Point(304, 111)
		Me.ButtonRDWR_REG.Name = "ButtonRDWR_REG"
		Me.ButtonRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonRDWR_REG.Size = New System.Drawing.Size(57, 19)
		Me.ButtonRDWR_REG.TabIndex = 79
		Me.ButtonRDWR_REG.Text = "Execute"
		Me.ButtonRDWR_REG.UseVisualStyleBackColor = False
		'
		'GroupBoxRDWR_REGAction
		'
		Me.GroupBoxRDWR_REGAction.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionWrite)
		Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionRead)
		Me.GroupBoxRDWR_REGAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxRDWR_REGAction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxRDWR_REGAction.Location = New System.Drawing.Point(8, 16)
		Me.GroupBoxRDWR_REGAction.Name = "GroupBoxRDWR_REGAction"
		Me.GroupBoxRDWR_REGAction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxRDWR_REGAction.Size = New System.Drawing.Size(64, 57)
		Me.GroupBoxRDWR_REGAction.TabIndex = 76
		Me.GroupBoxRDWR_REGAction.TabStop = False
		Me.GroupBoxRDWR_REGAction.Text = "Action"
		'
		'RadioButtonRDWR_REGActionWrite
		'
		Me.RadioButtonRDWR_REGActionWrite.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonRDWR_REGActionWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonRDWR_REGActionWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonRDWR_REGActionWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonRDWR_REGActionWrite.Location = New System.Drawing.Point(8, 32)
		Me.RadioButtonRDWR_REGActionWrite.Name = "RadioButtonRDWR_REGActionWrite"
		Me.RadioButtonRDWR_REGActionWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonRDWR_REGActionWrite.Size = New System.Drawing.Size(48, 17)
		Me.RadioButtonRDWR_REGActionWrite.TabIndex = 78
		Me.RadioButtonRDWR_REGActionWrite.TabStop = True
		Me.RadioButtonRDWR_REGActionWrite.Text = "Write"
		Me.RadioButtonRDWR_REGActionWrite.UseVisualStyleBackColor = False
		'
		'RadioButtonRDWR_REGActionRead
		'
		Me.RadioButtonRDWR_REGActionRead.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonRDWR_REGActionRead.Checked = True
		Me.RadioButtonRDWR_REGActionRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonRDWR_REGActionRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonRDWR_REGActionRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonRDWR_REGActionRead.Location = New System.Drawing.Point(8, 16)
		Me.RadioButtonRDWR_REGActionRead.Name = "RadioButtonRDWR_REGActionRead"
		Me.RadioButtonRDWR_REGActionRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonRDWR_REGActionRead.Size = New System.Drawing.Size(50, 17)
		Me.RadioButtonRDWR_REGActionRead.TabIndex = 77
		Me.RadioButtonRDWR_REGActionRead.TabStop = True
		Me.RadioButtonRDWR_REGActionRead.Text = "Read"
		Me.RadioButtonRDWR_REGActionRead.UseVisualStyleBackColor = False
		'
		'frmTstDisp
		'
		Me.frmTstDisp.BackColor = System.Drawing.SystemColors.Control
		Me.frmTstDisp.Controls.Add(Me.GroupBoxDisplayColor)
		Me.frmTstDisp.Controls.Add(Me.GroupBoxDisplayImage)
		Me.frmTstDisp.Controls.Add(Me.GroupBoxDisplayPattern)
		Me.frmTstDisp.Controls.Add(Me.GroupBoxShiftPattern)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispExternal)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
		Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
		Me.frmTstDisp.Controls.Add(Me.cmdTST_DISPFLOnFull)
		Me.frmTstDisp.Controls.Add(Me.cmdTST_DISPFLOff)
		Me.frmTstDisp.Controls.Add(Me.cmdTST_DISPEnable)
		Me.frmTstDisp.Controls.Add(Me.cmdTST_DISPDisable)
		Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
		Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
		Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
		Me.frmTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTstDisp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTstDisp.Location = New System.Drawing.Point(622, 0)
		Me.frmTstDisp.Name = "frmTstDisp"
		Me.frmTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTstDisp.Size = New System.Drawing.Size(289, 345)
		Me.frmTstDisp.TabIndex = 120
		Me.frmTstDisp.TabStop = False
		Me.frmTstDisp.Text = "TST_DISP"
		'
		'GroupBoxDisplayColor
		'
		Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorColor)
		Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorColor)
		Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCY)
		Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCY)
		Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorLRCX)
		Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorLRCX)
		Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCY)
		Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCY)
		Me.GroupBoxDisplayColor.Controls.Add(Me.TextBoxDisplayColorULCX)
		Me.GroupBoxDisplayColor.Controls.Add(Me.LabelDisplayColorULCX)
		Me.GroupBoxDisplayColor.Controls.Add(Me.ButtonDisplayColor)
		Me.GroupBoxDisplayColor.Location = New System.Drawing.Point(184, 192)
		Me.GroupBoxDisplayColor.Name = "GroupBoxDisplayColor"
		Me.GroupBoxDisplayColor.Size = New System.Drawing.Size(99, 150)
		Me.GroupBoxDisplayColor.TabIndex = 66
		Me.GroupBoxDisplayColor.TabStop = False
		Me.GroupBoxDisplayColor.Text = "Display Color"
		'
		'TextBoxDisplayColorColor
		'
		Me.TextBoxDisplayColorColor.Location = New System.Drawing.Point(29, 103)
		Me.TextBoxDisplayColorColor.Name = "TextBoxDisplayColorColor"
		Me.TextBoxDisplayColorColor.Size = New System.Drawing.Size(37, 18)
		Me.TextBoxDisplayColorColor.TabIndex = 78
		Me.TextBoxDisplayColorColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayColorColor
		'
		Me.LabelDisplayColorColor.Location = New System.Drawing.Point(9, 87)
		Me.LabelDisplayColorColor.Name = "LabelDisplayColorColor"
		Me.LabelDisplayColorColor.Size = New System.Drawing.Size(66, 16)
		Me.LabelDisplayColorColor.TabIndex = 77
		Me.LabelDisplayColorColor.Text = "Color (Hex)"
		Me.LabelDisplayColorColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxDisplayColorLRCY
		'
		Me.TextBoxDisplayColorLRCY.Location = New System.Drawing.Point(49, 68)
		Me.TextBoxDisplayColorLRCY.Name = "TextBoxDisplayColorLRCY"
		Me.TextBoxDisplayColorLRCY.Size = New System.Drawing.Size(37, 18)
		Me.TextBoxDisplayColorLRCY.TabIndex = 76
		Me.TextBoxDisplayColorLRCY.Text = "220"
		Me.TextBoxDisplayColorLRCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayColorLRCY
		'
		Me.LabelDisplayColorLRCY.Location = New System.Drawing.Point(49, 52)
		Me.LabelDisplayColorLRCY.Name = "LabelDisplayColorLRCY"
		Me.LabelDisplayColorLRCY.Size = New System.Drawing.Size(37, 16)
		Me.LabelDisplayColorLRCY.TabIndex = 75
		Me.LabelDisplayColorLRCY.Text = "LRC Y"
		Me.LabelDisplayColorLRCY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxDisplayColorLRCX
		'
		Me.TextBoxDisplayColorLRCX.Location = New System.Drawing.Point(6, 68)
		Me.TextBoxDisplayColorLRCX.Name = "TextBoxDisplayColorLRCX"
		Me.TextBoxDisplayColorLRCX.Size = New System.Drawing.Size(37, 18)
		Me.TextBoxDisplayColorLRCX.TabIndex = 74
		Me.TextBoxDisplayColorLRCX.Text = "176"
		Me.TextBoxDisplayColorLRCX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayColorLRCX
		'
		Me.LabelDisplayColorLRCX.Location = New System.Drawing.Point(6, 52)
		Me.LabelDisplayColorLRCX.Name = "LabelDisplayColorLRCX"
		Me.LabelDisplayColorLRCX.Size = New System.Drawing.Size(37, 16)
		Me.LabelDisplayColorLRCX.TabIndex = 73
		Me.LabelDisplayColorLRCX.Text = "LRC X"
		Me.LabelDisplayColorLRCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxDisplayColorULCY
		'
		Me.TextBoxDisplayColorULCY.Location = New System.Drawing.Point(49, 30)
		Me.TextBoxDisplayColorULCY.Name = "TextBoxDisplayColorULCY"
		Me.TextBoxDisplayColorULCY.Size = New System.Drawing.Size(37, 18)
		Me.TextBoxDisplayColorULCY.TabIndex = 72
		Me.TextBoxDisplayColorULCY.Text = "1"
		Me.TextBoxDisplayColorULCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayColorULCY
		'
		Me.LabelDisplayColorULCY.Location = New System.Drawing.Point(49, 14)
		Me.LabelDisplayColorULCY.Name = "LabelDisplayColorULCY"
		Me.LabelDisplayColorULCY.Size = New System.Drawing.Size(37, 16)
		Me.LabelDisplayColorULCY.TabIndex = 71
		Me.LabelDisplayColorULCY.Text = "ULC Y"
		Me.LabelDisplayColorULCY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxDisplayColorULCX
		'
		Me.TextBoxDisplayColorULCX.Location = New System.Drawing.Point(6, 30)
		Me.TextBoxDisplayColorULCX.Name = "TextBoxDisplayColorULCX"
		Me.TextBoxDisplayColorULCX.Size = New System.Drawing.Size(37, 18)
		Me.TextBoxDisplayColorULCX.TabIndex = 70
		Me.TextBoxDisplayColorULCX.Text = "1"
		Me.TextBoxDisplayColorULCX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayColorULCX
		'
		Me.LabelDisplayColorULCX.Location = New System.Drawing.Point(6, 14)
		Me.LabelDisplayColorULCX.Name = "LabelDisplayColorULCX"
		Me.LabelDisplayColorULCX.Size = New System.Drawing.Size(37, 16)
		Me.LabelDisplayColorULCX.TabIndex = 69
		Me.LabelDisplayColorULCX.Text = "ULC X"
		Me.LabelDisplayColorULCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ButtonDisplayColor
		'
		Me.ButtonDisplayColor.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDisplayColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDisplayColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDisplayColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDisplayColor.Location = New System.Drawing.Point(19, 126)
		Me.ButtonDisplayColor.Name = "ButtonDisplayColor"
		Me.ButtonDisplayColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDisplayColor.Size = New System.Drawing.Size(56, 21)
		Me.ButtonDisplayColor.TabIndex = 67
		Me.ButtonDisplayColor.Text = "Execute"
		Me.ButtonDisplayColor.UseVisualStyleBackColor = False
		'
		'GroupBoxDisplayImage
		'
		Me.GroupBoxDisplayImage.Controls.Add(Me.TextBoxDisplayImageFilename)
		Me.GroupBoxDisplayImage.Controls.Add(Me.LabelDisplayImageFileName)
		Me.GroupBoxDisplayImage.Controls.Add(Me.ButtonDisplayImage)
		Me.GroupBoxDisplayImage.Location = New System.Drawing.Point(6, 283)
		Me.GroupBoxDisplayImage.Name = "GroupBoxDisplayImage"
		Me.GroupBoxDisplayImage.Size = New System.Drawing.Size(177, 54)
		Me.GroupBoxDisplayImage.TabIndex = 65
		Me.GroupBoxDisplayImage.TabStop = False
		Me.GroupBoxDisplayImage.Text = "Display Image"
		'
		'TextBoxDisplayImageFilename
		'
		Me.TextBoxDisplayImageFilename.Location = New System.Drawing.Point(6, 30)
		Me.TextBoxDisplayImageFilename.Name = "TextBoxDisplayImageFilename"
		Me.TextBoxDisplayImageFilename.Size = New System.Drawing.Size(108, 18)
		Me.TextBoxDisplayImageFilename.TabIndex = 70
		Me.TextBoxDisplayImageFilename.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayImageFileName
		'
		Me.LabelDisplayImageFileName.Location = New System.Drawing.Point(6, 14)
		Me.LabelDisplayImageFileName.Name = "LabelDisplayImageFileName"
		Me.LabelDisplayImageFileName.Size = New System.Drawing.Size(95, 16)
		Me.LabelDisplayImageFileName.TabIndex = 69
		Me.LabelDisplayImageFileName.Text = "Filename: (ASCII)"
		Me.LabelDisplayImageFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ButtonDisplayImage
		'
		Me.ButtonDisplayImage.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDisplayImage.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDisplayImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDisplayImage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDisplayImage.Location = New System.Drawing.Point(116, 21)
		Me.ButtonDisplayImage.Name = "ButtonDisplayImage"
		Me.ButtonDisplayImage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDisplayImage.Size = New System.Drawing.Size(56, 21)
		Me.ButtonDisplayImage.TabIndex = 67
		Me.ButtonDisplayImage.Text = "Execute"
		Me.ButtonDisplayImage.UseVisualStyleBackColor = False
		'
		'GroupBoxDisplayPattern
		'
		Me.GroupBoxDisplayPattern.Controls.Add(Me.TextBoxDisplayPatternData)
		Me.GroupBoxDisplayPattern.Controls.Add(Me.LabelDisplayPatternData)
		Me.GroupBoxDisplayPattern.Controls.Add(Me.ButtonDisplayPattern)
		Me.GroupBoxDisplayPattern.Location = New System.Drawing.Point(6, 224)
		Me.GroupBoxDisplayPattern.Name = "GroupBoxDisplayPattern"
		Me.GroupBoxDisplayPattern.Size = New System.Drawing.Size(177, 54)
		Me.GroupBoxDisplayPattern.TabIndex = 64
		Me.GroupBoxDisplayPattern.TabStop = False
		Me.GroupBoxDisplayPattern.Text = "Display Pattern"
		'
		'TextBoxDisplayPatternData
		'
		Me.TextBoxDisplayPatternData.Location = New System.Drawing.Point(6, 30)
		Me.TextBoxDisplayPatternData.Name = "TextBoxDisplayPatternData"
		Me.TextBoxDisplayPatternData.Size = New System.Drawing.Size(108, 18)
		Me.TextBoxDisplayPatternData.TabIndex = 70
		Me.TextBoxDisplayPatternData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelDisplayPatternData
		'
		Me.LabelDisplayPatternData.Location = New System.Drawing.Point(6, 14)
		Me.LabelDisplayPatternData.Name = "LabelDisplayPatternData"
		Me.LabelDisplayPatternData.Size = New System.Drawing.Size(56, 16)
		Me.LabelDisplayPatternData.TabIndex = 69
		Me.LabelDisplayPatternData.Text = "Data:"
		Me.LabelDisplayPatternData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ButtonDisplayPattern
		'
		Me.ButtonDisplayPattern.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDisplayPattern.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDisplayPattern.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDisplayPattern.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDisplayPattern.Location = New System.Drawing.Point(116, 21)
		Me.ButtonDisplayPattern.Name = "ButtonDisplayPattern"
		Me.ButtonDisplayPattern.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDisplayPattern.Size = New System.Drawing.Size(56, 21)
		Me.ButtonDisplayPattern.TabIndex = 67
		Me.ButtonDisplayPattern.Text = "Execute"
		Me.ButtonDisplayPattern.UseVisualStyleBackColor = False
		'
		'GroupBoxShiftPattern
		'
		Me.GroupBoxShiftPattern.Controls.Add(Me.TextBoxTST_DISPShiftPeriod)
		Me.GroupBoxShiftPattern.Controls.Add(Me.LabelTST_DISPShiftPeriod)
		Me.GroupBoxShiftPattern.Controls.Add(Me.ComboBoxTST_DISPShift)
		Me.GroupBoxShiftPattern.Controls.Add(Me.ButtonTST_DISPShift)
		Me.GroupBoxShiftPattern.Controls.Add(Me.TextBoxTST_DISPShiftNumPixels)
		Me.GroupBoxShiftPattern.Controls.Add(Me.LabelTST_DISPShiftNumPixels)
		Me.GroupBoxShiftPattern.Location = New System.Drawing.Point(163, 67)
		Me.GroupBoxShiftPattern.Name = "GroupBoxShiftPattern"
		Me.GroupBoxShiftPattern.Size = New System.Drawing.Size(120, 112)
		Me.GroupBoxShiftPattern.TabIndex = 63
		Me.GroupBoxShiftPattern.TabStop = False
		Me.GroupBoxShiftPattern.Text = "Shift Pattern"
		'
		'TextBoxTST_DISPShiftPeriod
		'
		Me.TextBoxTST_DISPShiftPeriod.Location = New System.Drawing.Point(72, 64)
		Me.TextBoxTST_DISPShiftPeriod.Name = "TextBoxTST_DISPShiftPeriod"
		Me.TextBoxTST_DISPShiftPeriod.Size = New System.Drawing.Size(40, 18)
		Me.TextBoxTST_DISPShiftPeriod.TabIndex = 70
		Me.TextBoxTST_DISPShiftPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelTST_DISPShiftPeriod
		'
		Me.LabelTST_DISPShiftPeriod.Location = New System.Drawing.Point(8, 64)
		Me.LabelTST_DISPShiftPeriod.Name = "LabelTST_DISPShiftPeriod"
		Me.LabelTST_DISPShiftPeriod.Size = New System.Drawing.Size(56, 16)
		Me.LabelTST_DISPShiftPeriod.TabIndex = 69
		Me.LabelTST_DISPShiftPeriod.Text = "Period:"
		Me.LabelTST_DISPShiftPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ComboBoxTST_DISPShift
		'
		Me.ComboBoxTST_DISPShift.Items.AddRange(New Object() {"04 - Shift Left", "05 - Shift Right", "06 - Shift Up", "07 - Shift Down", "08 - Stop Shift"})
		Me.ComboBoxTST_DISPShift.Location = New System.Drawing.Point(8, 16)
		Me.ComboBoxTST_DISPShift.Name = "ComboBoxTST_DISPShift"
		Me.ComboBoxTST_DISPShift.Size = New System.Drawing.Size(105, 21)
		Me.ComboBoxTST_DISPShift.TabIndex = 68
		'
		'ButtonTST_DISPShift
		'
		Me.ButtonTST_DISPShift.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonTST_DISPShift.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonTST_DISPShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonTST_DISPShift.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonTST_DISPShift.Location = New System.Drawing.Point(56, 88)
		Me.ButtonTST_DISPShift.Name = "ButtonTST_DISPShift"
		Me.ButtonTST_DISPShift.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonTST_DISPShift.Size = New System.Drawing.Size(31, 21)
		Me.ButtonTST_DISPShift.TabIndex = 67
		Me.ButtonTST_DISPShift.Text = "Set"
		Me.ButtonTST_DISPShift.UseVisualStyleBackColor = False
		'
		'TextBoxTST_DISPShiftNumPixels
		'
		Me.TextBoxTST_DISPShiftNumPixels.Location = New System.Drawing.Point(72, 40)
		Me.TextBoxTST_DISPShiftNumPixels.Name = "TextBoxTST_DISPShiftNumPixels"
		Me.TextBoxTST_DISPShiftNumPixels.Size = New System.Drawing.Size(40, 18)
		Me.TextBoxTST_DISPShiftNumPixels.TabIndex = 66
		Me.TextBoxTST_DISPShiftNumPixels.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelTST_DISPShiftNumPixels
		'
		Me.LabelTST_DISPShiftNumPixels.Location = New System.Drawing.Point(8, 40)
		Me.LabelTST_DISPShiftNumPixels.Name = "LabelTST_DISPShiftNumPixels"
		Me.LabelTST_DISPShiftNumPixels.Size = New System.Drawing.Size(56, 16)
		Me.LabelTST_DISPShiftNumPixels.TabIndex = 65
		Me.LabelTST_DISPShiftNumPixels.Text = "# Pixels:"
		Me.LabelTST_DISPShiftNumPixels.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'cmdSetTstDispExternal
		'
		Me.cmdSetTstDispExternal.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetTstDispExternal.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetTstDispExternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetTstDispExternal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetTstDispExternal.Location = New System.Drawing.Point(8, 106)
		Me.cmdSetTstDispExternal.Name = "cmdSetTstDispExternal"
		Me.cmdSetTstDispExternal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetTstDispExternal.Size = New System.Drawing.Size(73, 21)
		Me.cmdSetTstDispExternal.TabIndex = 21
		Me.cmdSetTstDispExternal.Text = "External"
		Me.cmdSetTstDispExternal.UseVisualStyleBackColor = False
		'
		'cmdSetTstDispCLI
		'
		Me.cmdSetTstDispCLI.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetTstDispCLI.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetTstDispCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetTstDispCLI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(8, 86)
		Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
		Me.cmdSetTstDispCLI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(73, 21)
		Me.cmdSetTstDispCLI.TabIndex = 20
		Me.cmdSetTstDispCLI.Text = "CLI"
		Me.cmdSetTstDispCLI.UseVisualStyleBackColor = False
		'
		'cmdSetTstDispMain
		'
		Me.cmdSetTstDispMain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetTstDispMain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetTstDispMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetTstDispMain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetTstDispMain.Location = New System.Drawing.Point(8, 66)
		Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
		Me.cmdSetTstDispMain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetTstDispMain.Size = New System.Drawing.Size(73, 21)
		Me.cmdSetTstDispMain.TabIndex = 19
		Me.cmdSetTstDispMain.Text = "Main"
		Me.cmdSetTstDispMain.UseVisualStyleBackColor = False
		'
		'cmdTST_DISPFLOnFull
		'
		Me.cmdTST_DISPFLOnFull.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTST_DISPFLOnFull.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTST_DISPFLOnFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTST_DISPFLOnFull.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTST_DISPFLOnFull.Location = New System.Drawing.Point(84, 131)
		Me.cmdTST_DISPFLOnFull.Name = "cmdTST_DISPFLOnFull"
		Me.cmdTST_DISPFLOnFull.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTST_DISPFLOnFull.Size = New System.Drawing.Size(73, 21)
		Me.cmdTST_DISPFLOnFull.TabIndex = 10
		Me.cmdTST_DISPFLOnFull.Text = "FL On-Full"
		Me.cmdTST_DISPFLOnFull.UseVisualStyleBackColor = False
		'
		'cmdTST_DISPFLOff
		'
		Me.cmdTST_DISPFLOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTST_DISPFLOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTST_DISPFLOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTST_DISPFLOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTST_DISPFLOff.Location = New System.Drawing.Point(84, 111)
		Me.cmdTST_DISPFLOff.Name = "cmdTST_DISPFLOff"
		Me.cmdTST_DISPFLOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTST_DISPFLOff.Size = New System.Drawing.Size(73, 21)
		Me.cmdTST_DISPFLOff.TabIndex = 9
		Me.cmdTST_DISPFLOff.Text = "FL Off"
		Me.cmdTST_DISPFLOff.UseVisualStyleBackColor = False
		'
		'cmdTST_DISPEnable
		'
		Me.cmdTST_DISPEnable.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTST_DISPEnable.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTST_DISPEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTST_DISPEnable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTST_DISPEnable.Location = New System.Drawing.Point(84, 87)
		Me.cmdTST_DISPEnable.Name = "cmdTST_DISPEnable"
		Me.cmdTST_DISPEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTST_DISPEnable.Size = New System.Drawing.Size(73, 21)
		Me.cmdTST_DISPEnable.TabIndex = 8
		Me.cmdTST_DISPEnable.Text = "Enable"
		Me.cmdTST_DISPEnable.UseVisualStyleBackColor = False
		'
		'cmdTST_DISPDisable
		'
		Me.cmdTST_DISPDisable.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTST_DISPDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTST_DISPDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTST_DISPDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTST_DISPDisable.Location = New System.Drawing.Point(84, 67)
		Me.cmdTST_DISPDisable.Name = "cmdTST_DISPDisable"
		Me.cmdTST_DISPDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTST_DISPDisable.Size = New System.Drawing.Size(73, 21)
		Me.cmdTST_DISPDisable.TabIndex = 7
		Me.cmdTST_DISPDisable.Text = "Disable"
		Me.cmdTST_DISPDisable.UseVisualStyleBackColor = False
		'
		'cmdGetDisplayConfig
		'
		Me.cmdGetDisplayConfig.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetDisplayConfig.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetDisplayConfig.Location = New System.Drawing.Point(6, 16)
		Me.cmdGetDisplayConfig.Name = "cmdGetDisplayConfig"
		Me.cmdGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetDisplayConfig.Size = New System.Drawing.Size(100, 21)
		Me.cmdGetDisplayConfig.TabIndex = 4
		Me.cmdGetDisplayConfig.Text = "Get Display Config"
		Me.cmdGetDisplayConfig.UseVisualStyleBackColor = False
		'
		'txtGetDisplayConfig
		'
		Me.txtGetDisplayConfig.AcceptsReturn = True
		Me.txtGetDisplayConfig.BackColor = System.Drawing.SystemColors.Window
		Me.txtGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGetDisplayConfig.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGetDisplayConfig.Location = New System.Drawing.Point(6, 40)
		Me.txtGetDisplayConfig.MaxLength = 0
		Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
		Me.txtGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGetDisplayConfig.Size = New System.Drawing.Size(273, 20)
		Me.txtGetDisplayConfig.TabIndex = 3
		'
		'frmTstDispPixels
		'
		Me.frmTstDispPixels.BackColor = System.Drawing.SystemColors.Control
		Me.frmTstDispPixels.Controls.Add(Me.ComboTstDisp)
		Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispPreset)
		Me.frmTstDispPixels.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTstDispPixels.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTstDispPixels.Location = New System.Drawing.Point(6, 152)
		Me.frmTstDispPixels.Name = "frmTstDispPixels"
		Me.frmTstDispPixels.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTstDispPixels.Size = New System.Drawing.Size(156, 64)
		Me.frmTstDispPixels.TabIndex = 1
		Me.frmTstDispPixels.TabStop = False
		Me.frmTstDispPixels.Text = "Pre Defined"
		'
		'ComboTstDisp
		'
		Me.ComboTstDisp.BackColor = System.Drawing.SystemColors.Window
		Me.ComboTstDisp.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboTstDisp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboTstDisp.Items.AddRange(New Object() {"00 - All Pixels Off", "01 - All Pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Border Pixels", "05 - Gray Scale", "06 - Horizontal Zebra", "07 - Vertical Zebra", "08 - 16 color strip", "09 - White Screen", "0A - Black Screen", "0B - Red Screen", "0C - Blue Screen", "0D - Green Screen", "0E - Eight Color Box"})
		Me.ComboTstDisp.Location = New System.Drawing.Point(2, 14)
		Me.ComboTstDisp.Name = "ComboTstDisp"
		Me.ComboTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboTstDisp.Size = New System.Drawing.Size(149, 21)
		Me.ComboTstDisp.TabIndex = 6
		Me.ComboTstDisp.Text = "Select"
		'
		'cmdTstDispPreset
		'
		Me.cmdTstDispPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTstDispPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTstDispPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTstDispPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTstDispPreset.Location = New System.Drawing.Point(44, 36)
		Me.cmdTstDispPreset.Name = "cmdTstDispPreset"
		Me.cmdTstDispPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTstDispPreset.Size = New System.Drawing.Size(31, 21)
		Me.cmdTstDispPreset.TabIndex = 2
		Me.cmdTstDispPreset.Text = "Set"
		Me.cmdTstDispPreset.UseVisualStyleBackColor = False
		'
		'frmAD
		'
		Me.frmAD.BackColor = System.Drawing.SystemColors.Control
		Me.frmAD.Controls.Add(Me.ComboAD)
		Me.frmAD.Controls.Add(Me.cmdAD)
		Me.frmAD.Controls.Add(Me.txtADData)
		Me.frmAD.Controls.Add(Me.lblADData)
		Me.frmAD.Controls.Add(Me.lblADParameter)
		Me.frmAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmAD.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmAD.Location = New System.Drawing.Point(284, 156)
		Me.frmAD.Name = "frmAD"
		Me.frmAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmAD.Size = New System.Drawing.Size(264, 103)
		Me.frmAD.TabIndex = 121
		Me.frmAD.TabStop = False
		Me.frmAD.Text = "A/D"
		'
		'ComboAD
		'
		Me.ComboAD.BackColor = System.Drawing.SystemColors.Window
		Me.ComboAD.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboAD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboAD.Items.AddRange(New Object() {"99 - (Manual Entry)", "0A - B+ Sense", "0B - Phased B+ Sense", "0C - Batt Sense", "0D - Phased Batt Sense", "0E - Lithium Cell", "10 - MPB Sense", "11 - Phased MPB Sense", "12 - BATT_THERM", "13 - Phased BATT_THERM", "14 - CG_DF1,2", "16 - BATT_FDBK", "18 - DSC_EN_OUT", "1A - DOWNLINK", "1C - AD9", "1E - Touch Screen X1", "20 - Touch Screen X2", "22 - Touch Screen Y1", "24 - Touch Screen Y2", "26 - REF_REG", "27 - Phased REF_REG", "28 - AD1", "29 - Phased AD1", "30 - Ambient Light Sensor", "31 - Phased Ambient Light Sensor", "32 - Current Sense Charge", "34 - Current Sense Discharge", "FF - ALL Parameters"})
		Me.ComboAD.Location = New System.Drawing.Point(88, 19)
		Me.ComboAD.Name = "ComboAD"
		Me.ComboAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboAD.Size = New System.Drawing.Size(170, 21)
		Me.ComboAD.TabIndex = 11
		Me.ComboAD.Text = "Select AD Parameter"
		'
		'cmdAD
		'
		Me.cmdAD.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAD.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAD.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAD.Location = New System.Drawing.Point(124, 71)
		Me.cmdAD.Name = "cmdAD"
		Me.cmdAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAD.Size = New System.Drawing.Size(54, 21)
		Me.cmdAD.TabIndex = 10
		Me.cmdAD.Text = "Execute"
		Me.cmdAD.UseVisualStyleBackColor = False
		'
		'txtADData
		'
		Me.txtADData.AcceptsReturn = True
		Me.txtADData.BackColor = System.Drawing.SystemColors.Window
		Me.txtADData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtADData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtADData.Location = New System.Drawing.Point(88, 46)
		Me.txtADData.MaxLength = 0
		Me.txtADData.Name = "txtADData"
		Me.txtADData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtADData.Size = New System.Drawing.Size(170, 20)
		Me.txtADData.TabIndex = 9
		'
		'lblADData
		'
		Me.lblADData.BackColor = System.Drawing.SystemColors.Control
		Me.lblADData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADData.Location = New System.Drawing.Point(42, 48)
		Me.lblADData.Name = "lblADData"
		Me.lblADData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADData.Size = New System.Drawing.Size(38, 17)
		Me.lblADData.TabIndex = 13
		Me.lblADData.Text = "Data:"
		Me.lblADData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblADParameter
		'
		Me.lblADParameter.BackColor = System.Drawing.SystemColors.Control
		Me.lblADParameter.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblADParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblADParameter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblADParameter.Location = New System.Drawing.Point(8, 23)
		Me.lblADParameter.Name = "lblADParameter"
		Me.lblADParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblADParameter.Size = New System.Drawing.Size(72, 13)
		Me.lblADParameter.TabIndex = 12
		Me.lblADParameter.Text = "A/D Param:"
		Me.lblADParameter.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmGpioTest
		'
		Me.frmGpioTest.BackColor = System.Drawing.SystemColors.Control
		Me.frmGpioTest.Controls.Add(Me.optGpioRead)
		Me.frmGpioTest.Controls.Add(Me.optGpioWrite)
		Me.frmGpioTest.Controls.Add(Me.comboGpioPort)
		Me.frmGpioTest.Controls.Add(Me.txtGpioPinMask)
		Me.frmGpioTest.Controls.Add(Me.txtGpioPinValues)
		Me.frmGpioTest.Controls.Add(Me.txtGpioPortData)
		Me.frmGpioTest.Controls.Add(Me.cmdGpioExecute)
		Me.frmGpioTest.Controls.Add(Me.txtGpioPinDirection)
		Me.frmGpioTest.Controls.Add(Me.frmGPIO_TESTFormat)
		Me.frmGpioTest.Controls.Add(Me.optGpioConfigure)
		Me.frmGpioTest.Controls.Add(Me.txtGPIOHexData)
		Me.frmGpioTest.Controls.Add(Me.lblGpioPort)
		Me.frmGpioTest.Controls.Add(Me.lblGpioPinMask)
		Me.frmGpioTest.Controls.Add(Me.lblGpioPinValues)
		Me.frmGpioTest.Controls.Add(Me.lblGpioPortData)
		Me.frmGpioTest.Controls.Add(Me.LblGpioPinDirection)
		Me.frmGpioTest.Controls.Add(Me.lblGPIOHexData)
		Me.frmGpioTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGpioTest.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGpioTest.Location = New System.Drawing.Point(268, 396)
		Me.frmGpioTest.Name = "frmGpioTest"
		Me.frmGpioTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGpioTest.Size = New System.Drawing.Size(585, 105)
		Me.frmGpioTest.TabIndex = 122
		Me.frmGpioTest.TabStop = False
		Me.frmGpioTest.Text = "GPIO_TEST"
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
		Me.optGpioRead.Size = New System.Drawing.Size(58, 15)
		Me.optGpioRead.TabIndex = 63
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
		Me.optGpioWrite.TabIndex = 62
		Me.optGpioWrite.TabStop = True
		Me.optGpioWrite.Text = "Write"
		Me.optGpioWrite.UseVisualStyleBackColor = False
		'
		'comboGpioPort
		'
		Me.comboGpioPort.BackColor = System.Drawing.SystemColors.Window
		Me.comboGpioPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboGpioPort.Enabled = False
		Me.comboGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboGpioPort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboGpioPort.Items.AddRange(New Object() {"00 - BP Port 1", "01 - BP Port 2", "02 - BP Port 3", "03 - BP Port 4", "04 - BP Port 5", "10 - AP Port 1", "11 - AP Port 2", "12 - AP Port 3", "13 - AP Port 4", "14 - AP Port 5", "99 - Manual Entry"})
		Me.comboGpioPort.Location = New System.Drawing.Point(104, 13)
		Me.comboGpioPort.Name = "comboGpioPort"
		Me.comboGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboGpioPort.Size = New System.Drawing.Size(185, 21)
		Me.comboGpioPort.TabIndex = 61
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
		Me.txtGpioPinMask.MaxLength = 32
		Me.txtGpioPinMask.Name = "txtGpioPinMask"
		Me.txtGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinMask.Size = New System.Drawing.Size(238, 20)
		Me.txtGpioPinMask.TabIndex = 60
		Me.txtGpioPinMask.Text = "00000000000000000000000000000000"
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
		Me.txtGpioPinValues.Location = New System.Drawing.Point(344, 34)
		Me.txtGpioPinValues.MaxLength = 32
		Me.txtGpioPinValues.Name = "txtGpioPinValues"
		Me.txtGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinValues.Size = New System.Drawing.Size(238, 20)
		Me.txtGpioPinValues.TabIndex = 59
		Me.txtGpioPinValues.Text = "00000000000000000000000000000000"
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
		Me.txtGpioPortData.Location = New System.Drawing.Point(344, 81)
		Me.txtGpioPortData.MaxLength = 32
		Me.txtGpioPortData.Name = "txtGpioPortData"
		Me.txtGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPortData.Size = New System.Drawing.Size(238, 20)
		Me.txtGpioPortData.TabIndex = 58
		Me.txtGpioPortData.Text = "00000000000000000000000000000000"
		Me.txtGpioPortData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdGpioExecute
		'
		Me.cmdGpioExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGpioExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGpioExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGpioExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGpioExecute.Location = New System.Drawing.Point(192, 48)
		Me.cmdGpioExecute.Name = "cmdGpioExecute"
		Me.cmdGpioExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGpioExecute.Size = New System.Drawing.Size(73, 20)
		Me.cmdGpioExecute.TabIndex = 57
		Me.cmdGpioExecute.Text = "Execute"
		Me.cmdGpioExecute.UseVisualStyleBackColor = False
		'
		'txtGpioPinDirection
		'
		Me.txtGpioPinDirection.AcceptsReturn = True
		Me.txtGpioPinDirection.BackColor = System.Drawing.SystemColors.Window
		Me.txtGpioPinDirection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGpioPinDirection.Enabled = False
		Me.txtGpioPinDirection.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGpioPinDirection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGpioPinDirection.Location = New System.Drawing.Point(344, 54)
		Me.txtGpioPinDirection.MaxLength = 32
		Me.txtGpioPinDirection.Name = "txtGpioPinDirection"
		Me.txtGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGpioPinDirection.Size = New System.Drawing.Size(238, 20)
		Me.txtGpioPinDirection.TabIndex = 56
		Me.txtGpioPinDirection.Text = "11111111111111111111111111111111"
		Me.txtGpioPinDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'frmGPIO_TESTFormat
		'
		Me.frmGPIO_TESTFormat.BackColor = System.Drawing.SystemColors.Control
		Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOBinary)
		Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOHex)
		Me.frmGPIO_TESTFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGPIO_TESTFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGPIO_TESTFormat.Location = New System.Drawing.Point(2, 61)
		Me.frmGPIO_TESTFormat.Name = "frmGPIO_TESTFormat"
		Me.frmGPIO_TESTFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGPIO_TESTFormat.Size = New System.Drawing.Size(73, 42)
		Me.frmGPIO_TESTFormat.TabIndex = 53
		Me.frmGPIO_TESTFormat.TabStop = False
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
		Me.optGPIOBinary.TabIndex = 55
		Me.optGPIOBinary.TabStop = True
		Me.optGPIOBinary.Text = "Binary"
		Me.optGPIOBinary.UseVisualStyleBackColor = False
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
		Me.optGPIOHex.Size = New System.Drawing.Size(57, 15)
		Me.optGPIOHex.TabIndex = 54
		Me.optGPIOHex.TabStop = True
		Me.optGPIOHex.Text = "Hex"
		Me.optGPIOHex.UseVisualStyleBackColor = False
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
		Me.optGpioConfigure.Size = New System.Drawing.Size(73, 15)
		Me.optGpioConfigure.TabIndex = 52
		Me.optGpioConfigure.TabStop = True
		Me.optGpioConfigure.Text = "Configure"
		Me.optGpioConfigure.UseVisualStyleBackColor = False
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
		Me.txtGPIOHexData.TabIndex = 51
		'
		'lblGpioPort
		'
		Me.lblGpioPort.BackColor = System.Drawing.SystemColors.Control
		Me.lblGpioPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGpioPort.Enabled = False
		Me.lblGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGpioPort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGpioPort.Location = New System.Drawing.Point(64, 16)
		Me.lblGpioPort.Name = "lblGpioPort"
		Me.lblGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPort.Size = New System.Drawing.Size(41, 17)
		Me.lblGpioPort.TabIndex = 69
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
		Me.lblGpioPinMask.Location = New System.Drawing.Point(272, 16)
		Me.lblGpioPinMask.Name = "lblGpioPinMask"
		Me.lblGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPinMask.Size = New System.Drawing.Size(73, 17)
		Me.lblGpioPinMask.TabIndex = 68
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
		Me.lblGpioPinValues.Location = New System.Drawing.Point(280, 36)
		Me.lblGpioPinValues.Name = "lblGpioPinValues"
		Me.lblGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPinValues.Size = New System.Drawing.Size(65, 17)
		Me.lblGpioPinValues.TabIndex = 67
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
		Me.lblGpioPortData.Location = New System.Drawing.Point(292, 80)
		Me.lblGpioPortData.Name = "lblGpioPortData"
		Me.lblGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGpioPortData.Size = New System.Drawing.Size(57, 17)
		Me.lblGpioPortData.TabIndex = 66
		Me.lblGpioPortData.Text = "Port Data: "
		Me.lblGpioPortData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblGpioPinDirection
		'
		Me.LblGpioPinDirection.BackColor = System.Drawing.SystemColors.Control
		Me.LblGpioPinDirection.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblGpioPinDirection.Enabled = False
		Me.LblGpioPinDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblGpioPinDirection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblGpioPinDirection.Location = New System.Drawing.Point(271, 56)
		Me.LblGpioPinDirection.Name = "LblGpioPinDirection"
		Me.LblGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblGpioPinDirection.Size = New System.Drawing.Size(74, 17)
		Me.LblGpioPinDirection.TabIndex = 65
		Me.LblGpioPinDirection.Text = "Pin Direction: "
		Me.LblGpioPinDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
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
		Me.lblGPIOHexData.TabIndex = 64
		Me.lblGPIOHexData.Text = "Hex Data: "
		Me.lblGPIOHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmRTCC
		'
		Me.frmRTCC.BackColor = System.Drawing.SystemColors.Control
		Me.frmRTCC.Controls.Add(Me.lblRTCCTime)
		Me.frmRTCC.Controls.Add(Me.cmdRTCCExecute)
		Me.frmRTCC.Controls.Add(Me.txtRTCCTime)
		Me.frmRTCC.Controls.Add(Me.txtRTCCDay)
		Me.frmRTCC.Controls.Add(Me.OptRTCCRead)
		Me.frmRTCC.Controls.Add(Me.OptRTCCWrite)
		Me.frmRTCC.Controls.Add(Me.lblRTCCDay)
		Me.frmRTCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRTCC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRTCC.Location = New System.Drawing.Point(284, 262)
		Me.frmRTCC.Name = "frmRTCC"
		Me.frmRTCC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRTCC.Size = New System.Drawing.Size(258, 65)
		Me.frmRTCC.TabIndex = 123
		Me.frmRTCC.TabStop = False
		Me.frmRTCC.Text = "RTCC"
		'
		'lblRTCCTime
		'
		Me.lblRTCCTime.BackColor = System.Drawing.SystemColors.Control
		Me.lblRTCCTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRTCCTime.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRTCCTime.Location = New System.Drawing.Point(82, 40)
		Me.lblRTCCTime.Name = "lblRTCCTime"
		Me.lblRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRTCCTime.Size = New System.Drawing.Size(65, 17)
		Me.lblRTCCTime.TabIndex = 27
		Me.lblRTCCTime.Text = "Time of Day:"
		Me.lblRTCCTime.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'cmdRTCCExecute
		'
		Me.cmdRTCCExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRTCCExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRTCCExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRTCCExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRTCCExecute.Location = New System.Drawing.Point(198, 14)
		Me.cmdRTCCExecute.Name = "cmdRTCCExecute"
		Me.cmdRTCCExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRTCCExecute.Size = New System.Drawing.Size(54, 21)
		Me.cmdRTCCExecute.TabIndex = 30
		Me.cmdRTCCExecute.Text = "Execute"
		Me.cmdRTCCExecute.UseVisualStyleBackColor = False
		'
		'txtRTCCTime
		'
		Me.txtRTCCTime.AcceptsReturn = True
		Me.txtRTCCTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtRTCCTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRTCCTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCCTime.Location = New System.Drawing.Point(146, 39)
		Me.txtRTCCTime.MaxLength = 8
		Me.txtRTCCTime.Name = "txtRTCCTime"
		Me.txtRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCCTime.Size = New System.Drawing.Size(60, 20)
		Me.txtRTCCTime.TabIndex = 29
		Me.txtRTCCTime.Text = "00"
		'
		'txtRTCCDay
		'
		Me.txtRTCCDay.AcceptsReturn = True
		Me.txtRTCCDay.BackColor = System.Drawing.SystemColors.Window
		Me.txtRTCCDay.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRTCCDay.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCCDay.Location = New System.Drawing.Point(146, 16)
		Me.txtRTCCDay.MaxLength = 4
		Me.txtRTCCDay.Name = "txtRTCCDay"
		Me.txtRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCCDay.Size = New System.Drawing.Size(41, 20)
		Me.txtRTCCDay.TabIndex = 28
		'
		'OptRTCCRead
		'
		Me.OptRTCCRead.BackColor = System.Drawing.SystemColors.Control
		Me.OptRTCCRead.Checked = True
		Me.OptRTCCRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptRTCCRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptRTCCRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptRTCCRead.Location = New System.Drawing.Point(8, 32)
		Me.OptRTCCRead.Name = "OptRTCCRead"
		Me.OptRTCCRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptRTCCRead.Size = New System.Drawing.Size(57, 17)
		Me.OptRTCCRead.TabIndex = 25
		Me.OptRTCCRead.TabStop = True
		Me.OptRTCCRead.Text = "Read"
		Me.OptRTCCRead.UseVisualStyleBackColor = False
		'
		'OptRTCCWrite
		'
		Me.OptRTCCWrite.BackColor = System.Drawing.SystemColors.Control
		Me.OptRTCCWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptRTCCWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptRTCCWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptRTCCWrite.Location = New System.Drawing.Point(8, 16)
		Me.OptRTCCWrite.Name = "OptRTCCWrite"
		Me.OptRTCCWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptRTCCWrite.Size = New System.Drawing.Size(57, 17)
		Me.OptRTCCWrite.TabIndex = 24
		Me.OptRTCCWrite.TabStop = True
		Me.OptRTCCWrite.Text = "Write"
		Me.OptRTCCWrite.UseVisualStyleBackColor = False
		'
		'lblRTCCDay
		'
		Me.lblRTCCDay.BackColor = System.Drawing.SystemColors.Control
		Me.lblRTCCDay.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRTCCDay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRTCCDay.Location = New System.Drawing.Point(78, 18)
		Me.lblRTCCDay.Name = "lblRTCCDay"
		Me.lblRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRTCCDay.Size = New System.Drawing.Size(70, 17)
		Me.lblRTCCDay.TabIndex = 26
		Me.lblRTCCDay.Text = "Day Counter:"
		Me.lblRTCCDay.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmVersion
		'
		Me.frmVersion.BackColor = System.Drawing.SystemColors.Control
		Me.frmVersion.Controls.Add(Me.txtGetVersion)
		Me.frmVersion.Controls.Add(Me.cmdGetVersion)
		Me.frmVersion.Controls.Add(Me.ComboGetVersion)
		Me.frmVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmVersion.Location = New System.Drawing.Point(284, 328)
		Me.frmVersion.Name = "frmVersion"
		Me.frmVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmVersion.Size = New System.Drawing.Size(185, 65)
		Me.frmVersion.TabIndex = 124
		Me.frmVersion.TabStop = False
		Me.frmVersion.Text = "VERSION"
		'
		'txtGetVersion
		'
		Me.txtGetVersion.AcceptsReturn = True
		Me.txtGetVersion.BackColor = System.Drawing.SystemColors.Window
		Me.txtGetVersion.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGetVersion.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGetVersion.Location = New System.Drawing.Point(8, 40)
		Me.txtGetVersion.MaxLength = 0
		Me.txtGetVersion.Name = "txtGetVersion"
		Me.txtGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGetVersion.Size = New System.Drawing.Size(169, 20)
		Me.txtGetVersion.TabIndex = 25
		'
		'cmdGetVersion
		'
		Me.cmdGetVersion.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetVersion.Location = New System.Drawing.Point(144, 16)
		Me.cmdGetVersion.Name = "cmdGetVersion"
		Me.cmdGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetVersion.Size = New System.Drawing.Size(33, 21)
		Me.cmdGetVersion.TabIndex = 24
		Me.cmdGetVersion.Text = "Get"
		Me.cmdGetVersion.UseVisualStyleBackColor = False
		'
		'ComboGetVersion
		'
		Me.ComboGetVersion.BackColor = System.Drawing.SystemColors.Window
		Me.ComboGetVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboGetVersion.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboGetVersion.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Product Version", "0002 - DSP Version", "0003 - Hardware Version", "0004 - Language Package ID", "0005 - MA Type", "0008 - AP Languge Package ID", "0009 - AP Release Label", "1104 - Product ID", "1306 - MBM Boot loader version", "1307 - Board Revision ID", "1308 - WiMAX Frequency ID", "FFFF - BP Release Label"})
		Me.ComboGetVersion.Location = New System.Drawing.Point(8, 16)
		Me.ComboGetVersion.Name = "ComboGetVersion"
		Me.ComboGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboGetVersion.Size = New System.Drawing.Size(129, 21)
		Me.ComboGetVersion.TabIndex = 23
		Me.ComboGetVersion.Text = "< Select Parameter >"
		'
		'GroupBoxCLKSW
		'
		Me.GroupBoxCLKSW.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxCLKSW.Controls.Add(Me.ButtonACCEL)
		Me.GroupBoxCLKSW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxCLKSW.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxCLKSW.Location = New System.Drawing.Point(463, 0)
		Me.GroupBoxCLKSW.Name = "GroupBoxCLKSW"
		Me.GroupBoxCLKSW.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxCLKSW.Size = New System.Drawing.Size(85, 49)
		Me.GroupBoxCLKSW.TabIndex = 156
		Me.GroupBoxCLKSW.TabStop = False
		Me.GroupBoxCLKSW.Text = "ACCEL"
		'
		'ButtonACCEL
		'
		Me.ButtonACCEL.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonACCEL.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonACCEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonACCEL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonACCEL.Location = New System.Drawing.Point(6, 19)
		Me.ButtonACCEL.Name = "ButtonACCEL"
		Me.ButtonACCEL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonACCEL.Size = New System.Drawing.Size(74, 21)
		Me.ButtonACCEL.TabIndex = 14
		Me.ButtonACCEL.Text = "Execute"
		Me.ButtonACCEL.UseVisualStyleBackColor = False
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.ButtonCalThinpadClear)
		Me.GroupBox1.Controls.Add(Me.ButtonCalThinpadAuto)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(463, 64)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(85, 68)
		Me.GroupBox1.TabIndex = 157
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Cal Thinpad"
		'
		'ButtonCalThinpadAuto
		'
		Me.ButtonCalThinpadAuto.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCalThinpadAuto.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCalThinpadAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCalThinpadAuto.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCalThinpadAuto.Location = New System.Drawing.Point(6, 19)
		Me.ButtonCalThinpadAuto.Name = "ButtonCalThinpadAuto"
		Me.ButtonCalThinpadAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCalThinpadAuto.Size = New System.Drawing.Size(74, 21)
		Me.ButtonCalThinpadAuto.TabIndex = 14
		Me.ButtonCalThinpadAuto.Text = "Auto"
		Me.ButtonCalThinpadAuto.UseVisualStyleBackColor = False
		'
		'ButtonCalThinpadClear
		'
		Me.ButtonCalThinpadClear.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCalThinpadClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCalThinpadClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCalThinpadClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCalThinpadClear.Location = New System.Drawing.Point(6, 39)
		Me.ButtonCalThinpadClear.Name = "ButtonCalThinpadClear"
		Me.ButtonCalThinpadClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCalThinpadClear.Size = New System.Drawing.Size(74, 21)
		Me.ButtonCalThinpadClear.TabIndex = 15
		Me.ButtonCalThinpadClear.Text = "Clear"
		Me.ButtonCalThinpadClear.UseVisualStyleBackColor = False
		'
		'FormCDMA1X_4G_P2K2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 503)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.GroupBoxCLKSW)
		Me.Controls.Add(Me.frmVersion)
		Me.Controls.Add(Me.frmRTCC)
		Me.Controls.Add(Me.frmGpioTest)
		Me.Controls.Add(Me.frmAD)
		Me.Controls.Add(Me.frmTstDisp)
		Me.Controls.Add(Me.GroupBoxRDWR_REG)
		Me.Controls.Add(Me.frmBT)
		Me.Controls.Add(Me.frmFSAC)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormCDMA1X_4G_P2K2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.frmFSAC.ResumeLayout(False)
		Me.frmFSAC.PerformLayout()
		Me.frmBT.ResumeLayout(False)
		Me.frmBT.PerformLayout()
		Me.GroupBoxRDWR_REG.ResumeLayout(False)
		Me.GroupBoxRDWR_REG.PerformLayout()
		Me.GroupBoxRDWR_REGSubAction.ResumeLayout(False)
		Me.GroupBoxRDWR_REGAction.ResumeLayout(False)
		Me.frmTstDisp.ResumeLayout(False)
		Me.frmTstDisp.PerformLayout()
		Me.GroupBoxDisplayColor.ResumeLayout(False)
		Me.GroupBoxDisplayColor.PerformLayout()
		Me.GroupBoxDisplayImage.ResumeLayout(False)
		Me.GroupBoxDisplayImage.PerformLayout()
		Me.GroupBoxDisplayPattern.ResumeLayout(False)
		Me.GroupBoxDisplayPattern.PerformLayout()
		Me.GroupBoxShiftPattern.ResumeLayout(False)
		Me.GroupBoxShiftPattern.PerformLayout()
		Me.frmTstDispPixels.ResumeLayout(False)
		Me.frmAD.ResumeLayout(False)
		Me.frmAD.PerformLayout()
		Me.frmGpioTest.ResumeLayout(False)
		Me.frmGpioTest.PerformLayout()
		Me.frmGPIO_TESTFormat.ResumeLayout(False)
		Me.frmRTCC.ResumeLayout(False)
		Me.frmRTCC.PerformLayout()
		Me.frmVersion.ResumeLayout(False)
		Me.frmVersion.PerformLayout()
		Me.GroupBoxCLKSW.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
