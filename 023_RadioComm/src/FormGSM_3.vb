Partial Friend Class FormGSM_3
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmTST_MMC = New System.Windows.Forms.GroupBox
        Me.txtTST_MMCData = New System.Windows.Forms.TextBox
        Me.cmdTST_MMC = New System.Windows.Forms.Button
        Me.ComboTST_MMC = New System.Windows.Forms.ComboBox
        Me.lblTST_MMCData = New System.Windows.Forms.Label
        Me.frmBT = New System.Windows.Forms.GroupBox
        Me.txtBTPollData = New System.Windows.Forms.TextBox
        Me.lblBTPollData = New System.Windows.Forms.Label
        Me.ComboBTTCIParm = New System.Windows.Forms.ComboBox
        Me.txtBTDataToRadio = New System.Windows.Forms.TextBox
        Me.txtBTDataFromRadio = New System.Windows.Forms.TextBox
        Me.cmdBTExecute = New System.Windows.Forms.Button
        Me.chkBlueTooth = New System.Windows.Forms.CheckBox
        Me.lblBTDataFromRadio = New System.Windows.Forms.Label
        Me.lblBTParam = New System.Windows.Forms.Label
        Me.lblBTDataToRadio = New System.Windows.Forms.Label
        Me.frmRD_IC = New System.Windows.Forms.GroupBox
        Me.cmdRD_IC = New System.Windows.Forms.Button
        Me.frmCALL = New System.Windows.Forms.GroupBox
        Me.cmdCALLEnd = New System.Windows.Forms.Button
        Me.cmdCALLPlace = New System.Windows.Forms.Button
        Me.frmKJAVA = New System.Windows.Forms.GroupBox
        Me.txtKJAVAData = New System.Windows.Forms.TextBox
        Me.txtKJAVAStatus = New System.Windows.Forms.TextBox
        Me.comboKJAVA = New System.Windows.Forms.ComboBox
        Me.cmdKJAVA = New System.Windows.Forms.Button
        Me.lblKJAVAResultStatus = New System.Windows.Forms.Label
        Me.lblKJAVA = New System.Windows.Forms.Label
        Me.frmHibernate = New System.Windows.Forms.GroupBox
        Me.cmdHibernate = New System.Windows.Forms.Button
        Me.frmSBSDY_LCK = New System.Windows.Forms.GroupBox
        Me.txtSBSDYData = New System.Windows.Forms.TextBox
        Me.txtSBSDYStatus = New System.Windows.Forms.TextBox
        Me.cmdSBSDY_LCK = New System.Windows.Forms.Button
        Me.ComboSBSDY_LCK = New System.Windows.Forms.ComboBox
        Me.lblSBSDY_LCK = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.frmTstCamera = New System.Windows.Forms.GroupBox
        Me.comboCameraOptions = New System.Windows.Forms.ComboBox
        Me.txtCamera = New System.Windows.Forms.TextBox
        Me.cmdTstCamera = New System.Windows.Forms.Button
        Me.txtData = New System.Windows.Forms.TextBox
        Me.lblCamera = New System.Windows.Forms.Label
        Me.lblData = New System.Windows.Forms.Label
        Me.frmWLAN = New System.Windows.Forms.GroupBox
        Me.txtWLANPollData = New System.Windows.Forms.TextBox
        Me.lblWLANPollData = New System.Windows.Forms.Label
        Me.chkWLAN = New System.Windows.Forms.CheckBox
        Me.ComboWLAN = New System.Windows.Forms.ComboBox
        Me.cmdWLANExecute = New System.Windows.Forms.Button
        Me.txtWLANOut = New System.Windows.Forms.TextBox
        Me.txtWLANIn = New System.Windows.Forms.TextBox
        Me.lblWLANIn = New System.Windows.Forms.Label
        Me.lblWLANOut = New System.Windows.Forms.Label
        Me.frmBPGainTable = New System.Windows.Forms.GroupBox
        Me.cmdGetBPGainTable = New System.Windows.Forms.Button
        Me.GroupBoxSWT_RF = New System.Windows.Forms.GroupBox
        Me.ButtonSWT_RFOn = New System.Windows.Forms.Button
        Me.ButtonSWT_RFOff = New System.Windows.Forms.Button
        Me.frmTouchScreen = New System.Windows.Forms.GroupBox
        Me.cmdTouchScreenPosition = New System.Windows.Forms.Button
        Me.cmdTouchScreenSetPosition = New System.Windows.Forms.Button
        Me.txtPollTime = New System.Windows.Forms.TextBox
        Me.cmdTouchScreenPollOff = New System.Windows.Forms.Button
        Me.cmdTouchScreenPollOn = New System.Windows.Forms.Button
        Me.txtTouchScreenPositionY = New System.Windows.Forms.TextBox
        Me.optTouchScreenPositionPixel = New System.Windows.Forms.RadioButton
        Me.optTouchScreenPositionRaw = New System.Windows.Forms.RadioButton
        Me.txtTouchScreenPositionX = New System.Windows.Forms.TextBox
        Me.txtTouchScreenPressure = New System.Windows.Forms.TextBox
        Me.cmdTouchScreenPressure = New System.Windows.Forms.Button
        Me.lblPollTime = New System.Windows.Forms.Label
        Me.lblTouchScreenPositionY = New System.Windows.Forms.Label
        Me.lblTouchScreenPositionX = New System.Windows.Forms.Label
        Me.frmLogoFlexVersion = New System.Windows.Forms.GroupBox
        Me.TextBoxDeviceNode = New System.Windows.Forms.TextBox
        Me.cmdLogoFlexVersion = New System.Windows.Forms.Button
        Me.TextBoxLogoFlexVersion = New System.Windows.Forms.TextBox
        Me.frmPKI_DATA_PROVISION = New System.Windows.Forms.GroupBox
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType = New System.Windows.Forms.ComboBox
        Me.cmdInternalTestMode = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsNormal = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsInternal = New System.Windows.Forms.Button
        Me.txtPKIResponse = New System.Windows.Forms.TextBox
        Me.lblPKIResponse = New System.Windows.Forms.Label
        Me.GroupBoxTST_HDD = New System.Windows.Forms.GroupBox
        Me.ButtonTST_HDDGetFSStatus = New System.Windows.Forms.Button
        Me.ButtonTST_HDDGetDiagData = New System.Windows.Forms.Button
        Me.TextBoxTST_HDDResults = New System.Windows.Forms.TextBox
        Me.ButtonTST_HDDSpinUp = New System.Windows.Forms.Button
        Me.ButtonTST_HDDSpinDown = New System.Windows.Forms.Button
        Me.ButtonTST_HDDOff = New System.Windows.Forms.Button
        Me.GroupBoxPRG_OTP = New System.Windows.Forms.GroupBox
        Me.TextBoxPRG_OTPResults = New System.Windows.Forms.TextBox
        Me.LabelPRG_OTPResults = New System.Windows.Forms.Label
        Me.TextBoxPRG_OTPKeyContents = New System.Windows.Forms.TextBox
        Me.ComboBoxPRG_OTPFieldParameter = New System.Windows.Forms.ComboBox
        Me.ButtonPRG_OTP = New System.Windows.Forms.Button
        Me.ComboBoxPRG_OTPAction = New System.Windows.Forms.ComboBox
        Me.LabelPRG_OTPKeyContents = New System.Windows.Forms.Label
        Me.frmBPParamTable = New System.Windows.Forms.GroupBox
        Me.cmdGetBPParamTable = New System.Windows.Forms.Button
        Me.GroupBoxPowerUpCounter = New System.Windows.Forms.GroupBox
        Me.RichTextBoxPowerDownCounter = New System.Windows.Forms.RichTextBox
        Me.LabelHardPowerDownCounter = New System.Windows.Forms.Label
        Me.LabelPowerDownCounter = New System.Windows.Forms.Label
        Me.LabelPowerUpCounter = New System.Windows.Forms.Label
        Me.TextBoxHardPowerDownCounter = New System.Windows.Forms.TextBox
        Me.TextBoxPowerDownCounter = New System.Windows.Forms.TextBox
        Me.TextBoxPowerUpCounter = New System.Windows.Forms.TextBox
        Me.ButtonPowerDownCounter = New System.Windows.Forms.Button
        Me.frmTST_MMC.SuspendLayout()
        Me.frmBT.SuspendLayout()
        Me.frmRD_IC.SuspendLayout()
        Me.frmCALL.SuspendLayout()
        Me.frmKJAVA.SuspendLayout()
        Me.frmHibernate.SuspendLayout()
        Me.frmSBSDY_LCK.SuspendLayout()
        Me.frmTstCamera.SuspendLayout()
        Me.frmWLAN.SuspendLayout()
        Me.frmBPGainTable.SuspendLayout()
        Me.GroupBoxSWT_RF.SuspendLayout()
        Me.frmTouchScreen.SuspendLayout()
        Me.frmLogoFlexVersion.SuspendLayout()
        Me.frmPKI_DATA_PROVISION.SuspendLayout()
        Me.GroupBoxTST_HDD.SuspendLayout()
        Me.GroupBoxPRG_OTP.SuspendLayout()
        Me.frmBPParamTable.SuspendLayout()
        Me.GroupBoxPowerUpCounter.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmTST_MMC
        '
        Me.frmTST_MMC.BackColor = System.Drawing.SystemColors.Control
        Me.frmTST_MMC.Controls.Add(Me.txtTST_MMCData)
        Me.frmTST_MMC.Controls.Add(Me.cmdTST_MMC)
        Me.frmTST_MMC.Controls.Add(Me.ComboTST_MMC)
        Me.frmTST_MMC.Controls.Add(Me.lblTST_MMCData)
        Me.frmTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTST_MMC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTST_MMC.Location = New System.Drawing.Point(344, 224)
        Me.frmTST_MMC.Name = "frmTST_MMC"
        Me.frmTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTST_MMC.Size = New System.Drawing.Size(161, 121)
        Me.frmTST_MMC.TabIndex = 40
        Me.frmTST_MMC.TabStop = False
        Me.frmTST_MMC.Text = "TST_MMC"
        '
        'txtTST_MMCData
        '
        Me.txtTST_MMCData.AcceptsReturn = True
        Me.txtTST_MMCData.BackColor = System.Drawing.SystemColors.Window
        Me.txtTST_MMCData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTST_MMCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTST_MMCData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTST_MMCData.Location = New System.Drawing.Point(8, 56)
        Me.txtTST_MMCData.MaxLength = 0
        Me.txtTST_MMCData.Multiline = True
        Me.txtTST_MMCData.Name = "txtTST_MMCData"
        Me.txtTST_MMCData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTST_MMCData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtTST_MMCData.Size = New System.Drawing.Size(145, 37)
        Me.txtTST_MMCData.TabIndex = 43
        Me.txtTST_MMCData.WordWrap = False
        '
        'cmdTST_MMC
        '
        Me.cmdTST_MMC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTST_MMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTST_MMC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTST_MMC.Location = New System.Drawing.Point(56, 96)
        Me.cmdTST_MMC.Name = "cmdTST_MMC"
        Me.cmdTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTST_MMC.Size = New System.Drawing.Size(49, 21)
        Me.cmdTST_MMC.TabIndex = 42
        Me.cmdTST_MMC.Text = "Execute"
        Me.cmdTST_MMC.UseVisualStyleBackColor = False
        '
        'ComboTST_MMC
        '
        Me.ComboTST_MMC.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTST_MMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboTST_MMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTST_MMC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboTST_MMC.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - Read MMC Addr", "0001 - Read MMC Reg", "0002 - Read MMC Data", "0003 - Detect MMC/SD", "0004 - Read MMC/SD", "0100 - Write MMC/SD"})
        Me.ComboTST_MMC.Location = New System.Drawing.Point(8, 16)
        Me.ComboTST_MMC.Name = "ComboTST_MMC"
        Me.ComboTST_MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboTST_MMC.Size = New System.Drawing.Size(137, 21)
        Me.ComboTST_MMC.TabIndex = 41
        Me.ComboTST_MMC.Text = "TST_MMC Parameter"
        '
        'lblTST_MMCData
        '
        Me.lblTST_MMCData.BackColor = System.Drawing.SystemColors.Control
        Me.lblTST_MMCData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTST_MMCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTST_MMCData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTST_MMCData.Location = New System.Drawing.Point(8, 40)
        Me.lblTST_MMCData.Name = "lblTST_MMCData"
        Me.lblTST_MMCData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTST_MMCData.Size = New System.Drawing.Size(34, 15)
        Me.lblTST_MMCData.TabIndex = 44
        Me.lblTST_MMCData.Text = "Data:"
        Me.lblTST_MMCData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmBT
        '
        Me.frmBT.BackColor = System.Drawing.SystemColors.Control
        Me.frmBT.Controls.Add(Me.txtBTPollData)
        Me.frmBT.Controls.Add(Me.lblBTPollData)
        Me.frmBT.Controls.Add(Me.ComboBTTCIParm)
        Me.frmBT.Controls.Add(Me.txtBTDataToRadio)
        Me.frmBT.Controls.Add(Me.txtBTDataFromRadio)
        Me.frmBT.Controls.Add(Me.cmdBTExecute)
        Me.frmBT.Controls.Add(Me.chkBlueTooth)
        Me.frmBT.Controls.Add(Me.lblBTDataFromRadio)
        Me.frmBT.Controls.Add(Me.lblBTParam)
        Me.frmBT.Controls.Add(Me.lblBTDataToRadio)
        Me.frmBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBT.Location = New System.Drawing.Point(208, 0)
        Me.frmBT.Name = "frmBT"
        Me.frmBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBT.Size = New System.Drawing.Size(264, 184)
        Me.frmBT.TabIndex = 21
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
        Me.txtBTPollData.Location = New System.Drawing.Point(80, 144)
        Me.txtBTPollData.MaxLength = 0
        Me.txtBTPollData.Multiline = True
        Me.txtBTPollData.Name = "txtBTPollData"
        Me.txtBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtBTPollData.Size = New System.Drawing.Size(161, 37)
        Me.txtBTPollData.TabIndex = 104
        Me.txtBTPollData.WordWrap = False
        '
        'lblBTPollData
        '
        Me.lblBTPollData.BackColor = System.Drawing.SystemColors.Control
        Me.lblBTPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBTPollData.Location = New System.Drawing.Point(8, 144)
        Me.lblBTPollData.Name = "lblBTPollData"
        Me.lblBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBTPollData.Size = New System.Drawing.Size(70, 17)
        Me.lblBTPollData.TabIndex = 105
        Me.lblBTPollData.Text = "Poll Data:"
        Me.lblBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBTTCIParm
        '
        Me.ComboBTTCIParm.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBTTCIParm.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBTTCIParm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBTTCIParm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBTTCIParm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBTTCIParm.Items.AddRange(New Object() {"99 - (Manual Entry)", "01 - HCI Command", "02 - HCI ACL Data", "03 - HCI SCO Data", "04 - HCI Event", "80 - No test mode", "81 - HCI test mode", "82 - L2CAP test mode", "83 - BT trans test mode", "84 - Start BT, Test Firmware", "85 - Start BT, Normal Firmware", "86 - Terminate BT", "87 - Set BT_WAKE pin Assert", "88 - Set BT_WAKE pin Disassert", "89 - Read BT_HT_WAKE pin", "B0 - Audio Loopback", "B1 - CW Power Out", "B2 - Connection Test"})
        Me.ComboBTTCIParm.Location = New System.Drawing.Point(51, 14)
        Me.ComboBTTCIParm.Name = "ComboBTTCIParm"
        Me.ComboBTTCIParm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBTTCIParm.Size = New System.Drawing.Size(145, 21)
        Me.ComboBTTCIParm.TabIndex = 26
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
        Me.txtBTDataToRadio.TabIndex = 25
        Me.txtBTDataToRadio.WordWrap = False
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
        Me.txtBTDataFromRadio.TabIndex = 24
        Me.txtBTDataFromRadio.WordWrap = False
        '
        'cmdBTExecute
        '
        Me.cmdBTExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBTExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBTExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBTExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBTExecute.Location = New System.Drawing.Point(198, 14)
        Me.cmdBTExecute.Name = "cmdBTExecute"
        Me.cmdBTExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBTExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdBTExecute.TabIndex = 23
        Me.cmdBTExecute.Text = "Execute"
        Me.cmdBTExecute.UseVisualStyleBackColor = False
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
        Me.chkBlueTooth.TabIndex = 22
        Me.chkBlueTooth.Text = "Poll Port After Command"
        Me.chkBlueTooth.UseVisualStyleBackColor = False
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
        Me.lblBTDataFromRadio.TabIndex = 29
        Me.lblBTDataFromRadio.Text = "FROM Radio: "
        Me.lblBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblBTParam.Size = New System.Drawing.Size(42, 13)
        Me.lblBTParam.TabIndex = 28
        Me.lblBTParam.Text = "Param:  "
        Me.lblBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblBTDataToRadio.TabIndex = 27
        Me.lblBTDataToRadio.Text = "TO Radio: "
        Me.lblBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmRD_IC
        '
        Me.frmRD_IC.BackColor = System.Drawing.SystemColors.Control
        Me.frmRD_IC.Controls.Add(Me.cmdRD_IC)
        Me.frmRD_IC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRD_IC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRD_IC.Location = New System.Drawing.Point(248, 336)
        Me.frmRD_IC.Name = "frmRD_IC"
        Me.frmRD_IC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRD_IC.Size = New System.Drawing.Size(89, 49)
        Me.frmRD_IC.TabIndex = 19
        Me.frmRD_IC.TabStop = False
        Me.frmRD_IC.Text = "RD_ID_GSM"
        '
        'cmdRD_IC
        '
        Me.cmdRD_IC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRD_IC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRD_IC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRD_IC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRD_IC.Location = New System.Drawing.Point(22, 16)
        Me.cmdRD_IC.Name = "cmdRD_IC"
        Me.cmdRD_IC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRD_IC.Size = New System.Drawing.Size(53, 25)
        Me.cmdRD_IC.TabIndex = 20
        Me.cmdRD_IC.Text = "Execute"
        Me.cmdRD_IC.UseVisualStyleBackColor = False
        '
        'frmCALL
        '
        Me.frmCALL.BackColor = System.Drawing.SystemColors.Control
        Me.frmCALL.Controls.Add(Me.cmdCALLEnd)
        Me.frmCALL.Controls.Add(Me.cmdCALLPlace)
        Me.frmCALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCALL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCALL.Location = New System.Drawing.Point(248, 400)
        Me.frmCALL.Name = "frmCALL"
        Me.frmCALL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCALL.Size = New System.Drawing.Size(89, 73)
        Me.frmCALL.TabIndex = 16
        Me.frmCALL.TabStop = False
        Me.frmCALL.Text = "CALL"
        '
        'cmdCALLEnd
        '
        Me.cmdCALLEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCALLEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCALLEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCALLEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCALLEnd.Location = New System.Drawing.Point(22, 40)
        Me.cmdCALLEnd.Name = "cmdCALLEnd"
        Me.cmdCALLEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCALLEnd.Size = New System.Drawing.Size(53, 25)
        Me.cmdCALLEnd.TabIndex = 17
        Me.cmdCALLEnd.Text = "End"
        Me.cmdCALLEnd.UseVisualStyleBackColor = False
        '
        'cmdCALLPlace
        '
        Me.cmdCALLPlace.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCALLPlace.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCALLPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCALLPlace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCALLPlace.Location = New System.Drawing.Point(22, 16)
        Me.cmdCALLPlace.Name = "cmdCALLPlace"
        Me.cmdCALLPlace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCALLPlace.Size = New System.Drawing.Size(53, 25)
        Me.cmdCALLPlace.TabIndex = 18
        Me.cmdCALLPlace.Text = "Place"
        Me.cmdCALLPlace.UseVisualStyleBackColor = False
        '
        'frmKJAVA
        '
        Me.frmKJAVA.BackColor = System.Drawing.SystemColors.Control
        Me.frmKJAVA.Controls.Add(Me.txtKJAVAData)
        Me.frmKJAVA.Controls.Add(Me.txtKJAVAStatus)
        Me.frmKJAVA.Controls.Add(Me.comboKJAVA)
        Me.frmKJAVA.Controls.Add(Me.cmdKJAVA)
        Me.frmKJAVA.Controls.Add(Me.lblKJAVAResultStatus)
        Me.frmKJAVA.Controls.Add(Me.lblKJAVA)
        Me.frmKJAVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmKJAVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmKJAVA.Location = New System.Drawing.Point(0, 0)
        Me.frmKJAVA.Name = "frmKJAVA"
        Me.frmKJAVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmKJAVA.Size = New System.Drawing.Size(201, 152)
        Me.frmKJAVA.TabIndex = 9
        Me.frmKJAVA.TabStop = False
        Me.frmKJAVA.Text = "KJAVA"
        '
        'txtKJAVAData
        '
        Me.txtKJAVAData.AcceptsReturn = True
        Me.txtKJAVAData.BackColor = System.Drawing.SystemColors.Window
        Me.txtKJAVAData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKJAVAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKJAVAData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKJAVAData.Location = New System.Drawing.Point(8, 104)
        Me.txtKJAVAData.MaxLength = 0
        Me.txtKJAVAData.Multiline = True
        Me.txtKJAVAData.Name = "txtKJAVAData"
        Me.txtKJAVAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKJAVAData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtKJAVAData.Size = New System.Drawing.Size(185, 37)
        Me.txtKJAVAData.TabIndex = 15
        Me.txtKJAVAData.WordWrap = False
        '
        'txtKJAVAStatus
        '
        Me.txtKJAVAStatus.AcceptsReturn = True
        Me.txtKJAVAStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtKJAVAStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKJAVAStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKJAVAStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKJAVAStatus.Location = New System.Drawing.Point(120, 80)
        Me.txtKJAVAStatus.MaxLength = 0
        Me.txtKJAVAStatus.Name = "txtKJAVAStatus"
        Me.txtKJAVAStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKJAVAStatus.Size = New System.Drawing.Size(33, 20)
        Me.txtKJAVAStatus.TabIndex = 13
        Me.txtKJAVAStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboKJAVA
        '
        Me.comboKJAVA.BackColor = System.Drawing.SystemColors.Window
        Me.comboKJAVA.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboKJAVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboKJAVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboKJAVA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboKJAVA.Items.AddRange(New Object() {"00 - Get Vrsn of Objects and Files", "02 - Get Vrsn of files", "03 - Get Vrsn of objects", "FF - Read from JavaPack file"})
        Me.comboKJAVA.Location = New System.Drawing.Point(8, 32)
        Me.comboKJAVA.Name = "comboKJAVA"
        Me.comboKJAVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboKJAVA.Size = New System.Drawing.Size(185, 21)
        Me.comboKJAVA.TabIndex = 11
        '
        'cmdKJAVA
        '
        Me.cmdKJAVA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKJAVA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKJAVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKJAVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKJAVA.Location = New System.Drawing.Point(40, 56)
        Me.cmdKJAVA.Name = "cmdKJAVA"
        Me.cmdKJAVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKJAVA.Size = New System.Drawing.Size(65, 19)
        Me.cmdKJAVA.TabIndex = 10
        Me.cmdKJAVA.Text = "Execute"
        Me.cmdKJAVA.UseVisualStyleBackColor = False
        '
        'lblKJAVAResultStatus
        '
        Me.lblKJAVAResultStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblKJAVAResultStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKJAVAResultStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKJAVAResultStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKJAVAResultStatus.Location = New System.Drawing.Point(40, 80)
        Me.lblKJAVAResultStatus.Name = "lblKJAVAResultStatus"
        Me.lblKJAVAResultStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKJAVAResultStatus.Size = New System.Drawing.Size(73, 17)
        Me.lblKJAVAResultStatus.TabIndex = 14
        Me.lblKJAVAResultStatus.Text = "Result Status:"
        Me.lblKJAVAResultStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKJAVA
        '
        Me.lblKJAVA.BackColor = System.Drawing.SystemColors.Control
        Me.lblKJAVA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKJAVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKJAVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKJAVA.Location = New System.Drawing.Point(16, 16)
        Me.lblKJAVA.Name = "lblKJAVA"
        Me.lblKJAVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKJAVA.Size = New System.Drawing.Size(137, 17)
        Me.lblKJAVA.TabIndex = 12
        Me.lblKJAVA.Text = "Parameter:"
        '
        'frmHibernate
        '
        Me.frmHibernate.BackColor = System.Drawing.SystemColors.Control
        Me.frmHibernate.Controls.Add(Me.cmdHibernate)
        Me.frmHibernate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmHibernate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmHibernate.Location = New System.Drawing.Point(240, 472)
        Me.frmHibernate.Name = "frmHibernate"
        Me.frmHibernate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmHibernate.Size = New System.Drawing.Size(97, 49)
        Me.frmHibernate.TabIndex = 7
        Me.frmHibernate.TabStop = False
        Me.frmHibernate.Text = "HIBERNATE"
        '
        'cmdHibernate
        '
        Me.cmdHibernate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHibernate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHibernate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHibernate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHibernate.Location = New System.Drawing.Point(8, 16)
        Me.cmdHibernate.Name = "cmdHibernate"
        Me.cmdHibernate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHibernate.Size = New System.Drawing.Size(81, 25)
        Me.cmdHibernate.TabIndex = 8
        Me.cmdHibernate.Text = "HIBERNATE"
        Me.cmdHibernate.UseVisualStyleBackColor = False
        '
        'frmSBSDY_LCK
        '
        Me.frmSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYData)
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYStatus)
        Me.frmSBSDY_LCK.Controls.Add(Me.cmdSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.ComboSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.lblSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.Label6)
        Me.frmSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSBSDY_LCK.Location = New System.Drawing.Point(0, 160)
        Me.frmSBSDY_LCK.Name = "frmSBSDY_LCK"
        Me.frmSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSBSDY_LCK.Size = New System.Drawing.Size(185, 97)
        Me.frmSBSDY_LCK.TabIndex = 0
        Me.frmSBSDY_LCK.TabStop = False
        Me.frmSBSDY_LCK.Text = "SBSDY_LCK"
        '
        'txtSBSDYData
        '
        Me.txtSBSDYData.AcceptsReturn = True
        Me.txtSBSDYData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYData.Enabled = False
        Me.txtSBSDYData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYData.Location = New System.Drawing.Point(112, 72)
        Me.txtSBSDYData.MaxLength = 16
        Me.txtSBSDYData.Multiline = True
        Me.txtSBSDYData.Name = "txtSBSDYData"
        Me.txtSBSDYData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYData.Size = New System.Drawing.Size(65, 19)
        Me.txtSBSDYData.TabIndex = 5
        Me.txtSBSDYData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSBSDYStatus
        '
        Me.txtSBSDYStatus.AcceptsReturn = True
        Me.txtSBSDYStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYStatus.Enabled = False
        Me.txtSBSDYStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYStatus.Location = New System.Drawing.Point(72, 37)
        Me.txtSBSDYStatus.MaxLength = 0
        Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
        Me.txtSBSDYStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYStatus.Size = New System.Drawing.Size(41, 20)
        Me.txtSBSDYStatus.TabIndex = 3
        '
        'cmdSBSDY_LCK
        '
        Me.cmdSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSBSDY_LCK.Location = New System.Drawing.Point(120, 15)
        Me.cmdSBSDY_LCK.Name = "cmdSBSDY_LCK"
        Me.cmdSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSBSDY_LCK.Size = New System.Drawing.Size(57, 21)
        Me.cmdSBSDY_LCK.TabIndex = 2
        Me.cmdSBSDY_LCK.Text = "Execute"
        Me.cmdSBSDY_LCK.UseVisualStyleBackColor = False
        '
        'ComboSBSDY_LCK
        '
        Me.ComboSBSDY_LCK.BackColor = System.Drawing.SystemColors.Window
        Me.ComboSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSBSDY_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSBSDY_LCK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check if Valid", "04 - Service Password"})
        Me.ComboSBSDY_LCK.Location = New System.Drawing.Point(8, 15)
        Me.ComboSBSDY_LCK.Name = "ComboSBSDY_LCK"
        Me.ComboSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSBSDY_LCK.Size = New System.Drawing.Size(105, 21)
        Me.ComboSBSDY_LCK.TabIndex = 1
        '
        'lblSBSDY_LCK
        '
        Me.lblSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBSDY_LCK.Enabled = False
        Me.lblSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBSDY_LCK.Location = New System.Drawing.Point(16, 72)
        Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
        Me.lblSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBSDY_LCK.Size = New System.Drawing.Size(89, 17)
        Me.lblSBSDY_LCK.TabIndex = 6
        Me.lblSBSDY_LCK.Text = "Code (Dec)"
        Me.lblSBSDY_LCK.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Status:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmTstCamera
        '
        Me.frmTstCamera.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstCamera.Controls.Add(Me.comboCameraOptions)
        Me.frmTstCamera.Controls.Add(Me.txtCamera)
        Me.frmTstCamera.Controls.Add(Me.cmdTstCamera)
        Me.frmTstCamera.Controls.Add(Me.txtData)
        Me.frmTstCamera.Controls.Add(Me.lblCamera)
        Me.frmTstCamera.Controls.Add(Me.lblData)
        Me.frmTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstCamera.Location = New System.Drawing.Point(0, 264)
        Me.frmTstCamera.Name = "frmTstCamera"
        Me.frmTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstCamera.Size = New System.Drawing.Size(240, 103)
        Me.frmTstCamera.TabIndex = 80
        Me.frmTstCamera.TabStop = False
        Me.frmTstCamera.Text = "TST_CAMERA"
        '
        'comboCameraOptions
        '
        Me.comboCameraOptions.BackColor = System.Drawing.SystemColors.Window
        Me.comboCameraOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboCameraOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboCameraOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCameraOptions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboCameraOptions.Items.AddRange(New Object() {"Start VGA Viewfinder", "Start QVGA Viewfinder", "Start SQVGA Viewfinder", "Start QQVGA Viewfinder", "Start QQQVGA Viewfinder", "Start CIF Viewfinder", "Start QCIF Viewfinder", "Start SQCIF Viewfinder", "Start 1280X960 Viewfinder", "Start 1280X1024 Viewfinder", "Start UXGA Viewfinder", "Start 2048X1536 Viewfinder", "Stop Viewfinder", "Capture / Store JPEG to File", "Capture / Store JPEG to Default", "Data Line Integrity", "Internal Pattern DLI", "Display Pic from File", "Display Pic from Default", "Display Pic from File with Restart Viewfinder", "Set Ambient Light", "Set Exposure", "Set Light Source", "Get Full path and name of recent default pic taken", "Camera Read", "Camera Write", "Camera Detect", "Camera Reset", "Camera Power Down", "User Defined"})
        Me.comboCameraOptions.Location = New System.Drawing.Point(8, 16)
        Me.comboCameraOptions.Name = "comboCameraOptions"
        Me.comboCameraOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboCameraOptions.Size = New System.Drawing.Size(224, 21)
        Me.comboCameraOptions.TabIndex = 103
        '
        'txtCamera
        '
        Me.txtCamera.AcceptsReturn = True
        Me.txtCamera.BackColor = System.Drawing.SystemColors.Window
        Me.txtCamera.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCamera.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCamera.Location = New System.Drawing.Point(64, 80)
        Me.txtCamera.MaxLength = 0
        Me.txtCamera.Name = "txtCamera"
        Me.txtCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCamera.Size = New System.Drawing.Size(128, 20)
        Me.txtCamera.TabIndex = 82
        '
        'cmdTstCamera
        '
        Me.cmdTstCamera.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTstCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTstCamera.Location = New System.Drawing.Point(200, 80)
        Me.cmdTstCamera.Name = "cmdTstCamera"
        Me.cmdTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTstCamera.Size = New System.Drawing.Size(32, 19)
        Me.cmdTstCamera.TabIndex = 81
        Me.cmdTstCamera.Text = "Set"
        Me.cmdTstCamera.UseVisualStyleBackColor = False
        '
        'txtData
        '
        Me.txtData.AcceptsReturn = True
        Me.txtData.BackColor = System.Drawing.SystemColors.Window
        Me.txtData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData.Enabled = False
        Me.txtData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData.Location = New System.Drawing.Point(8, 56)
        Me.txtData.MaxLength = 0
        Me.txtData.Name = "txtData"
        Me.txtData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData.Size = New System.Drawing.Size(224, 20)
        Me.txtData.TabIndex = 80
        '
        'lblCamera
        '
        Me.lblCamera.BackColor = System.Drawing.SystemColors.Control
        Me.lblCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCamera.Location = New System.Drawing.Point(8, 80)
        Me.lblCamera.Name = "lblCamera"
        Me.lblCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCamera.Size = New System.Drawing.Size(57, 17)
        Me.lblCamera.TabIndex = 84
        Me.lblCamera.Text = "Response:"
        '
        'lblData
        '
        Me.lblData.BackColor = System.Drawing.SystemColors.Control
        Me.lblData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblData.Enabled = False
        Me.lblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblData.Location = New System.Drawing.Point(8, 40)
        Me.lblData.Name = "lblData"
        Me.lblData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblData.Size = New System.Drawing.Size(152, 17)
        Me.lblData.TabIndex = 83
        Me.lblData.Text = "Supporting Data (Hex):"
        '
        'frmWLAN
        '
        Me.frmWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.frmWLAN.Controls.Add(Me.txtWLANPollData)
        Me.frmWLAN.Controls.Add(Me.lblWLANPollData)
        Me.frmWLAN.Controls.Add(Me.chkWLAN)
        Me.frmWLAN.Controls.Add(Me.ComboWLAN)
        Me.frmWLAN.Controls.Add(Me.cmdWLANExecute)
        Me.frmWLAN.Controls.Add(Me.txtWLANOut)
        Me.frmWLAN.Controls.Add(Me.txtWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANOut)
        Me.frmWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWLAN.Location = New System.Drawing.Point(472, 8)
        Me.frmWLAN.Name = "frmWLAN"
        Me.frmWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWLAN.Size = New System.Drawing.Size(281, 208)
        Me.frmWLAN.TabIndex = 121
        Me.frmWLAN.TabStop = False
        Me.frmWLAN.Text = "WLAN"
        '
        'txtWLANPollData
        '
        Me.txtWLANPollData.AcceptsReturn = True
        Me.txtWLANPollData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANPollData.Location = New System.Drawing.Point(104, 160)
        Me.txtWLANPollData.MaxLength = 0
        Me.txtWLANPollData.Multiline = True
        Me.txtWLANPollData.Name = "txtWLANPollData"
        Me.txtWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANPollData.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANPollData.TabIndex = 107
        Me.txtWLANPollData.WordWrap = False
        '
        'lblWLANPollData
        '
        Me.lblWLANPollData.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANPollData.Location = New System.Drawing.Point(32, 160)
        Me.lblWLANPollData.Name = "lblWLANPollData"
        Me.lblWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANPollData.Size = New System.Drawing.Size(70, 17)
        Me.lblWLANPollData.TabIndex = 108
        Me.lblWLANPollData.Text = "Poll Data:"
        Me.lblWLANPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkWLAN
        '
        Me.chkWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.chkWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkWLAN.Location = New System.Drawing.Point(104, 136)
        Me.chkWLAN.Name = "chkWLAN"
        Me.chkWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkWLAN.Size = New System.Drawing.Size(169, 17)
        Me.chkWLAN.TabIndex = 106
        Me.chkWLAN.Text = "Poll Port After Command"
        Me.chkWLAN.UseVisualStyleBackColor = False
        '
        'ComboWLAN
        '
        Me.ComboWLAN.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWLAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWLAN.Items.AddRange(New Object() {"Raw Data Mode", "Download Test Firmware", "Download Normal Firmware", "Download Test Firmware from file", "Download Normal Firmware from file", "Reset IC", "Read MAC Address", "Set Attributes and Start Continuous Tx", "Get Attributes", "Start Received Packet Counter", "Query Received Packet Counter", "Start RSSI Measurements", "Query RSSI Measurements", "Power Down", "Scan"})
        Me.ComboWLAN.Location = New System.Drawing.Point(80, 19)
        Me.ComboWLAN.Name = "ComboWLAN"
        Me.ComboWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWLAN.Size = New System.Drawing.Size(193, 21)
        Me.ComboWLAN.TabIndex = 9
        Me.ComboWLAN.Text = "Select a Parameter"
        '
        'cmdWLANExecute
        '
        Me.cmdWLANExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWLANExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWLANExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWLANExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWLANExecute.Location = New System.Drawing.Point(24, 120)
        Me.cmdWLANExecute.Name = "cmdWLANExecute"
        Me.cmdWLANExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWLANExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdWLANExecute.TabIndex = 8
        Me.cmdWLANExecute.Text = "Execute"
        Me.cmdWLANExecute.UseVisualStyleBackColor = False
        '
        'txtWLANOut
        '
        Me.txtWLANOut.AcceptsReturn = True
        Me.txtWLANOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANOut.Location = New System.Drawing.Point(96, 84)
        Me.txtWLANOut.MaxLength = 0
        Me.txtWLANOut.Multiline = True
        Me.txtWLANOut.Name = "txtWLANOut"
        Me.txtWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANOut.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANOut.TabIndex = 7
        Me.txtWLANOut.WordWrap = False
        '
        'txtWLANIn
        '
        Me.txtWLANIn.AcceptsReturn = True
        Me.txtWLANIn.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANIn.Location = New System.Drawing.Point(96, 40)
        Me.txtWLANIn.MaxLength = 0
        Me.txtWLANIn.Multiline = True
        Me.txtWLANIn.Name = "txtWLANIn"
        Me.txtWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANIn.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANIn.TabIndex = 6
        Me.txtWLANIn.WordWrap = False
        '
        'lblWLANIn
        '
        Me.lblWLANIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANIn.Location = New System.Drawing.Point(8, 48)
        Me.lblWLANIn.Name = "lblWLANIn"
        Me.lblWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANIn.Size = New System.Drawing.Size(75, 12)
        Me.lblWLANIn.TabIndex = 11
        Me.lblWLANIn.Text = "Data TO Radio: "
        Me.lblWLANIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWLANOut
        '
        Me.lblWLANOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANOut.Location = New System.Drawing.Point(5, 88)
        Me.lblWLANOut.Name = "lblWLANOut"
        Me.lblWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANOut.Size = New System.Drawing.Size(88, 12)
        Me.lblWLANOut.TabIndex = 10
        Me.lblWLANOut.Text = "Data FROM Radio:  "
        Me.lblWLANOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmBPGainTable
        '
        Me.frmBPGainTable.BackColor = System.Drawing.SystemColors.Control
        Me.frmBPGainTable.Controls.Add(Me.cmdGetBPGainTable)
        Me.frmBPGainTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBPGainTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBPGainTable.Location = New System.Drawing.Point(246, 200)
        Me.frmBPGainTable.Name = "frmBPGainTable"
        Me.frmBPGainTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBPGainTable.Size = New System.Drawing.Size(98, 49)
        Me.frmBPGainTable.TabIndex = 122
        Me.frmBPGainTable.TabStop = False
        Me.frmBPGainTable.Text = "BP Gain Table"
        '
        'cmdGetBPGainTable
        '
        Me.cmdGetBPGainTable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetBPGainTable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetBPGainTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetBPGainTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetBPGainTable.Location = New System.Drawing.Point(24, 16)
        Me.cmdGetBPGainTable.Name = "cmdGetBPGainTable"
        Me.cmdGetBPGainTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetBPGainTable.Size = New System.Drawing.Size(53, 25)
        Me.cmdGetBPGainTable.TabIndex = 20
        Me.cmdGetBPGainTable.Text = "Get"
        Me.cmdGetBPGainTable.UseVisualStyleBackColor = False
        '
        'GroupBoxSWT_RF
        '
        Me.GroupBoxSWT_RF.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOn)
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOff)
        Me.GroupBoxSWT_RF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSWT_RF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSWT_RF.Location = New System.Drawing.Point(8, 376)
        Me.GroupBoxSWT_RF.Name = "GroupBoxSWT_RF"
        Me.GroupBoxSWT_RF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSWT_RF.Size = New System.Drawing.Size(81, 73)
        Me.GroupBoxSWT_RF.TabIndex = 124
        Me.GroupBoxSWT_RF.TabStop = False
        Me.GroupBoxSWT_RF.Text = "SWT_RF"
        '
        'ButtonSWT_RFOn
        '
        Me.ButtonSWT_RFOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSWT_RFOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSWT_RFOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSWT_RFOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSWT_RFOn.Location = New System.Drawing.Point(16, 40)
        Me.ButtonSWT_RFOn.Name = "ButtonSWT_RFOn"
        Me.ButtonSWT_RFOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSWT_RFOn.Size = New System.Drawing.Size(53, 25)
        Me.ButtonSWT_RFOn.TabIndex = 17
        Me.ButtonSWT_RFOn.Text = "RF On"
        Me.ButtonSWT_RFOn.UseVisualStyleBackColor = False
        '
        'ButtonSWT_RFOff
        '
        Me.ButtonSWT_RFOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSWT_RFOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSWT_RFOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSWT_RFOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSWT_RFOff.Location = New System.Drawing.Point(16, 16)
        Me.ButtonSWT_RFOff.Name = "ButtonSWT_RFOff"
        Me.ButtonSWT_RFOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSWT_RFOff.Size = New System.Drawing.Size(53, 25)
        Me.ButtonSWT_RFOff.TabIndex = 18
        Me.ButtonSWT_RFOff.Text = "RF Off"
        Me.ButtonSWT_RFOff.UseVisualStyleBackColor = False
        '
        'frmTouchScreen
        '
        Me.frmTouchScreen.BackColor = System.Drawing.SystemColors.Control
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPosition)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenSetPosition)
        Me.frmTouchScreen.Controls.Add(Me.txtPollTime)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPollOff)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPollOn)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPositionY)
        Me.frmTouchScreen.Controls.Add(Me.optTouchScreenPositionPixel)
        Me.frmTouchScreen.Controls.Add(Me.optTouchScreenPositionRaw)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPositionX)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPressure)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPressure)
        Me.frmTouchScreen.Controls.Add(Me.lblPollTime)
        Me.frmTouchScreen.Controls.Add(Me.lblTouchScreenPositionY)
        Me.frmTouchScreen.Controls.Add(Me.lblTouchScreenPositionX)
        Me.frmTouchScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTouchScreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTouchScreen.Location = New System.Drawing.Point(344, 352)
        Me.frmTouchScreen.Name = "frmTouchScreen"
        Me.frmTouchScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTouchScreen.Size = New System.Drawing.Size(248, 160)
        Me.frmTouchScreen.TabIndex = 125
        Me.frmTouchScreen.TabStop = False
        Me.frmTouchScreen.Text = "TOUCH_SCREEN"
        '
        'cmdTouchScreenPosition
        '
        Me.cmdTouchScreenPosition.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPosition.Location = New System.Drawing.Point(8, 80)
        Me.cmdTouchScreenPosition.Name = "cmdTouchScreenPosition"
        Me.cmdTouchScreenPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPosition.Size = New System.Drawing.Size(81, 19)
        Me.cmdTouchScreenPosition.TabIndex = 4
        Me.cmdTouchScreenPosition.Text = "Read Position"
        Me.cmdTouchScreenPosition.UseVisualStyleBackColor = False
        '
        'cmdTouchScreenSetPosition
        '
        Me.cmdTouchScreenSetPosition.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenSetPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenSetPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenSetPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenSetPosition.Location = New System.Drawing.Point(8, 61)
        Me.cmdTouchScreenSetPosition.Name = "cmdTouchScreenSetPosition"
        Me.cmdTouchScreenSetPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenSetPosition.Size = New System.Drawing.Size(81, 19)
        Me.cmdTouchScreenSetPosition.TabIndex = 30
        Me.cmdTouchScreenSetPosition.Text = "Set Position"
        Me.cmdTouchScreenSetPosition.UseVisualStyleBackColor = False
        '
        'txtPollTime
        '
        Me.txtPollTime.AcceptsReturn = True
        Me.txtPollTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtPollTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPollTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPollTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPollTime.Location = New System.Drawing.Point(192, 88)
        Me.txtPollTime.MaxLength = 0
        Me.txtPollTime.Name = "txtPollTime"
        Me.txtPollTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPollTime.Size = New System.Drawing.Size(33, 20)
        Me.txtPollTime.TabIndex = 28
        Me.txtPollTime.Text = "0.2"
        Me.txtPollTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTouchScreenPollOff
        '
        Me.cmdTouchScreenPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPollOff.Location = New System.Drawing.Point(176, 35)
        Me.cmdTouchScreenPollOff.Name = "cmdTouchScreenPollOff"
        Me.cmdTouchScreenPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTouchScreenPollOff.TabIndex = 27
        Me.cmdTouchScreenPollOff.Text = "Poll Off "
        Me.cmdTouchScreenPollOff.UseVisualStyleBackColor = False
        '
        'cmdTouchScreenPollOn
        '
        Me.cmdTouchScreenPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPollOn.Location = New System.Drawing.Point(176, 16)
        Me.cmdTouchScreenPollOn.Name = "cmdTouchScreenPollOn"
        Me.cmdTouchScreenPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTouchScreenPollOn.TabIndex = 26
        Me.cmdTouchScreenPollOn.Text = "Poll On"
        Me.cmdTouchScreenPollOn.UseVisualStyleBackColor = False
        '
        'txtTouchScreenPositionY
        '
        Me.txtTouchScreenPositionY.AcceptsReturn = True
        Me.txtTouchScreenPositionY.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPositionY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPositionY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPositionY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPositionY.Location = New System.Drawing.Point(96, 136)
        Me.txtTouchScreenPositionY.MaxLength = 0
        Me.txtTouchScreenPositionY.Name = "txtTouchScreenPositionY"
        Me.txtTouchScreenPositionY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPositionY.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPositionY.TabIndex = 23
        '
        'optTouchScreenPositionPixel
        '
        Me.optTouchScreenPositionPixel.BackColor = System.Drawing.SystemColors.Control
        Me.optTouchScreenPositionPixel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTouchScreenPositionPixel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTouchScreenPositionPixel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTouchScreenPositionPixel.Location = New System.Drawing.Point(16, 120)
        Me.optTouchScreenPositionPixel.Name = "optTouchScreenPositionPixel"
        Me.optTouchScreenPositionPixel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTouchScreenPositionPixel.Size = New System.Drawing.Size(49, 17)
        Me.optTouchScreenPositionPixel.TabIndex = 7
        Me.optTouchScreenPositionPixel.TabStop = True
        Me.optTouchScreenPositionPixel.Text = "Pixel"
        Me.optTouchScreenPositionPixel.UseVisualStyleBackColor = False
        '
        'optTouchScreenPositionRaw
        '
        Me.optTouchScreenPositionRaw.BackColor = System.Drawing.SystemColors.Control
        Me.optTouchScreenPositionRaw.Checked = True
        Me.optTouchScreenPositionRaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTouchScreenPositionRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTouchScreenPositionRaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTouchScreenPositionRaw.Location = New System.Drawing.Point(16, 104)
        Me.optTouchScreenPositionRaw.Name = "optTouchScreenPositionRaw"
        Me.optTouchScreenPositionRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTouchScreenPositionRaw.Size = New System.Drawing.Size(65, 17)
        Me.optTouchScreenPositionRaw.TabIndex = 6
        Me.optTouchScreenPositionRaw.TabStop = True
        Me.optTouchScreenPositionRaw.Text = "Raw A/D"
        Me.optTouchScreenPositionRaw.UseVisualStyleBackColor = False
        '
        'txtTouchScreenPositionX
        '
        Me.txtTouchScreenPositionX.AcceptsReturn = True
        Me.txtTouchScreenPositionX.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPositionX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPositionX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPositionX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPositionX.Location = New System.Drawing.Point(96, 96)
        Me.txtTouchScreenPositionX.MaxLength = 0
        Me.txtTouchScreenPositionX.Name = "txtTouchScreenPositionX"
        Me.txtTouchScreenPositionX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPositionX.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPositionX.TabIndex = 5
        '
        'txtTouchScreenPressure
        '
        Me.txtTouchScreenPressure.AcceptsReturn = True
        Me.txtTouchScreenPressure.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPressure.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPressure.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPressure.Location = New System.Drawing.Point(96, 24)
        Me.txtTouchScreenPressure.MaxLength = 0
        Me.txtTouchScreenPressure.Name = "txtTouchScreenPressure"
        Me.txtTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPressure.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPressure.TabIndex = 3
        '
        'cmdTouchScreenPressure
        '
        Me.cmdTouchScreenPressure.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPressure.Location = New System.Drawing.Point(8, 24)
        Me.cmdTouchScreenPressure.Name = "cmdTouchScreenPressure"
        Me.cmdTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPressure.Size = New System.Drawing.Size(81, 19)
        Me.cmdTouchScreenPressure.TabIndex = 2
        Me.cmdTouchScreenPressure.Text = "Read Pressure"
        Me.cmdTouchScreenPressure.UseVisualStyleBackColor = False
        '
        'lblPollTime
        '
        Me.lblPollTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblPollTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPollTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPollTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPollTime.Location = New System.Drawing.Point(160, 56)
        Me.lblPollTime.Name = "lblPollTime"
        Me.lblPollTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPollTime.Size = New System.Drawing.Size(81, 25)
        Me.lblPollTime.TabIndex = 29
        Me.lblPollTime.Text = "Time Between Polls (in Sec)"
        '
        'lblTouchScreenPositionY
        '
        Me.lblTouchScreenPositionY.BackColor = System.Drawing.SystemColors.Control
        Me.lblTouchScreenPositionY.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTouchScreenPositionY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchScreenPositionY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTouchScreenPositionY.Location = New System.Drawing.Point(96, 120)
        Me.lblTouchScreenPositionY.Name = "lblTouchScreenPositionY"
        Me.lblTouchScreenPositionY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTouchScreenPositionY.Size = New System.Drawing.Size(41, 17)
        Me.lblTouchScreenPositionY.TabIndex = 25
        Me.lblTouchScreenPositionY.Text = "Y Pos"
        '
        'lblTouchScreenPositionX
        '
        Me.lblTouchScreenPositionX.BackColor = System.Drawing.SystemColors.Control
        Me.lblTouchScreenPositionX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTouchScreenPositionX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchScreenPositionX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTouchScreenPositionX.Location = New System.Drawing.Point(96, 80)
        Me.lblTouchScreenPositionX.Name = "lblTouchScreenPositionX"
        Me.lblTouchScreenPositionX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTouchScreenPositionX.Size = New System.Drawing.Size(41, 17)
        Me.lblTouchScreenPositionX.TabIndex = 24
        Me.lblTouchScreenPositionX.Text = "X Pos"
        '
        'frmLogoFlexVersion
        '
        Me.frmLogoFlexVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmLogoFlexVersion.Controls.Add(Me.TextBoxDeviceNode)
        Me.frmLogoFlexVersion.Controls.Add(Me.cmdLogoFlexVersion)
        Me.frmLogoFlexVersion.Controls.Add(Me.TextBoxLogoFlexVersion)
        Me.frmLogoFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLogoFlexVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLogoFlexVersion.Location = New System.Drawing.Point(8, 456)
        Me.frmLogoFlexVersion.Name = "frmLogoFlexVersion"
        Me.frmLogoFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLogoFlexVersion.Size = New System.Drawing.Size(228, 72)
        Me.frmLogoFlexVersion.TabIndex = 144
        Me.frmLogoFlexVersion.TabStop = False
        Me.frmLogoFlexVersion.Text = "Logo Flex Version"
        '
        'TextBoxDeviceNode
        '
        Me.TextBoxDeviceNode.AcceptsReturn = True
        Me.TextBoxDeviceNode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDeviceNode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDeviceNode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeviceNode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDeviceNode.Location = New System.Drawing.Point(136, 16)
        Me.TextBoxDeviceNode.MaxLength = 0
        Me.TextBoxDeviceNode.Name = "TextBoxDeviceNode"
        Me.TextBoxDeviceNode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDeviceNode.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxDeviceNode.TabIndex = 53
        Me.TextBoxDeviceNode.Text = "/dev/mtd11"
        '
        'cmdLogoFlexVersion
        '
        Me.cmdLogoFlexVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLogoFlexVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLogoFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLogoFlexVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLogoFlexVersion.Location = New System.Drawing.Point(8, 40)
        Me.cmdLogoFlexVersion.Name = "cmdLogoFlexVersion"
        Me.cmdLogoFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLogoFlexVersion.Size = New System.Drawing.Size(33, 21)
        Me.cmdLogoFlexVersion.TabIndex = 52
        Me.cmdLogoFlexVersion.Text = "Get"
        Me.cmdLogoFlexVersion.UseVisualStyleBackColor = False
        '
        'TextBoxLogoFlexVersion
        '
        Me.TextBoxLogoFlexVersion.AcceptsReturn = True
        Me.TextBoxLogoFlexVersion.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxLogoFlexVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxLogoFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLogoFlexVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxLogoFlexVersion.Location = New System.Drawing.Point(48, 40)
        Me.TextBoxLogoFlexVersion.MaxLength = 0
        Me.TextBoxLogoFlexVersion.Name = "TextBoxLogoFlexVersion"
        Me.TextBoxLogoFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxLogoFlexVersion.Size = New System.Drawing.Size(169, 20)
        Me.TextBoxLogoFlexVersion.TabIndex = 51
        '
        'frmPKI_DATA_PROVISION
        '
        Me.frmPKI_DATA_PROVISION.BackColor = System.Drawing.SystemColors.Control
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.ComboBoxPKI_DATA_PROVISIONPKIDataType)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdInternalTestMode)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsNormal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsInternal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.txtPKIResponse)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.lblPKIResponse)
        Me.frmPKI_DATA_PROVISION.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPKI_DATA_PROVISION.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPKI_DATA_PROVISION.Location = New System.Drawing.Point(512, 216)
        Me.frmPKI_DATA_PROVISION.Name = "frmPKI_DATA_PROVISION"
        Me.frmPKI_DATA_PROVISION.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPKI_DATA_PROVISION.Size = New System.Drawing.Size(240, 136)
        Me.frmPKI_DATA_PROVISION.TabIndex = 145
        Me.frmPKI_DATA_PROVISION.TabStop = False
        Me.frmPKI_DATA_PROVISION.Text = "PKI_DATA_PROVISION"
        '
        'ComboBoxPKI_DATA_PROVISIONPKIDataType
        '
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Items.AddRange(New Object() {"0004 = Production iTunes", "0005 = Test iTunes", "0008 = Production CMLA-issued OMAv2", "0009 = Test CMLA-issued OMAv2", "0014 = Janus", "002A = France TCOM OMA", "002B = France TCOM OMA Test", "FFFF = Manual Entry"})
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Location = New System.Drawing.Point(48, 40)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Name = "ComboBoxPKI_DATA_PROVISIONPKIDataType"
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.TabIndex = 51
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Text = "PKI Data Type"
        '
        'cmdInternalTestMode
        '
        Me.cmdInternalTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInternalTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInternalTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInternalTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInternalTestMode.Location = New System.Drawing.Point(64, 16)
        Me.cmdInternalTestMode.Name = "cmdInternalTestMode"
        Me.cmdInternalTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInternalTestMode.Size = New System.Drawing.Size(104, 21)
        Me.cmdInternalTestMode.TabIndex = 50
        Me.cmdInternalTestMode.Text = "Program - Internal"
        Me.cmdInternalTestMode.UseVisualStyleBackColor = False
        '
        'cmdVerifyKeyPairsNormal
        '
        Me.cmdVerifyKeyPairsNormal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsNormal.Location = New System.Drawing.Point(120, 64)
        Me.cmdVerifyKeyPairsNormal.Name = "cmdVerifyKeyPairsNormal"
        Me.cmdVerifyKeyPairsNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsNormal.Size = New System.Drawing.Size(97, 21)
        Me.cmdVerifyKeyPairsNormal.TabIndex = 49
        Me.cmdVerifyKeyPairsNormal.Text = "Verify - Normal"
        Me.cmdVerifyKeyPairsNormal.UseVisualStyleBackColor = False
        '
        'cmdVerifyKeyPairsInternal
        '
        Me.cmdVerifyKeyPairsInternal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsInternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsInternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsInternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsInternal.Location = New System.Drawing.Point(24, 64)
        Me.cmdVerifyKeyPairsInternal.Name = "cmdVerifyKeyPairsInternal"
        Me.cmdVerifyKeyPairsInternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsInternal.Size = New System.Drawing.Size(90, 21)
        Me.cmdVerifyKeyPairsInternal.TabIndex = 48
        Me.cmdVerifyKeyPairsInternal.Text = "Verify - Internal"
        Me.cmdVerifyKeyPairsInternal.UseVisualStyleBackColor = False
        '
        'txtPKIResponse
        '
        Me.txtPKIResponse.AcceptsReturn = True
        Me.txtPKIResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtPKIResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKIResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPKIResponse.Location = New System.Drawing.Point(88, 96)
        Me.txtPKIResponse.MaxLength = 0
        Me.txtPKIResponse.Multiline = True
        Me.txtPKIResponse.Name = "txtPKIResponse"
        Me.txtPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPKIResponse.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtPKIResponse.Size = New System.Drawing.Size(145, 37)
        Me.txtPKIResponse.TabIndex = 45
        Me.txtPKIResponse.WordWrap = False
        '
        'lblPKIResponse
        '
        Me.lblPKIResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblPKIResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPKIResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPKIResponse.Location = New System.Drawing.Point(16, 104)
        Me.lblPKIResponse.Name = "lblPKIResponse"
        Me.lblPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPKIResponse.Size = New System.Drawing.Size(56, 15)
        Me.lblPKIResponse.TabIndex = 46
        Me.lblPKIResponse.Text = "Response:"
        Me.lblPKIResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxTST_HDD
        '
        Me.GroupBoxTST_HDD.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_HDD.Controls.Add(Me.ButtonTST_HDDGetFSStatus)
        Me.GroupBoxTST_HDD.Controls.Add(Me.ButtonTST_HDDGetDiagData)
        Me.GroupBoxTST_HDD.Controls.Add(Me.TextBoxTST_HDDResults)
        Me.GroupBoxTST_HDD.Controls.Add(Me.ButtonTST_HDDSpinUp)
        Me.GroupBoxTST_HDD.Controls.Add(Me.ButtonTST_HDDSpinDown)
        Me.GroupBoxTST_HDD.Controls.Add(Me.ButtonTST_HDDOff)
        Me.GroupBoxTST_HDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_HDD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_HDD.Location = New System.Drawing.Point(768, 8)
        Me.GroupBoxTST_HDD.Name = "GroupBoxTST_HDD"
        Me.GroupBoxTST_HDD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_HDD.Size = New System.Drawing.Size(104, 136)
        Me.GroupBoxTST_HDD.TabIndex = 146
        Me.GroupBoxTST_HDD.TabStop = False
        Me.GroupBoxTST_HDD.Text = "TST_HDD"
        '
        'ButtonTST_HDDGetFSStatus
        '
        Me.ButtonTST_HDDGetFSStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_HDDGetFSStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_HDDGetFSStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_HDDGetFSStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_HDDGetFSStatus.Location = New System.Drawing.Point(8, 88)
        Me.ButtonTST_HDDGetFSStatus.Name = "ButtonTST_HDDGetFSStatus"
        Me.ButtonTST_HDDGetFSStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_HDDGetFSStatus.Size = New System.Drawing.Size(88, 19)
        Me.ButtonTST_HDDGetFSStatus.TabIndex = 22
        Me.ButtonTST_HDDGetFSStatus.Text = "Get FS Status"
        Me.ButtonTST_HDDGetFSStatus.UseVisualStyleBackColor = False
        '
        'ButtonTST_HDDGetDiagData
        '
        Me.ButtonTST_HDDGetDiagData.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_HDDGetDiagData.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_HDDGetDiagData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_HDDGetDiagData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_HDDGetDiagData.Location = New System.Drawing.Point(8, 70)
        Me.ButtonTST_HDDGetDiagData.Name = "ButtonTST_HDDGetDiagData"
        Me.ButtonTST_HDDGetDiagData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_HDDGetDiagData.Size = New System.Drawing.Size(88, 19)
        Me.ButtonTST_HDDGetDiagData.TabIndex = 21
        Me.ButtonTST_HDDGetDiagData.Text = "Get Diag Data"
        Me.ButtonTST_HDDGetDiagData.UseVisualStyleBackColor = False
        '
        'TextBoxTST_HDDResults
        '
        Me.TextBoxTST_HDDResults.AcceptsReturn = True
        Me.TextBoxTST_HDDResults.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_HDDResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_HDDResults.Enabled = False
        Me.TextBoxTST_HDDResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_HDDResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_HDDResults.Location = New System.Drawing.Point(32, 112)
        Me.TextBoxTST_HDDResults.MaxLength = 0
        Me.TextBoxTST_HDDResults.Name = "TextBoxTST_HDDResults"
        Me.TextBoxTST_HDDResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_HDDResults.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxTST_HDDResults.TabIndex = 20
        '
        'ButtonTST_HDDSpinUp
        '
        Me.ButtonTST_HDDSpinUp.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_HDDSpinUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_HDDSpinUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_HDDSpinUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_HDDSpinUp.Location = New System.Drawing.Point(8, 52)
        Me.ButtonTST_HDDSpinUp.Name = "ButtonTST_HDDSpinUp"
        Me.ButtonTST_HDDSpinUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_HDDSpinUp.Size = New System.Drawing.Size(88, 19)
        Me.ButtonTST_HDDSpinUp.TabIndex = 19
        Me.ButtonTST_HDDSpinUp.Text = "Spin Up"
        Me.ButtonTST_HDDSpinUp.UseVisualStyleBackColor = False
        '
        'ButtonTST_HDDSpinDown
        '
        Me.ButtonTST_HDDSpinDown.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_HDDSpinDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_HDDSpinDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_HDDSpinDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_HDDSpinDown.Location = New System.Drawing.Point(8, 34)
        Me.ButtonTST_HDDSpinDown.Name = "ButtonTST_HDDSpinDown"
        Me.ButtonTST_HDDSpinDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_HDDSpinDown.Size = New System.Drawing.Size(88, 19)
        Me.ButtonTST_HDDSpinDown.TabIndex = 17
        Me.ButtonTST_HDDSpinDown.Text = "Spin Down"
        Me.ButtonTST_HDDSpinDown.UseVisualStyleBackColor = False
        '
        'ButtonTST_HDDOff
        '
        Me.ButtonTST_HDDOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_HDDOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_HDDOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_HDDOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_HDDOff.Location = New System.Drawing.Point(8, 16)
        Me.ButtonTST_HDDOff.Name = "ButtonTST_HDDOff"
        Me.ButtonTST_HDDOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_HDDOff.Size = New System.Drawing.Size(88, 19)
        Me.ButtonTST_HDDOff.TabIndex = 18
        Me.ButtonTST_HDDOff.Text = "Off"
        Me.ButtonTST_HDDOff.UseVisualStyleBackColor = False
        '
        'GroupBoxPRG_OTP
        '
        Me.GroupBoxPRG_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPRG_OTP.Controls.Add(Me.TextBoxPRG_OTPResults)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.LabelPRG_OTPResults)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.TextBoxPRG_OTPKeyContents)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ComboBoxPRG_OTPFieldParameter)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ButtonPRG_OTP)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ComboBoxPRG_OTPAction)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.LabelPRG_OTPKeyContents)
        Me.GroupBoxPRG_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPRG_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxPRG_OTP.Location = New System.Drawing.Point(760, 144)
        Me.GroupBoxPRG_OTP.Name = "GroupBoxPRG_OTP"
        Me.GroupBoxPRG_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxPRG_OTP.Size = New System.Drawing.Size(152, 184)
        Me.GroupBoxPRG_OTP.TabIndex = 147
        Me.GroupBoxPRG_OTP.TabStop = False
        Me.GroupBoxPRG_OTP.Text = "PRG_OTP"
        '
        'TextBoxPRG_OTPResults
        '
        Me.TextBoxPRG_OTPResults.AcceptsReturn = True
        Me.TextBoxPRG_OTPResults.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPRG_OTPResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPRG_OTPResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPRG_OTPResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPRG_OTPResults.Location = New System.Drawing.Point(8, 160)
        Me.TextBoxPRG_OTPResults.MaxLength = 0
        Me.TextBoxPRG_OTPResults.Name = "TextBoxPRG_OTPResults"
        Me.TextBoxPRG_OTPResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPRG_OTPResults.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxPRG_OTPResults.TabIndex = 48
        '
        'LabelPRG_OTPResults
        '
        Me.LabelPRG_OTPResults.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPRG_OTPResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPRG_OTPResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRG_OTPResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPRG_OTPResults.Location = New System.Drawing.Point(8, 144)
        Me.LabelPRG_OTPResults.Name = "LabelPRG_OTPResults"
        Me.LabelPRG_OTPResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPRG_OTPResults.Size = New System.Drawing.Size(48, 15)
        Me.LabelPRG_OTPResults.TabIndex = 47
        Me.LabelPRG_OTPResults.Text = "Results:"
        Me.LabelPRG_OTPResults.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxPRG_OTPKeyContents
        '
        Me.TextBoxPRG_OTPKeyContents.AcceptsReturn = True
        Me.TextBoxPRG_OTPKeyContents.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPRG_OTPKeyContents.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPRG_OTPKeyContents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPRG_OTPKeyContents.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPRG_OTPKeyContents.Location = New System.Drawing.Point(8, 88)
        Me.TextBoxPRG_OTPKeyContents.MaxLength = 0
        Me.TextBoxPRG_OTPKeyContents.Name = "TextBoxPRG_OTPKeyContents"
        Me.TextBoxPRG_OTPKeyContents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPRG_OTPKeyContents.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxPRG_OTPKeyContents.TabIndex = 46
        '
        'ComboBoxPRG_OTPFieldParameter
        '
        Me.ComboBoxPRG_OTPFieldParameter.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPRG_OTPFieldParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPRG_OTPFieldParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPRG_OTPFieldParameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPRG_OTPFieldParameter.Items.AddRange(New Object() {"00 - Read OTP", "01 - Write OTP", "02 - Lock OTP", "03 - Check Lock Status"})
        Me.ComboBoxPRG_OTPFieldParameter.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxPRG_OTPFieldParameter.Name = "ComboBoxPRG_OTPFieldParameter"
        Me.ComboBoxPRG_OTPFieldParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPRG_OTPFieldParameter.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPRG_OTPFieldParameter.TabIndex = 45
        Me.ComboBoxPRG_OTPFieldParameter.Text = "Field Parameter"
        '
        'ButtonPRG_OTP
        '
        Me.ButtonPRG_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPRG_OTP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPRG_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPRG_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPRG_OTP.Location = New System.Drawing.Point(56, 115)
        Me.ButtonPRG_OTP.Name = "ButtonPRG_OTP"
        Me.ButtonPRG_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPRG_OTP.Size = New System.Drawing.Size(49, 21)
        Me.ButtonPRG_OTP.TabIndex = 42
        Me.ButtonPRG_OTP.Text = "Execute"
        Me.ButtonPRG_OTP.UseVisualStyleBackColor = False
        '
        'ComboBoxPRG_OTPAction
        '
        Me.ComboBoxPRG_OTPAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPRG_OTPAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPRG_OTPAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPRG_OTPAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPRG_OTPAction.Items.AddRange(New Object() {"00 - Read OTP", "01 - Write OTP", "02 - Lock OTP", "03 - Check Lock Status"})
        Me.ComboBoxPRG_OTPAction.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxPRG_OTPAction.Name = "ComboBoxPRG_OTPAction"
        Me.ComboBoxPRG_OTPAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPRG_OTPAction.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPRG_OTPAction.TabIndex = 41
        Me.ComboBoxPRG_OTPAction.Text = "Action"
        '
        'LabelPRG_OTPKeyContents
        '
        Me.LabelPRG_OTPKeyContents.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPRG_OTPKeyContents.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPRG_OTPKeyContents.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRG_OTPKeyContents.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPRG_OTPKeyContents.Location = New System.Drawing.Point(8, 72)
        Me.LabelPRG_OTPKeyContents.Name = "LabelPRG_OTPKeyContents"
        Me.LabelPRG_OTPKeyContents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPRG_OTPKeyContents.Size = New System.Drawing.Size(80, 15)
        Me.LabelPRG_OTPKeyContents.TabIndex = 44
        Me.LabelPRG_OTPKeyContents.Text = "Key Contents:"
        Me.LabelPRG_OTPKeyContents.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmBPParamTable
        '
        Me.frmBPParamTable.BackColor = System.Drawing.SystemColors.Control
        Me.frmBPParamTable.Controls.Add(Me.cmdGetBPParamTable)
        Me.frmBPParamTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBPParamTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBPParamTable.Location = New System.Drawing.Point(246, 256)
        Me.frmBPParamTable.Name = "frmBPParamTable"
        Me.frmBPParamTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBPParamTable.Size = New System.Drawing.Size(98, 49)
        Me.frmBPParamTable.TabIndex = 148
        Me.frmBPParamTable.TabStop = False
        Me.frmBPParamTable.Text = "BP Param Table"
        '
        'cmdGetBPParamTable
        '
        Me.cmdGetBPParamTable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetBPParamTable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetBPParamTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetBPParamTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetBPParamTable.Location = New System.Drawing.Point(24, 16)
        Me.cmdGetBPParamTable.Name = "cmdGetBPParamTable"
        Me.cmdGetBPParamTable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetBPParamTable.Size = New System.Drawing.Size(53, 25)
        Me.cmdGetBPParamTable.TabIndex = 20
        Me.cmdGetBPParamTable.Text = "Get"
        Me.cmdGetBPParamTable.UseVisualStyleBackColor = False
        '
        'GroupBoxPowerUpCounter
        '
        Me.GroupBoxPowerUpCounter.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.RichTextBoxPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelHardPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelPowerUpCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxHardPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxPowerUpCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.ButtonPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPowerUpCounter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxPowerUpCounter.Location = New System.Drawing.Point(600, 352)
        Me.GroupBoxPowerUpCounter.Name = "GroupBoxPowerUpCounter"
        Me.GroupBoxPowerUpCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxPowerUpCounter.Size = New System.Drawing.Size(304, 176)
        Me.GroupBoxPowerUpCounter.TabIndex = 149
        Me.GroupBoxPowerUpCounter.TabStop = False
        Me.GroupBoxPowerUpCounter.Text = "Power Down Counter"
        '
        'RichTextBoxPowerDownCounter
        '
        Me.RichTextBoxPowerDownCounter.Location = New System.Drawing.Point(8, 80)
        Me.RichTextBoxPowerDownCounter.Name = "RichTextBoxPowerDownCounter"
        Me.RichTextBoxPowerDownCounter.Size = New System.Drawing.Size(288, 88)
        Me.RichTextBoxPowerDownCounter.TabIndex = 26
        Me.RichTextBoxPowerDownCounter.Text = ""
        '
        'LabelHardPowerDownCounter
        '
        Me.LabelHardPowerDownCounter.Location = New System.Drawing.Point(168, 40)
        Me.LabelHardPowerDownCounter.Name = "LabelHardPowerDownCounter"
        Me.LabelHardPowerDownCounter.Size = New System.Drawing.Size(104, 16)
        Me.LabelHardPowerDownCounter.TabIndex = 25
        Me.LabelHardPowerDownCounter.Text = "Hard Power Downs:"
        '
        'LabelPowerDownCounter
        '
        Me.LabelPowerDownCounter.Location = New System.Drawing.Point(88, 40)
        Me.LabelPowerDownCounter.Name = "LabelPowerDownCounter"
        Me.LabelPowerDownCounter.Size = New System.Drawing.Size(88, 16)
        Me.LabelPowerDownCounter.TabIndex = 24
        Me.LabelPowerDownCounter.Text = "Power Downs:"
        '
        'LabelPowerUpCounter
        '
        Me.LabelPowerUpCounter.Location = New System.Drawing.Point(8, 40)
        Me.LabelPowerUpCounter.Name = "LabelPowerUpCounter"
        Me.LabelPowerUpCounter.Size = New System.Drawing.Size(88, 16)
        Me.LabelPowerUpCounter.TabIndex = 23
        Me.LabelPowerUpCounter.Text = "Power Ups:"
        '
        'TextBoxHardPowerDownCounter
        '
        Me.TextBoxHardPowerDownCounter.AcceptsReturn = True
        Me.TextBoxHardPowerDownCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxHardPowerDownCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxHardPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHardPowerDownCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxHardPowerDownCounter.Location = New System.Drawing.Point(192, 56)
        Me.TextBoxHardPowerDownCounter.MaxLength = 0
        Me.TextBoxHardPowerDownCounter.Name = "TextBoxHardPowerDownCounter"
        Me.TextBoxHardPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxHardPowerDownCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHardPowerDownCounter.TabIndex = 22
        Me.TextBoxHardPowerDownCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPowerDownCounter
        '
        Me.TextBoxPowerDownCounter.AcceptsReturn = True
        Me.TextBoxPowerDownCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPowerDownCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPowerDownCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerDownCounter.Location = New System.Drawing.Point(104, 56)
        Me.TextBoxPowerDownCounter.MaxLength = 0
        Me.TextBoxPowerDownCounter.Name = "TextBoxPowerDownCounter"
        Me.TextBoxPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPowerDownCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxPowerDownCounter.TabIndex = 21
        Me.TextBoxPowerDownCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPowerUpCounter
        '
        Me.TextBoxPowerUpCounter.AcceptsReturn = True
        Me.TextBoxPowerUpCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPowerUpCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPowerUpCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPowerUpCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerUpCounter.Location = New System.Drawing.Point(16, 56)
        Me.TextBoxPowerUpCounter.MaxLength = 0
        Me.TextBoxPowerUpCounter.Name = "TextBoxPowerUpCounter"
        Me.TextBoxPowerUpCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPowerUpCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxPowerUpCounter.TabIndex = 20
        Me.TextBoxPowerUpCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonPowerDownCounter
        '
        Me.ButtonPowerDownCounter.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPowerDownCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPowerDownCounter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPowerDownCounter.Location = New System.Drawing.Point(8, 16)
        Me.ButtonPowerDownCounter.Name = "ButtonPowerDownCounter"
        Me.ButtonPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPowerDownCounter.Size = New System.Drawing.Size(40, 19)
        Me.ButtonPowerDownCounter.TabIndex = 18
        Me.ButtonPowerDownCounter.Text = "Get"
        Me.ButtonPowerDownCounter.UseVisualStyleBackColor = False
        '
        'FormGSM_3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxPowerUpCounter)
        Me.Controls.Add(Me.frmBPParamTable)
        Me.Controls.Add(Me.GroupBoxPRG_OTP)
        Me.Controls.Add(Me.GroupBoxTST_HDD)
        Me.Controls.Add(Me.frmPKI_DATA_PROVISION)
        Me.Controls.Add(Me.frmLogoFlexVersion)
        Me.Controls.Add(Me.frmTouchScreen)
        Me.Controls.Add(Me.GroupBoxSWT_RF)
        Me.Controls.Add(Me.frmBPGainTable)
        Me.Controls.Add(Me.frmWLAN)
        Me.Controls.Add(Me.frmTstCamera)
        Me.Controls.Add(Me.frmTST_MMC)
        Me.Controls.Add(Me.frmBT)
        Me.Controls.Add(Me.frmRD_IC)
        Me.Controls.Add(Me.frmCALL)
        Me.Controls.Add(Me.frmKJAVA)
        Me.Controls.Add(Me.frmHibernate)
        Me.Controls.Add(Me.frmSBSDY_LCK)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "FormGSM_3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmTST_MMC.ResumeLayout(False)
        Me.frmTST_MMC.PerformLayout()
        Me.frmBT.ResumeLayout(False)
        Me.frmBT.PerformLayout()
        Me.frmRD_IC.ResumeLayout(False)
        Me.frmCALL.ResumeLayout(False)
        Me.frmKJAVA.ResumeLayout(False)
        Me.frmKJAVA.PerformLayout()
        Me.frmHibernate.ResumeLayout(False)
        Me.frmSBSDY_LCK.ResumeLayout(False)
        Me.frmSBSDY_LCK.PerformLayout()
        Me.frmTstCamera.ResumeLayout(False)
        Me.frmTstCamera.PerformLayout()
        Me.frmWLAN.ResumeLayout(False)
        Me.frmWLAN.PerformLayout()
        Me.frmBPGainTable.ResumeLayout(False)
        Me.GroupBoxSWT_RF.ResumeLayout(False)
        Me.frmTouchScreen.ResumeLayout(False)
        Me.frmTouchScreen.PerformLayout()
        Me.frmLogoFlexVersion.ResumeLayout(False)
        Me.frmLogoFlexVersion.PerformLayout()
        Me.frmPKI_DATA_PROVISION.ResumeLayout(False)
        Me.frmPKI_DATA_PROVISION.PerformLayout()
        Me.GroupBoxTST_HDD.ResumeLayout(False)
        Me.GroupBoxTST_HDD.PerformLayout()
        Me.GroupBoxPRG_OTP.ResumeLayout(False)
        Me.GroupBoxPRG_OTP.PerformLayout()
        Me.frmBPParamTable.ResumeLayout(False)
        Me.GroupBoxPowerUpCounter.ResumeLayout(False)
        Me.GroupBoxPowerUpCounter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
