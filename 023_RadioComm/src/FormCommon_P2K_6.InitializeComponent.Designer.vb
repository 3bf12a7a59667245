Partial Class FormCommon_P2K_6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxLEDS = New System.Windows.Forms.GroupBox
        Me.ButtonLEDS = New System.Windows.Forms.Button
        Me.ComboBoxLEDColorCombo = New System.Windows.Forms.ComboBox
        Me.ComboBoxLEDAction = New System.Windows.Forms.ComboBox
        Me.ComboBoxLEDLED = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ButtonHDMISetVEM50Hz = New System.Windows.Forms.Button
        Me.ButtonHDMISetVEM60Hz = New System.Windows.Forms.Button
        Me.ButtonHDMIQueryEEDID = New System.Windows.Forms.Button
        Me.ButtonHDMISendCECMsg = New System.Windows.Forms.Button
        Me.ButtonHDMIQueryCableStatus = New System.Windows.Forms.Button
        Me.TextBoxHDMI = New System.Windows.Forms.TextBox
        Me.ButtonHDMIDisable = New System.Windows.Forms.Button
        Me.ButtonHDMIEnable = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonTST_FMSetFreq = New System.Windows.Forms.Button
        Me.ButtonTST_FMGetFreq = New System.Windows.Forms.Button
        Me.TextBoxTST_FM = New System.Windows.Forms.TextBox
        Me.ButtonTST_FMDisable = New System.Windows.Forms.Button
        Me.ButtonTST_FMEnable = New System.Windows.Forms.Button
        Me.GroupBoxTST_MSD = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_MSDDevice = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_MSDData = New System.Windows.Forms.TextBox
        Me.ButtonTST_MSD = New System.Windows.Forms.Button
        Me.ComboBoxTST_MSDParameter = New System.Windows.Forms.ComboBox
        Me.LabelTST_MSDData = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonTV_OUTLandscape = New System.Windows.Forms.Button
        Me.ButtonTV_OUTPortrait = New System.Windows.Forms.Button
        Me.ButtonTV_OUTNTSCM = New System.Windows.Forms.Button
        Me.ButtonTV_OUTPALM = New System.Windows.Forms.Button
        Me.ButtonTV_OUTDisable = New System.Windows.Forms.Button
        Me.ButtonTV_OUTEnable = New System.Windows.Forms.Button
        Me.GroupBoxTST_CAMERA = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_CAMERA = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_CAMERAResponse = New System.Windows.Forms.TextBox
        Me.ButtonTST_CAMERA = New System.Windows.Forms.Button
        Me.TextBoxTST_CAMERASupportingData = New System.Windows.Forms.TextBox
        Me.LabelTST_CAMERAResponse = New System.Windows.Forms.Label
        Me.LabelTST_CAMERASupportingData = New System.Windows.Forms.Label
        Me.GroupBoxTST_DISP = New System.Windows.Forms.GroupBox
        Me.ButtonTST_DISPHDMI = New System.Windows.Forms.Button
        Me.GroupBoxDisplayImage = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayImageFilename = New System.Windows.Forms.TextBox
        Me.LabelDisplayImageFileName = New System.Windows.Forms.Label
        Me.ButtonDisplayImage = New System.Windows.Forms.Button
        Me.cmdTST_DISPEnable = New System.Windows.Forms.Button
        Me.cmdTST_DISPDisable = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOnFull = New System.Windows.Forms.Button
        Me.cmdTST_DISPFLOff = New System.Windows.Forms.Button
        Me.GroupBoxTST_DISPPreDefined = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_DISPPreDefined = New System.Windows.Forms.ComboBox
        Me.ButtonTST_DISPPreDefined = New System.Windows.Forms.Button
        Me.ButtonTST_DISPTVOut = New System.Windows.Forms.Button
        Me.ButtonTST_DISPCLI = New System.Windows.Forms.Button
        Me.ButtonTST_DISPMain = New System.Windows.Forms.Button
        Me.TextBoxTST_DISPGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.ButtonTST_DISPGetDisplayConfig = New System.Windows.Forms.Button
        Me.frmTouchScreen = New System.Windows.Forms.GroupBox
        Me.TextBoxTOUCH_SCREENFirmware = New System.Windows.Forms.TextBox
        Me.ButtonTOUCH_SCREENQueryFirmware = New System.Windows.Forms.Button
        Me.ButtonTOUCH_SCREENFileFirmware = New System.Windows.Forms.Button
        Me.ButtonTOUCH_SCREENDefaultFirmware = New System.Windows.Forms.Button
        Me.ButtonTOUCH_SCREENSecondary = New System.Windows.Forms.Button
        Me.ButtonTOUCH_SCREENMain = New System.Windows.Forms.Button
        Me.TextBoxTOUCH_SCREENSensitivity = New System.Windows.Forms.TextBox
        Me.cmdTouchScreenSensitivity = New System.Windows.Forms.Button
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBoxDMBMeasureRx = New System.Windows.Forms.ComboBox
        Me.ButtonDMBMeasureRx = New System.Windows.Forms.Button
        Me.TextBoxDMBMeasureRx = New System.Windows.Forms.TextBox
        Me.ButtonDMBDisable = New System.Windows.Forms.Button
        Me.ButtonDMBEnableTDMB = New System.Windows.Forms.Button
        Me.ButtonDMBSetFreq = New System.Windows.Forms.Button
        Me.TextBoxDMBFrequency = New System.Windows.Forms.TextBox
        Me.ButtonDMBEnableCMMB = New System.Windows.Forms.Button
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton
        Me.txtRawOut = New System.Windows.Forms.TextBox
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button
        Me.LblRawInput = New System.Windows.Forms.Label
        Me.GroupBoxLEDS.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxTST_MSD.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxTST_CAMERA.SuspendLayout()
        Me.GroupBoxTST_DISP.SuspendLayout()
        Me.GroupBoxDisplayImage.SuspendLayout()
        Me.GroupBoxTST_DISPPreDefined.SuspendLayout()
        Me.frmTouchScreen.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.frmRawTestCommand.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLEDS
        '
        Me.GroupBoxLEDS.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLEDS.Controls.Add(Me.ButtonLEDS)
        Me.GroupBoxLEDS.Controls.Add(Me.ComboBoxLEDColorCombo)
        Me.GroupBoxLEDS.Controls.Add(Me.ComboBoxLEDAction)
        Me.GroupBoxLEDS.Controls.Add(Me.ComboBoxLEDLED)
        Me.GroupBoxLEDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLEDS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLEDS.Location = New System.Drawing.Point(3, 2)
        Me.GroupBoxLEDS.Name = "GroupBoxLEDS"
        Me.GroupBoxLEDS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLEDS.Size = New System.Drawing.Size(192, 130)
        Me.GroupBoxLEDS.TabIndex = 144
        Me.GroupBoxLEDS.TabStop = False
        Me.GroupBoxLEDS.Text = "LEDS"
        '
        'ButtonLEDS
        '
        Me.ButtonLEDS.Location = New System.Drawing.Point(56, 98)
        Me.ButtonLEDS.Name = "ButtonLEDS"
        Me.ButtonLEDS.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLEDS.TabIndex = 3
        Me.ButtonLEDS.Text = "Execute"
        Me.ButtonLEDS.UseVisualStyleBackColor = True
        '
        'ComboBoxLEDColorCombo
        '
        Me.ComboBoxLEDColorCombo.FormattingEnabled = True
        Me.ComboBoxLEDColorCombo.Items.AddRange(New Object() {"01 - Red", "02 - Green", "03 - Red & Green", "04 - Blue", "05 - Red & blue", "06 - Green & Blue", "07 - Red & Green & Blue"})
        Me.ComboBoxLEDColorCombo.Location = New System.Drawing.Point(6, 71)
        Me.ComboBoxLEDColorCombo.Name = "ComboBoxLEDColorCombo"
        Me.ComboBoxLEDColorCombo.Size = New System.Drawing.Size(180, 21)
        Me.ComboBoxLEDColorCombo.TabIndex = 2
        Me.ComboBoxLEDColorCombo.Text = "Select Color Combo"
        '
        'ComboBoxLEDAction
        '
        Me.ComboBoxLEDAction.FormattingEnabled = True
        Me.ComboBoxLEDAction.Items.AddRange(New Object() {"00 - Disable", "01 - Enable", "07 - Enable Color Combo"})
        Me.ComboBoxLEDAction.Location = New System.Drawing.Point(6, 44)
        Me.ComboBoxLEDAction.Name = "ComboBoxLEDAction"
        Me.ComboBoxLEDAction.Size = New System.Drawing.Size(180, 21)
        Me.ComboBoxLEDAction.TabIndex = 1
        Me.ComboBoxLEDAction.Text = "Select Action"
        '
        'ComboBoxLEDLED
        '
        Me.ComboBoxLEDLED.FormattingEnabled = True
        Me.ComboBoxLEDLED.Items.AddRange(New Object() {"00 - Keypad", "01 - Main Disp", "02 - CLI Disp", "07 - Camera Flash", "08 - Privacy", "09 - Sign of Life", "0A - KP Region 1", "0E - SOC/BCI", "0F - BT Indicator", "10 - Comm Status Light", "16 - Message", "17 - Camera Sec LED"})
        Me.ComboBoxLEDLED.Location = New System.Drawing.Point(6, 17)
        Me.ComboBoxLEDLED.Name = "ComboBoxLEDLED"
        Me.ComboBoxLEDLED.Size = New System.Drawing.Size(180, 21)
        Me.ComboBoxLEDLED.TabIndex = 0
        Me.ComboBoxLEDLED.Text = "Select LED"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.ButtonHDMISetVEM50Hz)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMISetVEM60Hz)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMIQueryEEDID)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMISendCECMsg)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMIQueryCableStatus)
        Me.GroupBox9.Controls.Add(Me.TextBoxHDMI)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMIDisable)
        Me.GroupBox9.Controls.Add(Me.ButtonHDMIEnable)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(201, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(130, 209)
        Me.GroupBox9.TabIndex = 162
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "HDMI"
        '
        'ButtonHDMISetVEM50Hz
        '
        Me.ButtonHDMISetVEM50Hz.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMISetVEM50Hz.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMISetVEM50Hz.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMISetVEM50Hz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMISetVEM50Hz.Location = New System.Drawing.Point(10, 178)
        Me.ButtonHDMISetVEM50Hz.Name = "ButtonHDMISetVEM50Hz"
        Me.ButtonHDMISetVEM50Hz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMISetVEM50Hz.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMISetVEM50Hz.TabIndex = 58
        Me.ButtonHDMISetVEM50Hz.Text = "Set VEM 50Hz"
        Me.ButtonHDMISetVEM50Hz.UseVisualStyleBackColor = False
        '
        'ButtonHDMISetVEM60Hz
        '
        Me.ButtonHDMISetVEM60Hz.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMISetVEM60Hz.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMISetVEM60Hz.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMISetVEM60Hz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMISetVEM60Hz.Location = New System.Drawing.Point(10, 159)
        Me.ButtonHDMISetVEM60Hz.Name = "ButtonHDMISetVEM60Hz"
        Me.ButtonHDMISetVEM60Hz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMISetVEM60Hz.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMISetVEM60Hz.TabIndex = 57
        Me.ButtonHDMISetVEM60Hz.Text = "Set VEM 60Hz"
        Me.ButtonHDMISetVEM60Hz.UseVisualStyleBackColor = False
        '
        'ButtonHDMIQueryEEDID
        '
        Me.ButtonHDMIQueryEEDID.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMIQueryEEDID.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMIQueryEEDID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMIQueryEEDID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMIQueryEEDID.Location = New System.Drawing.Point(10, 81)
        Me.ButtonHDMIQueryEEDID.Name = "ButtonHDMIQueryEEDID"
        Me.ButtonHDMIQueryEEDID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMIQueryEEDID.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMIQueryEEDID.TabIndex = 55
        Me.ButtonHDMIQueryEEDID.Text = "Query E-EDID"
        Me.ButtonHDMIQueryEEDID.UseVisualStyleBackColor = False
        '
        'ButtonHDMISendCECMsg
        '
        Me.ButtonHDMISendCECMsg.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMISendCECMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMISendCECMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMISendCECMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMISendCECMsg.Location = New System.Drawing.Point(10, 133)
        Me.ButtonHDMISendCECMsg.Name = "ButtonHDMISendCECMsg"
        Me.ButtonHDMISendCECMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMISendCECMsg.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMISendCECMsg.TabIndex = 56
        Me.ButtonHDMISendCECMsg.Text = "Send CEC Msg"
        Me.ButtonHDMISendCECMsg.UseVisualStyleBackColor = False
        '
        'ButtonHDMIQueryCableStatus
        '
        Me.ButtonHDMIQueryCableStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMIQueryCableStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMIQueryCableStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMIQueryCableStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMIQueryCableStatus.Location = New System.Drawing.Point(10, 62)
        Me.ButtonHDMIQueryCableStatus.Name = "ButtonHDMIQueryCableStatus"
        Me.ButtonHDMIQueryCableStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMIQueryCableStatus.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMIQueryCableStatus.TabIndex = 53
        Me.ButtonHDMIQueryCableStatus.Text = "Query Cable Status"
        Me.ButtonHDMIQueryCableStatus.UseVisualStyleBackColor = False
        '
        'TextBoxHDMI
        '
        Me.TextBoxHDMI.AcceptsReturn = True
        Me.TextBoxHDMI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxHDMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxHDMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHDMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxHDMI.Location = New System.Drawing.Point(10, 107)
        Me.TextBoxHDMI.MaxLength = 0
        Me.TextBoxHDMI.Name = "TextBoxHDMI"
        Me.TextBoxHDMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxHDMI.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxHDMI.TabIndex = 54
        '
        'ButtonHDMIDisable
        '
        Me.ButtonHDMIDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMIDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMIDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMIDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMIDisable.Location = New System.Drawing.Point(10, 34)
        Me.ButtonHDMIDisable.Name = "ButtonHDMIDisable"
        Me.ButtonHDMIDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMIDisable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMIDisable.TabIndex = 52
        Me.ButtonHDMIDisable.Text = "Disable"
        Me.ButtonHDMIDisable.UseVisualStyleBackColor = False
        '
        'ButtonHDMIEnable
        '
        Me.ButtonHDMIEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHDMIEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHDMIEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHDMIEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHDMIEnable.Location = New System.Drawing.Point(10, 15)
        Me.ButtonHDMIEnable.Name = "ButtonHDMIEnable"
        Me.ButtonHDMIEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHDMIEnable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonHDMIEnable.TabIndex = 48
        Me.ButtonHDMIEnable.Text = "Enable"
        Me.ButtonHDMIEnable.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ButtonTST_FMSetFreq)
        Me.GroupBox1.Controls.Add(Me.ButtonTST_FMGetFreq)
        Me.GroupBox1.Controls.Add(Me.TextBoxTST_FM)
        Me.GroupBox1.Controls.Add(Me.ButtonTST_FMDisable)
        Me.GroupBox1.Controls.Add(Me.ButtonTST_FMEnable)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(337, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(130, 138)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TST_FM"
        '
        'ButtonTST_FMSetFreq
        '
        Me.ButtonTST_FMSetFreq.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_FMSetFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_FMSetFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_FMSetFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_FMSetFreq.Location = New System.Drawing.Point(10, 81)
        Me.ButtonTST_FMSetFreq.Name = "ButtonTST_FMSetFreq"
        Me.ButtonTST_FMSetFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_FMSetFreq.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTST_FMSetFreq.TabIndex = 55
        Me.ButtonTST_FMSetFreq.Text = "Set Freq"
        Me.ButtonTST_FMSetFreq.UseVisualStyleBackColor = False
        '
        'ButtonTST_FMGetFreq
        '
        Me.ButtonTST_FMGetFreq.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_FMGetFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_FMGetFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_FMGetFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_FMGetFreq.Location = New System.Drawing.Point(10, 62)
        Me.ButtonTST_FMGetFreq.Name = "ButtonTST_FMGetFreq"
        Me.ButtonTST_FMGetFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_FMGetFreq.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTST_FMGetFreq.TabIndex = 53
        Me.ButtonTST_FMGetFreq.Text = "Get Freq"
        Me.ButtonTST_FMGetFreq.UseVisualStyleBackColor = False
        '
        'TextBoxTST_FM
        '
        Me.TextBoxTST_FM.AcceptsReturn = True
        Me.TextBoxTST_FM.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_FM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_FM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_FM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_FM.Location = New System.Drawing.Point(10, 107)
        Me.TextBoxTST_FM.MaxLength = 0
        Me.TextBoxTST_FM.Name = "TextBoxTST_FM"
        Me.TextBoxTST_FM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_FM.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxTST_FM.TabIndex = 54
        '
        'ButtonTST_FMDisable
        '
        Me.ButtonTST_FMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_FMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_FMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_FMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_FMDisable.Location = New System.Drawing.Point(10, 34)
        Me.ButtonTST_FMDisable.Name = "ButtonTST_FMDisable"
        Me.ButtonTST_FMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_FMDisable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTST_FMDisable.TabIndex = 52
        Me.ButtonTST_FMDisable.Text = "Disable"
        Me.ButtonTST_FMDisable.UseVisualStyleBackColor = False
        '
        'ButtonTST_FMEnable
        '
        Me.ButtonTST_FMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_FMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_FMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_FMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_FMEnable.Location = New System.Drawing.Point(10, 15)
        Me.ButtonTST_FMEnable.Name = "ButtonTST_FMEnable"
        Me.ButtonTST_FMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_FMEnable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTST_FMEnable.TabIndex = 48
        Me.ButtonTST_FMEnable.Text = "Enable"
        Me.ButtonTST_FMEnable.UseVisualStyleBackColor = False
        '
        'GroupBoxTST_MSD
        '
        Me.GroupBoxTST_MSD.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDDevice)
        Me.GroupBoxTST_MSD.Controls.Add(Me.TextBoxTST_MSDData)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ButtonTST_MSD)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDParameter)
        Me.GroupBoxTST_MSD.Controls.Add(Me.LabelTST_MSDData)
        Me.GroupBoxTST_MSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_MSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_MSD.Location = New System.Drawing.Point(3, 138)
        Me.GroupBoxTST_MSD.Name = "GroupBoxTST_MSD"
        Me.GroupBoxTST_MSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_MSD.Size = New System.Drawing.Size(192, 152)
        Me.GroupBoxTST_MSD.TabIndex = 164
        Me.GroupBoxTST_MSD.TabStop = False
        Me.GroupBoxTST_MSD.Text = "TST_MSD"
        '
        'ComboBoxTST_MSDDevice
        '
        Me.ComboBoxTST_MSDDevice.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_MSDDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_MSDDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_MSDDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_MSDDevice.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - External Device", "0001 - RAM", "0002 - Disk on Chip", "0003 - NAND", "0004 - Mega SIM"})
        Me.ComboBoxTST_MSDDevice.Location = New System.Drawing.Point(8, 48)
        Me.ComboBoxTST_MSDDevice.Name = "ComboBoxTST_MSDDevice"
        Me.ComboBoxTST_MSDDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_MSDDevice.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxTST_MSDDevice.TabIndex = 45
        Me.ComboBoxTST_MSDDevice.Text = "TST_MSD Device ID"
        '
        'TextBoxTST_MSDData
        '
        Me.TextBoxTST_MSDData.AcceptsReturn = True
        Me.TextBoxTST_MSDData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_MSDData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_MSDData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_MSDData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_MSDData.Location = New System.Drawing.Point(8, 88)
        Me.TextBoxTST_MSDData.MaxLength = 0
        Me.TextBoxTST_MSDData.Multiline = True
        Me.TextBoxTST_MSDData.Name = "TextBoxTST_MSDData"
        Me.TextBoxTST_MSDData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_MSDData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxTST_MSDData.Size = New System.Drawing.Size(176, 37)
        Me.TextBoxTST_MSDData.TabIndex = 43
        Me.TextBoxTST_MSDData.WordWrap = False
        '
        'ButtonTST_MSD
        '
        Me.ButtonTST_MSD.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_MSD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_MSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_MSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_MSD.Location = New System.Drawing.Point(56, 128)
        Me.ButtonTST_MSD.Name = "ButtonTST_MSD"
        Me.ButtonTST_MSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_MSD.Size = New System.Drawing.Size(54, 21)
        Me.ButtonTST_MSD.TabIndex = 42
        Me.ButtonTST_MSD.Text = "Execute"
        Me.ButtonTST_MSD.UseVisualStyleBackColor = False
        '
        'ComboBoxTST_MSDParameter
        '
        Me.ComboBoxTST_MSDParameter.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_MSDParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_MSDParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_MSDParameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_MSDParameter.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0002 - Read MSD Data", "0003 - Detect MSD Status", "0005 - Read MSD Data w/64bit add"})
        Me.ComboBoxTST_MSDParameter.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_MSDParameter.Name = "ComboBoxTST_MSDParameter"
        Me.ComboBoxTST_MSDParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_MSDParameter.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxTST_MSDParameter.TabIndex = 41
        Me.ComboBoxTST_MSDParameter.Text = "TST_MSD Parameter"
        '
        'LabelTST_MSDData
        '
        Me.LabelTST_MSDData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_MSDData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_MSDData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_MSDData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_MSDData.Location = New System.Drawing.Point(8, 72)
        Me.LabelTST_MSDData.Name = "LabelTST_MSDData"
        Me.LabelTST_MSDData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_MSDData.Size = New System.Drawing.Size(50, 15)
        Me.LabelTST_MSDData.TabIndex = 44
        Me.LabelTST_MSDData.Text = "Data:"
        Me.LabelTST_MSDData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTLandscape)
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTPortrait)
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTNTSCM)
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTPALM)
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTDisable)
        Me.GroupBox2.Controls.Add(Me.ButtonTV_OUTEnable)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(473, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(130, 153)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "TV_OUT"
        '
        'ButtonTV_OUTLandscape
        '
        Me.ButtonTV_OUTLandscape.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTLandscape.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTLandscape.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTLandscape.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTLandscape.Location = New System.Drawing.Point(10, 130)
        Me.ButtonTV_OUTLandscape.Name = "ButtonTV_OUTLandscape"
        Me.ButtonTV_OUTLandscape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTLandscape.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTLandscape.TabIndex = 58
        Me.ButtonTV_OUTLandscape.Text = "Landscape"
        Me.ButtonTV_OUTLandscape.UseVisualStyleBackColor = False
        '
        'ButtonTV_OUTPortrait
        '
        Me.ButtonTV_OUTPortrait.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTPortrait.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTPortrait.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTPortrait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTPortrait.Location = New System.Drawing.Point(10, 111)
        Me.ButtonTV_OUTPortrait.Name = "ButtonTV_OUTPortrait"
        Me.ButtonTV_OUTPortrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTPortrait.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTPortrait.TabIndex = 57
        Me.ButtonTV_OUTPortrait.Text = "Portrait"
        Me.ButtonTV_OUTPortrait.UseVisualStyleBackColor = False
        '
        'ButtonTV_OUTNTSCM
        '
        Me.ButtonTV_OUTNTSCM.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTNTSCM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTNTSCM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTNTSCM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTNTSCM.Location = New System.Drawing.Point(10, 81)
        Me.ButtonTV_OUTNTSCM.Name = "ButtonTV_OUTNTSCM"
        Me.ButtonTV_OUTNTSCM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTNTSCM.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTNTSCM.TabIndex = 55
        Me.ButtonTV_OUTNTSCM.Text = "NTSC M"
        Me.ButtonTV_OUTNTSCM.UseVisualStyleBackColor = False
        '
        'ButtonTV_OUTPALM
        '
        Me.ButtonTV_OUTPALM.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTPALM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTPALM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTPALM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTPALM.Location = New System.Drawing.Point(10, 62)
        Me.ButtonTV_OUTPALM.Name = "ButtonTV_OUTPALM"
        Me.ButtonTV_OUTPALM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTPALM.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTPALM.TabIndex = 53
        Me.ButtonTV_OUTPALM.Text = "PAL M"
        Me.ButtonTV_OUTPALM.UseVisualStyleBackColor = False
        '
        'ButtonTV_OUTDisable
        '
        Me.ButtonTV_OUTDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTDisable.Location = New System.Drawing.Point(10, 34)
        Me.ButtonTV_OUTDisable.Name = "ButtonTV_OUTDisable"
        Me.ButtonTV_OUTDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTDisable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTDisable.TabIndex = 52
        Me.ButtonTV_OUTDisable.Text = "Disable"
        Me.ButtonTV_OUTDisable.UseVisualStyleBackColor = False
        '
        'ButtonTV_OUTEnable
        '
        Me.ButtonTV_OUTEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUTEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUTEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUTEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUTEnable.Location = New System.Drawing.Point(10, 15)
        Me.ButtonTV_OUTEnable.Name = "ButtonTV_OUTEnable"
        Me.ButtonTV_OUTEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUTEnable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonTV_OUTEnable.TabIndex = 48
        Me.ButtonTV_OUTEnable.Text = "Enable"
        Me.ButtonTV_OUTEnable.UseVisualStyleBackColor = False
        '
        'GroupBoxTST_CAMERA
        '
        Me.GroupBoxTST_CAMERA.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.ComboBoxTST_CAMERA)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.TextBoxTST_CAMERAResponse)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.ButtonTST_CAMERA)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.TextBoxTST_CAMERASupportingData)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.LabelTST_CAMERAResponse)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.LabelTST_CAMERASupportingData)
        Me.GroupBoxTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_CAMERA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_CAMERA.Location = New System.Drawing.Point(3, 293)
        Me.GroupBoxTST_CAMERA.Name = "GroupBoxTST_CAMERA"
        Me.GroupBoxTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_CAMERA.Size = New System.Drawing.Size(240, 103)
        Me.GroupBoxTST_CAMERA.TabIndex = 166
        Me.GroupBoxTST_CAMERA.TabStop = False
        Me.GroupBoxTST_CAMERA.Text = "TST_CAMERA"
        '
        'ComboBoxTST_CAMERA
        '
        Me.ComboBoxTST_CAMERA.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_CAMERA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_CAMERA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_CAMERA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_CAMERA.Items.AddRange(New Object() {"Capture / Store JPEG to File", "Capture / Store BAYER10 to File", "Data Line Integrity", "Load Walking 1's Test Pattern", "Load Grayscale Test Pattern", "Load Blemish Test Pattern", "Load Focus Test Pattern", "Clear Test Pattern", "Get Viewfinder", "Stop Viewfinder", "Start External VF Min Resolution", "Start External VF Max Resolution", "Start External VF User Resolution", "Start Internal VF Min Resolution", "Start Internal VF Max Resolution", "Start Internal VF User Resolution", "Get Flash Mode", "Set Flash Mode Off", "Set Flash Mode On", "Set Flash Mode Auto", "Verify Calibration Data", "Get MIPI Frame Counters", "Reset MIPI Frame Counters", "Camera Read", "Camera Write", "Camera Detect", "Set JPEG Quality", "Disable Autofocus", "Enable Autofocus", "Camera AF Set Lens Position", "Query AF Score", "Query AF Lens Position", "Set Aperture/Shutter Settings", "Strobe Setting Timing", "Strobe Setting Quench Level", "Strobe Setting Set Charge Level", "Strobe Setting Disable Charge", "Strobe Setting Enable Charge", "Strobe Setting Charge Complete?", "Strobe Setting Disable Strobe", "Strobe Setting Enable Strobe", "Lens Cover Status", "Auto Shutter", "Closed Shutter", "Measure Luminance", "User Defined"})
        Me.ComboBoxTST_CAMERA.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_CAMERA.Name = "ComboBoxTST_CAMERA"
        Me.ComboBoxTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_CAMERA.Size = New System.Drawing.Size(224, 21)
        Me.ComboBoxTST_CAMERA.TabIndex = 103
        '
        'TextBoxTST_CAMERAResponse
        '
        Me.TextBoxTST_CAMERAResponse.AcceptsReturn = True
        Me.TextBoxTST_CAMERAResponse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_CAMERAResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_CAMERAResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_CAMERAResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_CAMERAResponse.Location = New System.Drawing.Point(64, 80)
        Me.TextBoxTST_CAMERAResponse.MaxLength = 0
        Me.TextBoxTST_CAMERAResponse.Name = "TextBoxTST_CAMERAResponse"
        Me.TextBoxTST_CAMERAResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_CAMERAResponse.Size = New System.Drawing.Size(128, 20)
        Me.TextBoxTST_CAMERAResponse.TabIndex = 82
        '
        'ButtonTST_CAMERA
        '
        Me.ButtonTST_CAMERA.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_CAMERA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_CAMERA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_CAMERA.Location = New System.Drawing.Point(200, 80)
        Me.ButtonTST_CAMERA.Name = "ButtonTST_CAMERA"
        Me.ButtonTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_CAMERA.Size = New System.Drawing.Size(32, 21)
        Me.ButtonTST_CAMERA.TabIndex = 81
        Me.ButtonTST_CAMERA.Text = "Set"
        Me.ButtonTST_CAMERA.UseVisualStyleBackColor = False
        '
        'TextBoxTST_CAMERASupportingData
        '
        Me.TextBoxTST_CAMERASupportingData.AcceptsReturn = True
        Me.TextBoxTST_CAMERASupportingData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_CAMERASupportingData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_CAMERASupportingData.Enabled = False
        Me.TextBoxTST_CAMERASupportingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_CAMERASupportingData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_CAMERASupportingData.Location = New System.Drawing.Point(8, 56)
        Me.TextBoxTST_CAMERASupportingData.MaxLength = 0
        Me.TextBoxTST_CAMERASupportingData.Name = "TextBoxTST_CAMERASupportingData"
        Me.TextBoxTST_CAMERASupportingData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_CAMERASupportingData.Size = New System.Drawing.Size(224, 20)
        Me.TextBoxTST_CAMERASupportingData.TabIndex = 80
        '
        'LabelTST_CAMERAResponse
        '
        Me.LabelTST_CAMERAResponse.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_CAMERAResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_CAMERAResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_CAMERAResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_CAMERAResponse.Location = New System.Drawing.Point(8, 80)
        Me.LabelTST_CAMERAResponse.Name = "LabelTST_CAMERAResponse"
        Me.LabelTST_CAMERAResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_CAMERAResponse.Size = New System.Drawing.Size(57, 17)
        Me.LabelTST_CAMERAResponse.TabIndex = 84
        Me.LabelTST_CAMERAResponse.Text = "Response:"
        '
        'LabelTST_CAMERASupportingData
        '
        Me.LabelTST_CAMERASupportingData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_CAMERASupportingData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_CAMERASupportingData.Enabled = False
        Me.LabelTST_CAMERASupportingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_CAMERASupportingData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_CAMERASupportingData.Location = New System.Drawing.Point(8, 40)
        Me.LabelTST_CAMERASupportingData.Name = "LabelTST_CAMERASupportingData"
        Me.LabelTST_CAMERASupportingData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_CAMERASupportingData.Size = New System.Drawing.Size(152, 17)
        Me.LabelTST_CAMERASupportingData.TabIndex = 83
        Me.LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
        '
        'GroupBoxTST_DISP
        '
        Me.GroupBoxTST_DISP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPHDMI)
        Me.GroupBoxTST_DISP.Controls.Add(Me.GroupBoxDisplayImage)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPEnable)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPDisable)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPFLOnFull)
        Me.GroupBoxTST_DISP.Controls.Add(Me.cmdTST_DISPFLOff)
        Me.GroupBoxTST_DISP.Controls.Add(Me.GroupBoxTST_DISPPreDefined)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPTVOut)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPCLI)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPMain)
        Me.GroupBoxTST_DISP.Controls.Add(Me.TextBoxTST_DISPGetDisplayConfig)
        Me.GroupBoxTST_DISP.Controls.Add(Me.ButtonTST_DISPGetDisplayConfig)
        Me.GroupBoxTST_DISP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_DISP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_DISP.Location = New System.Drawing.Point(249, 217)
        Me.GroupBoxTST_DISP.Name = "GroupBoxTST_DISP"
        Me.GroupBoxTST_DISP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_DISP.Size = New System.Drawing.Size(188, 267)
        Me.GroupBoxTST_DISP.TabIndex = 167
        Me.GroupBoxTST_DISP.TabStop = False
        Me.GroupBoxTST_DISP.Text = "TST_DISP"
        '
        'ButtonTST_DISPHDMI
        '
        Me.ButtonTST_DISPHDMI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPHDMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPHDMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPHDMI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPHDMI.Location = New System.Drawing.Point(8, 116)
        Me.ButtonTST_DISPHDMI.Name = "ButtonTST_DISPHDMI"
        Me.ButtonTST_DISPHDMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPHDMI.Size = New System.Drawing.Size(65, 19)
        Me.ButtonTST_DISPHDMI.TabIndex = 72
        Me.ButtonTST_DISPHDMI.Text = "HDMI"
        Me.ButtonTST_DISPHDMI.UseVisualStyleBackColor = False
        '
        'GroupBoxDisplayImage
        '
        Me.GroupBoxDisplayImage.Controls.Add(Me.TextBoxDisplayImageFilename)
        Me.GroupBoxDisplayImage.Controls.Add(Me.LabelDisplayImageFileName)
        Me.GroupBoxDisplayImage.Controls.Add(Me.ButtonDisplayImage)
        Me.GroupBoxDisplayImage.Location = New System.Drawing.Point(6, 207)
        Me.GroupBoxDisplayImage.Name = "GroupBoxDisplayImage"
        Me.GroupBoxDisplayImage.Size = New System.Drawing.Size(177, 54)
        Me.GroupBoxDisplayImage.TabIndex = 71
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
        'cmdTST_DISPEnable
        '
        Me.cmdTST_DISPEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTST_DISPEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTST_DISPEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTST_DISPEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTST_DISPEnable.Location = New System.Drawing.Point(79, 123)
        Me.cmdTST_DISPEnable.Name = "cmdTST_DISPEnable"
        Me.cmdTST_DISPEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTST_DISPEnable.Size = New System.Drawing.Size(73, 21)
        Me.cmdTST_DISPEnable.TabIndex = 69
        Me.cmdTST_DISPEnable.Text = "Enable"
        Me.cmdTST_DISPEnable.UseVisualStyleBackColor = False
        '
        'cmdTST_DISPDisable
        '
        Me.cmdTST_DISPDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTST_DISPDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTST_DISPDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTST_DISPDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTST_DISPDisable.Location = New System.Drawing.Point(79, 103)
        Me.cmdTST_DISPDisable.Name = "cmdTST_DISPDisable"
        Me.cmdTST_DISPDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTST_DISPDisable.Size = New System.Drawing.Size(73, 21)
        Me.cmdTST_DISPDisable.TabIndex = 68
        Me.cmdTST_DISPDisable.Text = "Disable"
        Me.cmdTST_DISPDisable.UseVisualStyleBackColor = False
        '
        'cmdTST_DISPFLOnFull
        '
        Me.cmdTST_DISPFLOnFull.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTST_DISPFLOnFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTST_DISPFLOnFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTST_DISPFLOnFull.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTST_DISPFLOnFull.Location = New System.Drawing.Point(79, 82)
        Me.cmdTST_DISPFLOnFull.Name = "cmdTST_DISPFLOnFull"
        Me.cmdTST_DISPFLOnFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTST_DISPFLOnFull.Size = New System.Drawing.Size(73, 21)
        Me.cmdTST_DISPFLOnFull.TabIndex = 67
        Me.cmdTST_DISPFLOnFull.Text = "FL On-Full"
        Me.cmdTST_DISPFLOnFull.UseVisualStyleBackColor = False
        '
        'cmdTST_DISPFLOff
        '
        Me.cmdTST_DISPFLOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTST_DISPFLOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTST_DISPFLOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTST_DISPFLOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTST_DISPFLOff.Location = New System.Drawing.Point(79, 62)
        Me.cmdTST_DISPFLOff.Name = "cmdTST_DISPFLOff"
        Me.cmdTST_DISPFLOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTST_DISPFLOff.Size = New System.Drawing.Size(73, 21)
        Me.cmdTST_DISPFLOff.TabIndex = 66
        Me.cmdTST_DISPFLOff.Text = "FL Off"
        Me.cmdTST_DISPFLOff.UseVisualStyleBackColor = False
        '
        'GroupBoxTST_DISPPreDefined
        '
        Me.GroupBoxTST_DISPPreDefined.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_DISPPreDefined.Controls.Add(Me.ComboBoxTST_DISPPreDefined)
        Me.GroupBoxTST_DISPPreDefined.Controls.Add(Me.ButtonTST_DISPPreDefined)
        Me.GroupBoxTST_DISPPreDefined.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_DISPPreDefined.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_DISPPreDefined.Location = New System.Drawing.Point(6, 141)
        Me.GroupBoxTST_DISPPreDefined.Name = "GroupBoxTST_DISPPreDefined"
        Me.GroupBoxTST_DISPPreDefined.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_DISPPreDefined.Size = New System.Drawing.Size(152, 65)
        Me.GroupBoxTST_DISPPreDefined.TabIndex = 60
        Me.GroupBoxTST_DISPPreDefined.TabStop = False
        Me.GroupBoxTST_DISPPreDefined.Text = "Pre Defined"
        '
        'ComboBoxTST_DISPPreDefined
        '
        Me.ComboBoxTST_DISPPreDefined.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_DISPPreDefined.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_DISPPreDefined.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_DISPPreDefined.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_DISPPreDefined.Items.AddRange(New Object() {"00 - All pixels Off", "01 - All pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Boarder On", "06 - Horizontal Zebra", "07 - Vertical Zebra", "08 - 16 Color Strip", "09 - All White", "0A - All Black", "0B - All Red", "0C - All Blue", "0D - All Green", "0E - 8 Color Box"})
        Me.ComboBoxTST_DISPPreDefined.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_DISPPreDefined.Name = "ComboBoxTST_DISPPreDefined"
        Me.ComboBoxTST_DISPPreDefined.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_DISPPreDefined.Size = New System.Drawing.Size(136, 21)
        Me.ComboBoxTST_DISPPreDefined.TabIndex = 62
        Me.ComboBoxTST_DISPPreDefined.Text = "Select"
        '
        'ButtonTST_DISPPreDefined
        '
        Me.ButtonTST_DISPPreDefined.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPPreDefined.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPPreDefined.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPPreDefined.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPPreDefined.Location = New System.Drawing.Point(72, 40)
        Me.ButtonTST_DISPPreDefined.Name = "ButtonTST_DISPPreDefined"
        Me.ButtonTST_DISPPreDefined.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPPreDefined.Size = New System.Drawing.Size(31, 19)
        Me.ButtonTST_DISPPreDefined.TabIndex = 61
        Me.ButtonTST_DISPPreDefined.Text = "Set"
        Me.ButtonTST_DISPPreDefined.UseVisualStyleBackColor = False
        '
        'ButtonTST_DISPTVOut
        '
        Me.ButtonTST_DISPTVOut.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPTVOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPTVOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPTVOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPTVOut.Location = New System.Drawing.Point(8, 98)
        Me.ButtonTST_DISPTVOut.Name = "ButtonTST_DISPTVOut"
        Me.ButtonTST_DISPTVOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPTVOut.Size = New System.Drawing.Size(65, 19)
        Me.ButtonTST_DISPTVOut.TabIndex = 11
        Me.ButtonTST_DISPTVOut.Text = "TV Out"
        Me.ButtonTST_DISPTVOut.UseVisualStyleBackColor = False
        '
        'ButtonTST_DISPCLI
        '
        Me.ButtonTST_DISPCLI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPCLI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPCLI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPCLI.Location = New System.Drawing.Point(8, 80)
        Me.ButtonTST_DISPCLI.Name = "ButtonTST_DISPCLI"
        Me.ButtonTST_DISPCLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPCLI.Size = New System.Drawing.Size(65, 19)
        Me.ButtonTST_DISPCLI.TabIndex = 10
        Me.ButtonTST_DISPCLI.Text = "CLI"
        Me.ButtonTST_DISPCLI.UseVisualStyleBackColor = False
        '
        'ButtonTST_DISPMain
        '
        Me.ButtonTST_DISPMain.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPMain.Location = New System.Drawing.Point(8, 62)
        Me.ButtonTST_DISPMain.Name = "ButtonTST_DISPMain"
        Me.ButtonTST_DISPMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPMain.Size = New System.Drawing.Size(65, 19)
        Me.ButtonTST_DISPMain.TabIndex = 9
        Me.ButtonTST_DISPMain.Text = "Main"
        Me.ButtonTST_DISPMain.UseVisualStyleBackColor = False
        '
        'TextBoxTST_DISPGetDisplayConfig
        '
        Me.TextBoxTST_DISPGetDisplayConfig.AcceptsReturn = True
        Me.TextBoxTST_DISPGetDisplayConfig.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_DISPGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_DISPGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_DISPGetDisplayConfig.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_DISPGetDisplayConfig.Location = New System.Drawing.Point(8, 40)
        Me.TextBoxTST_DISPGetDisplayConfig.MaxLength = 0
        Me.TextBoxTST_DISPGetDisplayConfig.Name = "TextBoxTST_DISPGetDisplayConfig"
        Me.TextBoxTST_DISPGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_DISPGetDisplayConfig.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxTST_DISPGetDisplayConfig.TabIndex = 8
        '
        'ButtonTST_DISPGetDisplayConfig
        '
        Me.ButtonTST_DISPGetDisplayConfig.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPGetDisplayConfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPGetDisplayConfig.Location = New System.Drawing.Point(8, 16)
        Me.ButtonTST_DISPGetDisplayConfig.Name = "ButtonTST_DISPGetDisplayConfig"
        Me.ButtonTST_DISPGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPGetDisplayConfig.Size = New System.Drawing.Size(100, 21)
        Me.ButtonTST_DISPGetDisplayConfig.TabIndex = 7
        Me.ButtonTST_DISPGetDisplayConfig.Text = "Get Display Config"
        Me.ButtonTST_DISPGetDisplayConfig.UseVisualStyleBackColor = False
        '
        'frmTouchScreen
        '
        Me.frmTouchScreen.BackColor = System.Drawing.SystemColors.Control
        Me.frmTouchScreen.Controls.Add(Me.TextBoxTOUCH_SCREENFirmware)
        Me.frmTouchScreen.Controls.Add(Me.ButtonTOUCH_SCREENQueryFirmware)
        Me.frmTouchScreen.Controls.Add(Me.ButtonTOUCH_SCREENFileFirmware)
        Me.frmTouchScreen.Controls.Add(Me.ButtonTOUCH_SCREENDefaultFirmware)
        Me.frmTouchScreen.Controls.Add(Me.ButtonTOUCH_SCREENSecondary)
        Me.frmTouchScreen.Controls.Add(Me.ButtonTOUCH_SCREENMain)
        Me.frmTouchScreen.Controls.Add(Me.TextBoxTOUCH_SCREENSensitivity)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenSensitivity)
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
        Me.frmTouchScreen.Location = New System.Drawing.Point(609, 2)
        Me.frmTouchScreen.Name = "frmTouchScreen"
        Me.frmTouchScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTouchScreen.Size = New System.Drawing.Size(301, 209)
        Me.frmTouchScreen.TabIndex = 168
        Me.frmTouchScreen.TabStop = False
        Me.frmTouchScreen.Text = "TOUCH_SCREEN"
        '
        'TextBoxTOUCH_SCREENFirmware
        '
        Me.TextBoxTOUCH_SCREENFirmware.AcceptsReturn = True
        Me.TextBoxTOUCH_SCREENFirmware.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTOUCH_SCREENFirmware.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTOUCH_SCREENFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTOUCH_SCREENFirmware.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTOUCH_SCREENFirmware.Location = New System.Drawing.Point(176, 183)
        Me.TextBoxTOUCH_SCREENFirmware.MaxLength = 0
        Me.TextBoxTOUCH_SCREENFirmware.Name = "TextBoxTOUCH_SCREENFirmware"
        Me.TextBoxTOUCH_SCREENFirmware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTOUCH_SCREENFirmware.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxTOUCH_SCREENFirmware.TabIndex = 38
        '
        'ButtonTOUCH_SCREENQueryFirmware
        '
        Me.ButtonTOUCH_SCREENQueryFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTOUCH_SCREENQueryFirmware.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTOUCH_SCREENQueryFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTOUCH_SCREENQueryFirmware.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTOUCH_SCREENQueryFirmware.Location = New System.Drawing.Point(194, 158)
        Me.ButtonTOUCH_SCREENQueryFirmware.Name = "ButtonTOUCH_SCREENQueryFirmware"
        Me.ButtonTOUCH_SCREENQueryFirmware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTOUCH_SCREENQueryFirmware.Size = New System.Drawing.Size(81, 21)
        Me.ButtonTOUCH_SCREENQueryFirmware.TabIndex = 37
        Me.ButtonTOUCH_SCREENQueryFirmware.Text = "Query Firm"
        Me.ButtonTOUCH_SCREENQueryFirmware.UseVisualStyleBackColor = False
        '
        'ButtonTOUCH_SCREENFileFirmware
        '
        Me.ButtonTOUCH_SCREENFileFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTOUCH_SCREENFileFirmware.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTOUCH_SCREENFileFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTOUCH_SCREENFileFirmware.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTOUCH_SCREENFileFirmware.Location = New System.Drawing.Point(194, 138)
        Me.ButtonTOUCH_SCREENFileFirmware.Name = "ButtonTOUCH_SCREENFileFirmware"
        Me.ButtonTOUCH_SCREENFileFirmware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTOUCH_SCREENFileFirmware.Size = New System.Drawing.Size(81, 21)
        Me.ButtonTOUCH_SCREENFileFirmware.TabIndex = 35
        Me.ButtonTOUCH_SCREENFileFirmware.Text = "File Firm"
        Me.ButtonTOUCH_SCREENFileFirmware.UseVisualStyleBackColor = False
        '
        'ButtonTOUCH_SCREENDefaultFirmware
        '
        Me.ButtonTOUCH_SCREENDefaultFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTOUCH_SCREENDefaultFirmware.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTOUCH_SCREENDefaultFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTOUCH_SCREENDefaultFirmware.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTOUCH_SCREENDefaultFirmware.Location = New System.Drawing.Point(194, 118)
        Me.ButtonTOUCH_SCREENDefaultFirmware.Name = "ButtonTOUCH_SCREENDefaultFirmware"
        Me.ButtonTOUCH_SCREENDefaultFirmware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTOUCH_SCREENDefaultFirmware.Size = New System.Drawing.Size(81, 21)
        Me.ButtonTOUCH_SCREENDefaultFirmware.TabIndex = 36
        Me.ButtonTOUCH_SCREENDefaultFirmware.Text = "Default Firm"
        Me.ButtonTOUCH_SCREENDefaultFirmware.UseVisualStyleBackColor = False
        '
        'ButtonTOUCH_SCREENSecondary
        '
        Me.ButtonTOUCH_SCREENSecondary.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTOUCH_SCREENSecondary.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTOUCH_SCREENSecondary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTOUCH_SCREENSecondary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTOUCH_SCREENSecondary.Location = New System.Drawing.Point(194, 88)
        Me.ButtonTOUCH_SCREENSecondary.Name = "ButtonTOUCH_SCREENSecondary"
        Me.ButtonTOUCH_SCREENSecondary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTOUCH_SCREENSecondary.Size = New System.Drawing.Size(81, 21)
        Me.ButtonTOUCH_SCREENSecondary.TabIndex = 33
        Me.ButtonTOUCH_SCREENSecondary.Text = "Sec Touch"
        Me.ButtonTOUCH_SCREENSecondary.UseVisualStyleBackColor = False
        '
        'ButtonTOUCH_SCREENMain
        '
        Me.ButtonTOUCH_SCREENMain.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTOUCH_SCREENMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTOUCH_SCREENMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTOUCH_SCREENMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTOUCH_SCREENMain.Location = New System.Drawing.Point(194, 68)
        Me.ButtonTOUCH_SCREENMain.Name = "ButtonTOUCH_SCREENMain"
        Me.ButtonTOUCH_SCREENMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTOUCH_SCREENMain.Size = New System.Drawing.Size(81, 21)
        Me.ButtonTOUCH_SCREENMain.TabIndex = 34
        Me.ButtonTOUCH_SCREENMain.Text = "Main Touch"
        Me.ButtonTOUCH_SCREENMain.UseVisualStyleBackColor = False
        '
        'TextBoxTOUCH_SCREENSensitivity
        '
        Me.TextBoxTOUCH_SCREENSensitivity.AcceptsReturn = True
        Me.TextBoxTOUCH_SCREENSensitivity.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTOUCH_SCREENSensitivity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTOUCH_SCREENSensitivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTOUCH_SCREENSensitivity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTOUCH_SCREENSensitivity.Location = New System.Drawing.Point(105, 160)
        Me.TextBoxTOUCH_SCREENSensitivity.MaxLength = 0
        Me.TextBoxTOUCH_SCREENSensitivity.Name = "TextBoxTOUCH_SCREENSensitivity"
        Me.TextBoxTOUCH_SCREENSensitivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTOUCH_SCREENSensitivity.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxTOUCH_SCREENSensitivity.TabIndex = 32
        '
        'cmdTouchScreenSensitivity
        '
        Me.cmdTouchScreenSensitivity.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenSensitivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenSensitivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenSensitivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenSensitivity.Location = New System.Drawing.Point(4, 160)
        Me.cmdTouchScreenSensitivity.Name = "cmdTouchScreenSensitivity"
        Me.cmdTouchScreenSensitivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenSensitivity.Size = New System.Drawing.Size(96, 21)
        Me.cmdTouchScreenSensitivity.TabIndex = 31
        Me.cmdTouchScreenSensitivity.Text = "Read Sensitivity"
        Me.cmdTouchScreenSensitivity.UseVisualStyleBackColor = False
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
        Me.cmdTouchScreenPosition.Size = New System.Drawing.Size(81, 21)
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
        Me.cmdTouchScreenSetPosition.Location = New System.Drawing.Point(8, 60)
        Me.cmdTouchScreenSetPosition.Name = "cmdTouchScreenSetPosition"
        Me.cmdTouchScreenSetPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenSetPosition.Size = New System.Drawing.Size(81, 21)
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
        Me.txtPollTime.Location = New System.Drawing.Point(251, 44)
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
        Me.cmdTouchScreenPollOff.Location = New System.Drawing.Point(232, 12)
        Me.cmdTouchScreenPollOff.Name = "cmdTouchScreenPollOff"
        Me.cmdTouchScreenPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOff.Size = New System.Drawing.Size(57, 21)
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
        Me.cmdTouchScreenPollOn.Location = New System.Drawing.Point(176, 12)
        Me.cmdTouchScreenPollOn.Name = "cmdTouchScreenPollOn"
        Me.cmdTouchScreenPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOn.Size = New System.Drawing.Size(57, 21)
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
        Me.cmdTouchScreenPressure.Location = New System.Drawing.Point(4, 24)
        Me.cmdTouchScreenPressure.Name = "cmdTouchScreenPressure"
        Me.cmdTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPressure.Size = New System.Drawing.Size(89, 21)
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
        Me.lblPollTime.Location = New System.Drawing.Point(160, 36)
        Me.lblPollTime.Name = "lblPollTime"
        Me.lblPollTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPollTime.Size = New System.Drawing.Size(85, 35)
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
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ComboBoxDMBMeasureRx)
        Me.GroupBox3.Controls.Add(Me.ButtonDMBMeasureRx)
        Me.GroupBox3.Controls.Add(Me.TextBoxDMBMeasureRx)
        Me.GroupBox3.Controls.Add(Me.ButtonDMBDisable)
        Me.GroupBox3.Controls.Add(Me.ButtonDMBEnableTDMB)
        Me.GroupBox3.Controls.Add(Me.ButtonDMBSetFreq)
        Me.GroupBox3.Controls.Add(Me.TextBoxDMBFrequency)
        Me.GroupBox3.Controls.Add(Me.ButtonDMBEnableCMMB)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(443, 162)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(130, 228)
        Me.GroupBox3.TabIndex = 169
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DMB"
        '
        'ComboBoxDMBMeasureRx
        '
        Me.ComboBoxDMBMeasureRx.FormattingEnabled = True
        Me.ComboBoxDMBMeasureRx.Items.AddRange(New Object() {"00 - In Band Power", "01 - S/N Ratio", "02 - BER", "03 - RF Lock Status", "04 - Demod Lock Status", "05 - Carrier Offset", "06 - BW", "07 - TDMB Byte Stream Compare"})
        Me.ComboBoxDMBMeasureRx.Location = New System.Drawing.Point(4, 171)
        Me.ComboBoxDMBMeasureRx.Name = "ComboBoxDMBMeasureRx"
        Me.ComboBoxDMBMeasureRx.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxDMBMeasureRx.TabIndex = 59
        Me.ComboBoxDMBMeasureRx.Text = "Select Meas Type"
        '
        'ButtonDMBMeasureRx
        '
        Me.ButtonDMBMeasureRx.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDMBMeasureRx.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDMBMeasureRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDMBMeasureRx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDMBMeasureRx.Location = New System.Drawing.Point(10, 146)
        Me.ButtonDMBMeasureRx.Name = "ButtonDMBMeasureRx"
        Me.ButtonDMBMeasureRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDMBMeasureRx.Size = New System.Drawing.Size(106, 20)
        Me.ButtonDMBMeasureRx.TabIndex = 58
        Me.ButtonDMBMeasureRx.Text = "Measure Rx"
        Me.ButtonDMBMeasureRx.UseVisualStyleBackColor = False
        '
        'TextBoxDMBMeasureRx
        '
        Me.TextBoxDMBMeasureRx.AcceptsReturn = True
        Me.TextBoxDMBMeasureRx.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDMBMeasureRx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDMBMeasureRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDMBMeasureRx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDMBMeasureRx.Location = New System.Drawing.Point(10, 196)
        Me.TextBoxDMBMeasureRx.MaxLength = 0
        Me.TextBoxDMBMeasureRx.Name = "TextBoxDMBMeasureRx"
        Me.TextBoxDMBMeasureRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDMBMeasureRx.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxDMBMeasureRx.TabIndex = 57
        '
        'ButtonDMBDisable
        '
        Me.ButtonDMBDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDMBDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDMBDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDMBDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDMBDisable.Location = New System.Drawing.Point(10, 53)
        Me.ButtonDMBDisable.Name = "ButtonDMBDisable"
        Me.ButtonDMBDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDMBDisable.Size = New System.Drawing.Size(106, 20)
        Me.ButtonDMBDisable.TabIndex = 52
        Me.ButtonDMBDisable.Text = "Disable"
        Me.ButtonDMBDisable.UseVisualStyleBackColor = False
        '
        'ButtonDMBEnableTDMB
        '
        Me.ButtonDMBEnableTDMB.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDMBEnableTDMB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDMBEnableTDMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDMBEnableTDMB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDMBEnableTDMB.Location = New System.Drawing.Point(10, 34)
        Me.ButtonDMBEnableTDMB.Name = "ButtonDMBEnableTDMB"
        Me.ButtonDMBEnableTDMB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDMBEnableTDMB.Size = New System.Drawing.Size(106, 20)
        Me.ButtonDMBEnableTDMB.TabIndex = 56
        Me.ButtonDMBEnableTDMB.Text = "Enable TDMB"
        Me.ButtonDMBEnableTDMB.UseVisualStyleBackColor = False
        '
        'ButtonDMBSetFreq
        '
        Me.ButtonDMBSetFreq.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDMBSetFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDMBSetFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDMBSetFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDMBSetFreq.Location = New System.Drawing.Point(10, 88)
        Me.ButtonDMBSetFreq.Name = "ButtonDMBSetFreq"
        Me.ButtonDMBSetFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDMBSetFreq.Size = New System.Drawing.Size(106, 20)
        Me.ButtonDMBSetFreq.TabIndex = 55
        Me.ButtonDMBSetFreq.Text = "Set Freq"
        Me.ButtonDMBSetFreq.UseVisualStyleBackColor = False
        '
        'TextBoxDMBFrequency
        '
        Me.TextBoxDMBFrequency.AcceptsReturn = True
        Me.TextBoxDMBFrequency.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDMBFrequency.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDMBFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDMBFrequency.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDMBFrequency.Location = New System.Drawing.Point(10, 114)
        Me.TextBoxDMBFrequency.MaxLength = 0
        Me.TextBoxDMBFrequency.Name = "TextBoxDMBFrequency"
        Me.TextBoxDMBFrequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDMBFrequency.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxDMBFrequency.TabIndex = 54
        '
        'ButtonDMBEnableCMMB
        '
        Me.ButtonDMBEnableCMMB.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDMBEnableCMMB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDMBEnableCMMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDMBEnableCMMB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDMBEnableCMMB.Location = New System.Drawing.Point(10, 15)
        Me.ButtonDMBEnableCMMB.Name = "ButtonDMBEnableCMMB"
        Me.ButtonDMBEnableCMMB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDMBEnableCMMB.Size = New System.Drawing.Size(106, 20)
        Me.ButtonDMBEnableCMMB.TabIndex = 48
        Me.ButtonDMBEnableCMMB.Text = "Enable CMMB"
        Me.ButtonDMBEnableCMMB.UseVisualStyleBackColor = False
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
        Me.frmRawTestCommand.Location = New System.Drawing.Point(532, 393)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.Size = New System.Drawing.Size(376, 134)
        Me.frmRawTestCommand.TabIndex = 170
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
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
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 40)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command select" & _
            "ion below or USB test commands will not function."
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
        'FormCommon_P2K_6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.frmTouchScreen)
        Me.Controls.Add(Me.GroupBoxTST_DISP)
        Me.Controls.Add(Me.GroupBoxTST_CAMERA)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBoxTST_MSD)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBoxLEDS)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCommon_P2K_6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBoxLEDS.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxTST_MSD.ResumeLayout(False)
        Me.GroupBoxTST_MSD.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBoxTST_CAMERA.ResumeLayout(False)
        Me.GroupBoxTST_CAMERA.PerformLayout()
        Me.GroupBoxTST_DISP.ResumeLayout(False)
        Me.GroupBoxTST_DISP.PerformLayout()
        Me.GroupBoxDisplayImage.ResumeLayout(False)
        Me.GroupBoxDisplayImage.PerformLayout()
        Me.GroupBoxTST_DISPPreDefined.ResumeLayout(False)
        Me.frmTouchScreen.ResumeLayout(False)
        Me.frmTouchScreen.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmRawTestCommand.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
