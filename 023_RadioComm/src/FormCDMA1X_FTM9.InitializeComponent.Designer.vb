Partial Public Class FormCDMA1X_FTM9
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBoxSetMode = New System.Windows.Forms.GroupBox
        Me.ButtonSetModeMediaFlo = New System.Windows.Forms.Button
        Me.GroupBoxLNASelect = New System.Windows.Forms.GroupBox
        Me.ButtonLNASelectLNA2 = New System.Windows.Forms.Button
        Me.ButtonLNASelectLNA1 = New System.Windows.Forms.Button
        Me.GroupBoxRFSwitchConfig = New System.Windows.Forms.GroupBox
        Me.ButtonRFSwitchConfigCTL1HighCTL2High = New System.Windows.Forms.Button
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low = New System.Windows.Forms.Button
        Me.ButtonRFSwitchConfigCTL1LowCTL2High = New System.Windows.Forms.Button
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low = New System.Windows.Forms.Button
        Me.GroupBoxSetChannel = New System.Windows.Forms.GroupBox
        Me.ButtonTunePLL = New System.Windows.Forms.Button
        Me.TextBoxSetChannelFreq = New System.Windows.Forms.TextBox
        Me.TextBoxSetChannelChannel = New System.Windows.Forms.TextBox
        Me.ButtonSetChannel = New System.Windows.Forms.Button
        Me.LabelSetChannelFreq = New System.Windows.Forms.Label
        Me.GroupBoxSynthLock = New System.Windows.Forms.GroupBox
        Me.ButtonSynthLock = New System.Windows.Forms.Button
        Me.TextBoxSynthLock = New System.Windows.Forms.TextBox
        Me.GroupBoxGetAGCState = New System.Windows.Forms.GroupBox
        Me.TextBoxGetAGCStateDVGA = New System.Windows.Forms.TextBox
        Me.TextBoxGetAGCStateGS = New System.Windows.Forms.TextBox
        Me.LabelGetAGCStateDVGA = New System.Windows.Forms.Label
        Me.LabelGetAGCStateGS = New System.Windows.Forms.Label
        Me.ButtonGetAGCState = New System.Windows.Forms.Button
        Me.GroupBoxSetGainState = New System.Windows.Forms.GroupBox
        Me.ButtonSetGainStateLNA3 = New System.Windows.Forms.Button
        Me.ButtonSetGainStateLNA2 = New System.Windows.Forms.Button
        Me.ButtonSetGainStateLNA1 = New System.Windows.Forms.Button
        Me.ButtonSetGainStateLNA0 = New System.Windows.Forms.Button
        Me.GroupBoxGetRxRSSI = New System.Windows.Forms.GroupBox
        Me.ButtonGetRxRSSI = New System.Windows.Forms.Button
        Me.TextBoxGetRxRSSI = New System.Windows.Forms.TextBox
        Me.GroupBoxGetIM2 = New System.Windows.Forms.GroupBox
        Me.TextBoxGetIM2Trans = New System.Windows.Forms.TextBox
        Me.TextBoxGetIM2Q = New System.Windows.Forms.TextBox
        Me.TextBoxGetIM2I = New System.Windows.Forms.TextBox
        Me.TextBoxGetIM2Suppression = New System.Windows.Forms.TextBox
        Me.LabelGetIM2Trans = New System.Windows.Forms.Label
        Me.LabelGetIM2Q = New System.Windows.Forms.Label
        Me.LabelGetIM2I = New System.Windows.Forms.Label
        Me.LabelGetIM2Suppression = New System.Windows.Forms.Label
        Me.ButtonGetIM2 = New System.Windows.Forms.Button
        Me.GroupBoxWriteCalData = New System.Windows.Forms.GroupBox
        Me.ButtonWriteCalData = New System.Windows.Forms.Button
        Me.frmtestgetdvgaoffset = New System.Windows.Forms.GroupBox
        Me.ComboBoxGetRSSICalPointGainState = New System.Windows.Forms.ComboBox
        Me.TextBoxGetRSSICalPointRFLevel = New System.Windows.Forms.TextBox
        Me.LabelGetRSSICalPointRFLevel = New System.Windows.Forms.Label
        Me.ButtonGetRSSICalPoint = New System.Windows.Forms.Button
        Me.TextBoxGetRSSICalPoint = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LineAUDTNGEN = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBoxMBPGetRSSICalPoint = New System.Windows.Forms.GroupBox
        Me.TextBoxMBPGetRSSICalPointSampleCount = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxMBPGetRSSICalPointIndex = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxMBPGetRSSICalPointInputPower = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonMBPGetRSSICalPoint = New System.Windows.Forms.Button
        Me.TextBoxMBPGetRSSICalPoint = New System.Windows.Forms.TextBox
        Me.GroupBoxMBPGetRSSI = New System.Windows.Forms.GroupBox
        Me.ButtonMBPGetRSSI = New System.Windows.Forms.Button
        Me.TextBoxMBPGetRSSI = New System.Windows.Forms.TextBox
        Me.GroupBoxMBPGetAGCState = New System.Windows.Forms.GroupBox
        Me.TextBoxMBPGetAGCStateState = New System.Windows.Forms.TextBox
        Me.TextBoxMBPGetAGCStateDVGA = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonMBPGetAGCState = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxMBPWriteCalDataToNVItemData = New System.Windows.Forms.TextBox
        Me.TextBoxMBPWriteCalDataToNVItemCode = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonMBPWriteCalDataToNV = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPSetRFOnActive = New System.Windows.Forms.Button
        Me.ButtonMBPSetRFOnInactive = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPPowerDown = New System.Windows.Forms.Button
        Me.ButtonMBPPowerUp = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPLNASelectL = New System.Windows.Forms.Button
        Me.ButtonMBPLNASelectLow = New System.Windows.Forms.Button
        Me.ButtonMBPLNASelectHigh = New System.Windows.Forms.Button
        Me.ButtonMBPLNASelectUHF = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPRFSetAntTune = New System.Windows.Forms.Button
        Me.TextBoxMBPRFSetAntTune = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPSynthLock = New System.Windows.Forms.Button
        Me.TextBoxMBPSynthLock = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPSetLNAEnable = New System.Windows.Forms.Button
        Me.ButtonMBPSetLNADisable = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPToggleTCXOOn = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPSetGainState = New System.Windows.Forms.Button
        Me.TextBoxMBPSetGainState = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPTunePLL = New System.Windows.Forms.Button
        Me.TextBoxMBPTunePLL = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPSetAGCDefault = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ButtonMBPLoadAGCCalChanList = New System.Windows.Forms.Button
        Me.TextBoxMBPLoadAGCCalChanList = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TextBoxMBPLoadRSSICalPointCalPoint = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxMBPLoadRSSICalPointAISChan = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxMBPLoadRSSICalPointGainState = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonMBPLoadRSSICalPoint = New System.Windows.Forms.Button
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBoxMBPRFInitializeBandwidth = New System.Windows.Forms.ComboBox
        Me.ComboBoxMBPRFInitializeRFMode = New System.Windows.Forms.ComboBox
        Me.TextBoxMBPRFInitializeFreq = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButtonMBPRFInitialize = New System.Windows.Forms.Button
        Me.GroupBoxSetMode.SuspendLayout()
        Me.GroupBoxLNASelect.SuspendLayout()
        Me.GroupBoxRFSwitchConfig.SuspendLayout()
        Me.GroupBoxSetChannel.SuspendLayout()
        Me.GroupBoxSynthLock.SuspendLayout()
        Me.GroupBoxGetAGCState.SuspendLayout()
        Me.GroupBoxSetGainState.SuspendLayout()
        Me.GroupBoxGetRxRSSI.SuspendLayout()
        Me.GroupBoxGetIM2.SuspendLayout()
        Me.GroupBoxWriteCalData.SuspendLayout()
        Me.frmtestgetdvgaoffset.SuspendLayout()
        Me.GroupBoxMBPGetRSSICalPoint.SuspendLayout()
        Me.GroupBoxMBPGetRSSI.SuspendLayout()
        Me.GroupBoxMBPGetAGCState.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxSetMode
        '
        Me.GroupBoxSetMode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSetMode.Controls.Add(Me.ButtonSetModeMediaFlo)
        Me.GroupBoxSetMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSetMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSetMode.Location = New System.Drawing.Point(8, 26)
        Me.GroupBoxSetMode.Name = "GroupBoxSetMode"
        Me.GroupBoxSetMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSetMode.Size = New System.Drawing.Size(84, 42)
        Me.GroupBoxSetMode.TabIndex = 165
        Me.GroupBoxSetMode.TabStop = False
        Me.GroupBoxSetMode.Text = "Set Mode"
        '
        'ButtonSetModeMediaFlo
        '
        Me.ButtonSetModeMediaFlo.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetModeMediaFlo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetModeMediaFlo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetModeMediaFlo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetModeMediaFlo.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSetModeMediaFlo.Name = "ButtonSetModeMediaFlo"
        Me.ButtonSetModeMediaFlo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetModeMediaFlo.Size = New System.Drawing.Size(64, 19)
        Me.ButtonSetModeMediaFlo.TabIndex = 19
        Me.ButtonSetModeMediaFlo.Text = "Media Flo"
        Me.ButtonSetModeMediaFlo.UseVisualStyleBackColor = False
        '
        'GroupBoxLNASelect
        '
        Me.GroupBoxLNASelect.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLNASelect.Controls.Add(Me.ButtonLNASelectLNA2)
        Me.GroupBoxLNASelect.Controls.Add(Me.ButtonLNASelectLNA1)
        Me.GroupBoxLNASelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLNASelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLNASelect.Location = New System.Drawing.Point(8, 74)
        Me.GroupBoxLNASelect.Name = "GroupBoxLNASelect"
        Me.GroupBoxLNASelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLNASelect.Size = New System.Drawing.Size(84, 64)
        Me.GroupBoxLNASelect.TabIndex = 167
        Me.GroupBoxLNASelect.TabStop = False
        Me.GroupBoxLNASelect.Text = "LNA Select"
        '
        'ButtonLNASelectLNA2
        '
        Me.ButtonLNASelectLNA2.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonLNASelectLNA2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonLNASelectLNA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLNASelectLNA2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonLNASelectLNA2.Location = New System.Drawing.Point(16, 34)
        Me.ButtonLNASelectLNA2.Name = "ButtonLNASelectLNA2"
        Me.ButtonLNASelectLNA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonLNASelectLNA2.Size = New System.Drawing.Size(57, 19)
        Me.ButtonLNASelectLNA2.TabIndex = 20
        Me.ButtonLNASelectLNA2.Text = "LNA 2"
        Me.ButtonLNASelectLNA2.UseVisualStyleBackColor = False
        '
        'ButtonLNASelectLNA1
        '
        Me.ButtonLNASelectLNA1.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonLNASelectLNA1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonLNASelectLNA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLNASelectLNA1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonLNASelectLNA1.Location = New System.Drawing.Point(16, 16)
        Me.ButtonLNASelectLNA1.Name = "ButtonLNASelectLNA1"
        Me.ButtonLNASelectLNA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonLNASelectLNA1.Size = New System.Drawing.Size(57, 19)
        Me.ButtonLNASelectLNA1.TabIndex = 19
        Me.ButtonLNASelectLNA1.Text = "LNA 1"
        Me.ButtonLNASelectLNA1.UseVisualStyleBackColor = False
        '
        'GroupBoxRFSwitchConfig
        '
        Me.GroupBoxRFSwitchConfig.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRFSwitchConfig.Controls.Add(Me.ButtonRFSwitchConfigCTL1HighCTL2High)
        Me.GroupBoxRFSwitchConfig.Controls.Add(Me.ButtonRFSwitchConfigCTL1HighCTL2Low)
        Me.GroupBoxRFSwitchConfig.Controls.Add(Me.ButtonRFSwitchConfigCTL1LowCTL2High)
        Me.GroupBoxRFSwitchConfig.Controls.Add(Me.ButtonRFSwitchConfigCTL1LowCTL2Low)
        Me.GroupBoxRFSwitchConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRFSwitchConfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRFSwitchConfig.Location = New System.Drawing.Point(8, 146)
        Me.GroupBoxRFSwitchConfig.Name = "GroupBoxRFSwitchConfig"
        Me.GroupBoxRFSwitchConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRFSwitchConfig.Size = New System.Drawing.Size(144, 96)
        Me.GroupBoxRFSwitchConfig.TabIndex = 168
        Me.GroupBoxRFSwitchConfig.TabStop = False
        Me.GroupBoxRFSwitchConfig.Text = "RF Switch Config"
        '
        'ButtonRFSwitchConfigCTL1HighCTL2High
        '
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Location = New System.Drawing.Point(8, 70)
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Name = "ButtonRFSwitchConfigCTL1HighCTL2High"
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Size = New System.Drawing.Size(128, 19)
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.TabIndex = 22
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.Text = "CTL1 High, CTL2 High"
        Me.ButtonRFSwitchConfigCTL1HighCTL2High.UseVisualStyleBackColor = False
        '
        'ButtonRFSwitchConfigCTL1HighCTL2Low
        '
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Location = New System.Drawing.Point(8, 52)
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Name = "ButtonRFSwitchConfigCTL1HighCTL2Low"
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Size = New System.Drawing.Size(128, 19)
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.TabIndex = 21
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.Text = "CTL1 High, CTL2 Low"
        Me.ButtonRFSwitchConfigCTL1HighCTL2Low.UseVisualStyleBackColor = False
        '
        'ButtonRFSwitchConfigCTL1LowCTL2High
        '
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Location = New System.Drawing.Point(8, 34)
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Name = "ButtonRFSwitchConfigCTL1LowCTL2High"
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Size = New System.Drawing.Size(128, 19)
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.TabIndex = 20
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.Text = "CTL1 Low, CTL2 High"
        Me.ButtonRFSwitchConfigCTL1LowCTL2High.UseVisualStyleBackColor = False
        '
        'ButtonRFSwitchConfigCTL1LowCTL2Low
        '
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Location = New System.Drawing.Point(8, 16)
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Name = "ButtonRFSwitchConfigCTL1LowCTL2Low"
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Size = New System.Drawing.Size(128, 19)
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.TabIndex = 19
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.Text = "CTL1 Low, CTL2 Low"
        Me.ButtonRFSwitchConfigCTL1LowCTL2Low.UseVisualStyleBackColor = False
        '
        'GroupBoxSetChannel
        '
        Me.GroupBoxSetChannel.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSetChannel.Controls.Add(Me.ButtonTunePLL)
        Me.GroupBoxSetChannel.Controls.Add(Me.TextBoxSetChannelFreq)
        Me.GroupBoxSetChannel.Controls.Add(Me.TextBoxSetChannelChannel)
        Me.GroupBoxSetChannel.Controls.Add(Me.ButtonSetChannel)
        Me.GroupBoxSetChannel.Controls.Add(Me.LabelSetChannelFreq)
        Me.GroupBoxSetChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSetChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSetChannel.Location = New System.Drawing.Point(96, 26)
        Me.GroupBoxSetChannel.Name = "GroupBoxSetChannel"
        Me.GroupBoxSetChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSetChannel.Size = New System.Drawing.Size(136, 96)
        Me.GroupBoxSetChannel.TabIndex = 169
        Me.GroupBoxSetChannel.TabStop = False
        Me.GroupBoxSetChannel.Text = "Set Channel / Tune PLL"
        '
        'ButtonTunePLL
        '
        Me.ButtonTunePLL.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTunePLL.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTunePLL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTunePLL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTunePLL.Location = New System.Drawing.Point(64, 40)
        Me.ButtonTunePLL.Name = "ButtonTunePLL"
        Me.ButtonTunePLL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTunePLL.Size = New System.Drawing.Size(57, 19)
        Me.ButtonTunePLL.TabIndex = 16
        Me.ButtonTunePLL.Text = "Tune PLL"
        Me.ButtonTunePLL.UseVisualStyleBackColor = False
        '
        'TextBoxSetChannelFreq
        '
        Me.TextBoxSetChannelFreq.AcceptsReturn = True
        Me.TextBoxSetChannelFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetChannelFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetChannelFreq.Enabled = False
        Me.TextBoxSetChannelFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetChannelFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetChannelFreq.Location = New System.Drawing.Point(56, 64)
        Me.TextBoxSetChannelFreq.MaxLength = 0
        Me.TextBoxSetChannelFreq.Name = "TextBoxSetChannelFreq"
        Me.TextBoxSetChannelFreq.ReadOnly = True
        Me.TextBoxSetChannelFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetChannelFreq.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxSetChannelFreq.TabIndex = 13
        Me.TextBoxSetChannelFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSetChannelChannel
        '
        Me.TextBoxSetChannelChannel.AcceptsReturn = True
        Me.TextBoxSetChannelChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetChannelChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetChannelChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetChannelChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetChannelChannel.Location = New System.Drawing.Point(15, 16)
        Me.TextBoxSetChannelChannel.MaxLength = 4
        Me.TextBoxSetChannelChannel.Name = "TextBoxSetChannelChannel"
        Me.TextBoxSetChannelChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetChannelChannel.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxSetChannelChannel.TabIndex = 4
        Me.TextBoxSetChannelChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSetChannel
        '
        Me.ButtonSetChannel.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetChannel.Location = New System.Drawing.Point(8, 40)
        Me.ButtonSetChannel.Name = "ButtonSetChannel"
        Me.ButtonSetChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetChannel.Size = New System.Drawing.Size(57, 19)
        Me.ButtonSetChannel.TabIndex = 3
        Me.ButtonSetChannel.Text = "Set Chan"
        Me.ButtonSetChannel.UseVisualStyleBackColor = False
        '
        'LabelSetChannelFreq
        '
        Me.LabelSetChannelFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSetChannelFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSetChannelFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetChannelFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSetChannelFreq.Location = New System.Drawing.Point(24, 64)
        Me.LabelSetChannelFreq.Name = "LabelSetChannelFreq"
        Me.LabelSetChannelFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSetChannelFreq.Size = New System.Drawing.Size(27, 17)
        Me.LabelSetChannelFreq.TabIndex = 15
        Me.LabelSetChannelFreq.Text = "Freq:"
        Me.LabelSetChannelFreq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxSynthLock
        '
        Me.GroupBoxSynthLock.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSynthLock.Controls.Add(Me.ButtonSynthLock)
        Me.GroupBoxSynthLock.Controls.Add(Me.TextBoxSynthLock)
        Me.GroupBoxSynthLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSynthLock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSynthLock.Location = New System.Drawing.Point(232, 26)
        Me.GroupBoxSynthLock.Name = "GroupBoxSynthLock"
        Me.GroupBoxSynthLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSynthLock.Size = New System.Drawing.Size(153, 41)
        Me.GroupBoxSynthLock.TabIndex = 170
        Me.GroupBoxSynthLock.TabStop = False
        Me.GroupBoxSynthLock.Text = "Synth Lock"
        '
        'ButtonSynthLock
        '
        Me.ButtonSynthLock.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSynthLock.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSynthLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSynthLock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSynthLock.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSynthLock.Name = "ButtonSynthLock"
        Me.ButtonSynthLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSynthLock.Size = New System.Drawing.Size(32, 19)
        Me.ButtonSynthLock.TabIndex = 113
        Me.ButtonSynthLock.Text = "Get"
        Me.ButtonSynthLock.UseVisualStyleBackColor = False
        '
        'TextBoxSynthLock
        '
        Me.TextBoxSynthLock.AcceptsReturn = True
        Me.TextBoxSynthLock.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSynthLock.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSynthLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSynthLock.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSynthLock.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxSynthLock.MaxLength = 0
        Me.TextBoxSynthLock.Name = "TextBoxSynthLock"
        Me.TextBoxSynthLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSynthLock.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxSynthLock.TabIndex = 112
        Me.TextBoxSynthLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxGetAGCState
        '
        Me.GroupBoxGetAGCState.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGetAGCState.Controls.Add(Me.TextBoxGetAGCStateDVGA)
        Me.GroupBoxGetAGCState.Controls.Add(Me.TextBoxGetAGCStateGS)
        Me.GroupBoxGetAGCState.Controls.Add(Me.LabelGetAGCStateDVGA)
        Me.GroupBoxGetAGCState.Controls.Add(Me.LabelGetAGCStateGS)
        Me.GroupBoxGetAGCState.Controls.Add(Me.ButtonGetAGCState)
        Me.GroupBoxGetAGCState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGetAGCState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGetAGCState.Location = New System.Drawing.Point(242, 74)
        Me.GroupBoxGetAGCState.Name = "GroupBoxGetAGCState"
        Me.GroupBoxGetAGCState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGetAGCState.Size = New System.Drawing.Size(176, 80)
        Me.GroupBoxGetAGCState.TabIndex = 171
        Me.GroupBoxGetAGCState.TabStop = False
        Me.GroupBoxGetAGCState.Text = "Get AGC State"
        '
        'TextBoxGetAGCStateDVGA
        '
        Me.TextBoxGetAGCStateDVGA.AcceptsReturn = True
        Me.TextBoxGetAGCStateDVGA.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetAGCStateDVGA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetAGCStateDVGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetAGCStateDVGA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetAGCStateDVGA.Location = New System.Drawing.Point(64, 56)
        Me.TextBoxGetAGCStateDVGA.MaxLength = 0
        Me.TextBoxGetAGCStateDVGA.Name = "TextBoxGetAGCStateDVGA"
        Me.TextBoxGetAGCStateDVGA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetAGCStateDVGA.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetAGCStateDVGA.TabIndex = 115
        Me.TextBoxGetAGCStateDVGA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGetAGCStateGS
        '
        Me.TextBoxGetAGCStateGS.AcceptsReturn = True
        Me.TextBoxGetAGCStateGS.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetAGCStateGS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetAGCStateGS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetAGCStateGS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetAGCStateGS.Location = New System.Drawing.Point(64, 34)
        Me.TextBoxGetAGCStateGS.MaxLength = 0
        Me.TextBoxGetAGCStateGS.Name = "TextBoxGetAGCStateGS"
        Me.TextBoxGetAGCStateGS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetAGCStateGS.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetAGCStateGS.TabIndex = 112
        Me.TextBoxGetAGCStateGS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetAGCStateDVGA
        '
        Me.LabelGetAGCStateDVGA.Location = New System.Drawing.Point(8, 56)
        Me.LabelGetAGCStateDVGA.Name = "LabelGetAGCStateDVGA"
        Me.LabelGetAGCStateDVGA.Size = New System.Drawing.Size(56, 16)
        Me.LabelGetAGCStateDVGA.TabIndex = 116
        Me.LabelGetAGCStateDVGA.Text = "DVGA:"
        '
        'LabelGetAGCStateGS
        '
        Me.LabelGetAGCStateGS.Location = New System.Drawing.Point(8, 40)
        Me.LabelGetAGCStateGS.Name = "LabelGetAGCStateGS"
        Me.LabelGetAGCStateGS.Size = New System.Drawing.Size(60, 16)
        Me.LabelGetAGCStateGS.TabIndex = 114
        Me.LabelGetAGCStateGS.Text = "Gain State:"
        '
        'ButtonGetAGCState
        '
        Me.ButtonGetAGCState.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetAGCState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetAGCState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetAGCState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetAGCState.Location = New System.Drawing.Point(48, 16)
        Me.ButtonGetAGCState.Name = "ButtonGetAGCState"
        Me.ButtonGetAGCState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetAGCState.Size = New System.Drawing.Size(32, 19)
        Me.ButtonGetAGCState.TabIndex = 113
        Me.ButtonGetAGCState.Text = "Get"
        Me.ButtonGetAGCState.UseVisualStyleBackColor = False
        '
        'GroupBoxSetGainState
        '
        Me.GroupBoxSetGainState.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSetGainState.Controls.Add(Me.ButtonSetGainStateLNA3)
        Me.GroupBoxSetGainState.Controls.Add(Me.ButtonSetGainStateLNA2)
        Me.GroupBoxSetGainState.Controls.Add(Me.ButtonSetGainStateLNA1)
        Me.GroupBoxSetGainState.Controls.Add(Me.ButtonSetGainStateLNA0)
        Me.GroupBoxSetGainState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSetGainState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSetGainState.Location = New System.Drawing.Point(8, 248)
        Me.GroupBoxSetGainState.Name = "GroupBoxSetGainState"
        Me.GroupBoxSetGainState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSetGainState.Size = New System.Drawing.Size(112, 96)
        Me.GroupBoxSetGainState.TabIndex = 172
        Me.GroupBoxSetGainState.TabStop = False
        Me.GroupBoxSetGainState.Text = "Set Gain State"
        '
        'ButtonSetGainStateLNA3
        '
        Me.ButtonSetGainStateLNA3.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetGainStateLNA3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetGainStateLNA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetGainStateLNA3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetGainStateLNA3.Location = New System.Drawing.Point(8, 70)
        Me.ButtonSetGainStateLNA3.Name = "ButtonSetGainStateLNA3"
        Me.ButtonSetGainStateLNA3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetGainStateLNA3.Size = New System.Drawing.Size(96, 19)
        Me.ButtonSetGainStateLNA3.TabIndex = 22
        Me.ButtonSetGainStateLNA3.Text = "LNA 3 (lowest)"
        Me.ButtonSetGainStateLNA3.UseVisualStyleBackColor = False
        '
        'ButtonSetGainStateLNA2
        '
        Me.ButtonSetGainStateLNA2.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetGainStateLNA2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetGainStateLNA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetGainStateLNA2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetGainStateLNA2.Location = New System.Drawing.Point(8, 52)
        Me.ButtonSetGainStateLNA2.Name = "ButtonSetGainStateLNA2"
        Me.ButtonSetGainStateLNA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetGainStateLNA2.Size = New System.Drawing.Size(96, 19)
        Me.ButtonSetGainStateLNA2.TabIndex = 21
        Me.ButtonSetGainStateLNA2.Text = "LNA 2"
        Me.ButtonSetGainStateLNA2.UseVisualStyleBackColor = False
        '
        'ButtonSetGainStateLNA1
        '
        Me.ButtonSetGainStateLNA1.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetGainStateLNA1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetGainStateLNA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetGainStateLNA1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetGainStateLNA1.Location = New System.Drawing.Point(8, 34)
        Me.ButtonSetGainStateLNA1.Name = "ButtonSetGainStateLNA1"
        Me.ButtonSetGainStateLNA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetGainStateLNA1.Size = New System.Drawing.Size(96, 19)
        Me.ButtonSetGainStateLNA1.TabIndex = 20
        Me.ButtonSetGainStateLNA1.Text = "LNA 1"
        Me.ButtonSetGainStateLNA1.UseVisualStyleBackColor = False
        '
        'ButtonSetGainStateLNA0
        '
        Me.ButtonSetGainStateLNA0.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetGainStateLNA0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetGainStateLNA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetGainStateLNA0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetGainStateLNA0.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSetGainStateLNA0.Name = "ButtonSetGainStateLNA0"
        Me.ButtonSetGainStateLNA0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetGainStateLNA0.Size = New System.Drawing.Size(96, 19)
        Me.ButtonSetGainStateLNA0.TabIndex = 19
        Me.ButtonSetGainStateLNA0.Text = "LNA 0 (highest)"
        Me.ButtonSetGainStateLNA0.UseVisualStyleBackColor = False
        '
        'GroupBoxGetRxRSSI
        '
        Me.GroupBoxGetRxRSSI.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGetRxRSSI.Controls.Add(Me.ButtonGetRxRSSI)
        Me.GroupBoxGetRxRSSI.Controls.Add(Me.TextBoxGetRxRSSI)
        Me.GroupBoxGetRxRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGetRxRSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGetRxRSSI.Location = New System.Drawing.Point(160, 180)
        Me.GroupBoxGetRxRSSI.Name = "GroupBoxGetRxRSSI"
        Me.GroupBoxGetRxRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGetRxRSSI.Size = New System.Drawing.Size(153, 41)
        Me.GroupBoxGetRxRSSI.TabIndex = 173
        Me.GroupBoxGetRxRSSI.TabStop = False
        Me.GroupBoxGetRxRSSI.Text = "Get Rx RSSI"
        '
        'ButtonGetRxRSSI
        '
        Me.ButtonGetRxRSSI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetRxRSSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetRxRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetRxRSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetRxRSSI.Location = New System.Drawing.Point(8, 16)
        Me.ButtonGetRxRSSI.Name = "ButtonGetRxRSSI"
        Me.ButtonGetRxRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetRxRSSI.Size = New System.Drawing.Size(32, 19)
        Me.ButtonGetRxRSSI.TabIndex = 113
        Me.ButtonGetRxRSSI.Text = "Get"
        Me.ButtonGetRxRSSI.UseVisualStyleBackColor = False
        '
        'TextBoxGetRxRSSI
        '
        Me.TextBoxGetRxRSSI.AcceptsReturn = True
        Me.TextBoxGetRxRSSI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetRxRSSI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetRxRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetRxRSSI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetRxRSSI.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxGetRxRSSI.MaxLength = 0
        Me.TextBoxGetRxRSSI.Name = "TextBoxGetRxRSSI"
        Me.TextBoxGetRxRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetRxRSSI.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetRxRSSI.TabIndex = 112
        Me.TextBoxGetRxRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxGetIM2
        '
        Me.GroupBoxGetIM2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGetIM2.Controls.Add(Me.TextBoxGetIM2Trans)
        Me.GroupBoxGetIM2.Controls.Add(Me.TextBoxGetIM2Q)
        Me.GroupBoxGetIM2.Controls.Add(Me.TextBoxGetIM2I)
        Me.GroupBoxGetIM2.Controls.Add(Me.TextBoxGetIM2Suppression)
        Me.GroupBoxGetIM2.Controls.Add(Me.LabelGetIM2Trans)
        Me.GroupBoxGetIM2.Controls.Add(Me.LabelGetIM2Q)
        Me.GroupBoxGetIM2.Controls.Add(Me.LabelGetIM2I)
        Me.GroupBoxGetIM2.Controls.Add(Me.LabelGetIM2Suppression)
        Me.GroupBoxGetIM2.Controls.Add(Me.ButtonGetIM2)
        Me.GroupBoxGetIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGetIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGetIM2.Location = New System.Drawing.Point(160, 227)
        Me.GroupBoxGetIM2.Name = "GroupBoxGetIM2"
        Me.GroupBoxGetIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGetIM2.Size = New System.Drawing.Size(176, 123)
        Me.GroupBoxGetIM2.TabIndex = 174
        Me.GroupBoxGetIM2.TabStop = False
        Me.GroupBoxGetIM2.Text = "Get IM2"
        '
        'TextBoxGetIM2Trans
        '
        Me.TextBoxGetIM2Trans.AcceptsReturn = True
        Me.TextBoxGetIM2Trans.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetIM2Trans.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetIM2Trans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetIM2Trans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetIM2Trans.Location = New System.Drawing.Point(72, 98)
        Me.TextBoxGetIM2Trans.MaxLength = 0
        Me.TextBoxGetIM2Trans.Name = "TextBoxGetIM2Trans"
        Me.TextBoxGetIM2Trans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetIM2Trans.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxGetIM2Trans.TabIndex = 119
        Me.TextBoxGetIM2Trans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGetIM2Q
        '
        Me.TextBoxGetIM2Q.AcceptsReturn = True
        Me.TextBoxGetIM2Q.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetIM2Q.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetIM2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetIM2Q.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetIM2Q.Location = New System.Drawing.Point(72, 77)
        Me.TextBoxGetIM2Q.MaxLength = 0
        Me.TextBoxGetIM2Q.Name = "TextBoxGetIM2Q"
        Me.TextBoxGetIM2Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetIM2Q.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxGetIM2Q.TabIndex = 117
        Me.TextBoxGetIM2Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGetIM2I
        '
        Me.TextBoxGetIM2I.AcceptsReturn = True
        Me.TextBoxGetIM2I.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetIM2I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetIM2I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetIM2I.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetIM2I.Location = New System.Drawing.Point(72, 56)
        Me.TextBoxGetIM2I.MaxLength = 0
        Me.TextBoxGetIM2I.Name = "TextBoxGetIM2I"
        Me.TextBoxGetIM2I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetIM2I.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxGetIM2I.TabIndex = 115
        Me.TextBoxGetIM2I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGetIM2Suppression
        '
        Me.TextBoxGetIM2Suppression.AcceptsReturn = True
        Me.TextBoxGetIM2Suppression.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetIM2Suppression.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetIM2Suppression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetIM2Suppression.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetIM2Suppression.Location = New System.Drawing.Point(72, 36)
        Me.TextBoxGetIM2Suppression.MaxLength = 0
        Me.TextBoxGetIM2Suppression.Name = "TextBoxGetIM2Suppression"
        Me.TextBoxGetIM2Suppression.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetIM2Suppression.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxGetIM2Suppression.TabIndex = 112
        Me.TextBoxGetIM2Suppression.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetIM2Trans
        '
        Me.LabelGetIM2Trans.Location = New System.Drawing.Point(31, 101)
        Me.LabelGetIM2Trans.Name = "LabelGetIM2Trans"
        Me.LabelGetIM2Trans.Size = New System.Drawing.Size(41, 16)
        Me.LabelGetIM2Trans.TabIndex = 120
        Me.LabelGetIM2Trans.Text = "Trans:"
        '
        'LabelGetIM2Q
        '
        Me.LabelGetIM2Q.Location = New System.Drawing.Point(50, 79)
        Me.LabelGetIM2Q.Name = "LabelGetIM2Q"
        Me.LabelGetIM2Q.Size = New System.Drawing.Size(22, 16)
        Me.LabelGetIM2Q.TabIndex = 118
        Me.LabelGetIM2Q.Text = "Q:"
        '
        'LabelGetIM2I
        '
        Me.LabelGetIM2I.Location = New System.Drawing.Point(52, 58)
        Me.LabelGetIM2I.Name = "LabelGetIM2I"
        Me.LabelGetIM2I.Size = New System.Drawing.Size(14, 16)
        Me.LabelGetIM2I.TabIndex = 116
        Me.LabelGetIM2I.Text = "I:"
        '
        'LabelGetIM2Suppression
        '
        Me.LabelGetIM2Suppression.Location = New System.Drawing.Point(4, 38)
        Me.LabelGetIM2Suppression.Name = "LabelGetIM2Suppression"
        Me.LabelGetIM2Suppression.Size = New System.Drawing.Size(68, 16)
        Me.LabelGetIM2Suppression.TabIndex = 114
        Me.LabelGetIM2Suppression.Text = "Suppression:"
        '
        'ButtonGetIM2
        '
        Me.ButtonGetIM2.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetIM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetIM2.Location = New System.Drawing.Point(48, 16)
        Me.ButtonGetIM2.Name = "ButtonGetIM2"
        Me.ButtonGetIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetIM2.Size = New System.Drawing.Size(32, 19)
        Me.ButtonGetIM2.TabIndex = 113
        Me.ButtonGetIM2.Text = "Get"
        Me.ButtonGetIM2.UseVisualStyleBackColor = False
        '
        'GroupBoxWriteCalData
        '
        Me.GroupBoxWriteCalData.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWriteCalData.Controls.Add(Me.ButtonWriteCalData)
        Me.GroupBoxWriteCalData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWriteCalData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWriteCalData.Location = New System.Drawing.Point(152, 134)
        Me.GroupBoxWriteCalData.Name = "GroupBoxWriteCalData"
        Me.GroupBoxWriteCalData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWriteCalData.Size = New System.Drawing.Size(90, 42)
        Me.GroupBoxWriteCalData.TabIndex = 175
        Me.GroupBoxWriteCalData.TabStop = False
        Me.GroupBoxWriteCalData.Text = "Write Cal Data"
        '
        'ButtonWriteCalData
        '
        Me.ButtonWriteCalData.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWriteCalData.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWriteCalData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWriteCalData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWriteCalData.Location = New System.Drawing.Point(16, 16)
        Me.ButtonWriteCalData.Name = "ButtonWriteCalData"
        Me.ButtonWriteCalData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWriteCalData.Size = New System.Drawing.Size(57, 19)
        Me.ButtonWriteCalData.TabIndex = 19
        Me.ButtonWriteCalData.Text = "Execute"
        Me.ButtonWriteCalData.UseVisualStyleBackColor = False
        '
        'frmtestgetdvgaoffset
        '
        Me.frmtestgetdvgaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestgetdvgaoffset.Controls.Add(Me.ComboBoxGetRSSICalPointGainState)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.TextBoxGetRSSICalPointRFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.LabelGetRSSICalPointRFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.ButtonGetRSSICalPoint)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.TextBoxGetRSSICalPoint)
        Me.frmtestgetdvgaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestgetdvgaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestgetdvgaoffset.Location = New System.Drawing.Point(8, 350)
        Me.frmtestgetdvgaoffset.Name = "frmtestgetdvgaoffset"
        Me.frmtestgetdvgaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestgetdvgaoffset.Size = New System.Drawing.Size(144, 104)
        Me.frmtestgetdvgaoffset.TabIndex = 176
        Me.frmtestgetdvgaoffset.TabStop = False
        Me.frmtestgetdvgaoffset.Text = "Get RSSI Cal Point"
        '
        'ComboBoxGetRSSICalPointGainState
        '
        Me.ComboBoxGetRSSICalPointGainState.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxGetRSSICalPointGainState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxGetRSSICalPointGainState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetRSSICalPointGainState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGetRSSICalPointGainState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxGetRSSICalPointGainState.Items.AddRange(New Object() {"LNA_0 (highest)", "LNA_1", "LNA_2", "LNA_3 (lowest)"})
        Me.ComboBoxGetRSSICalPointGainState.Location = New System.Drawing.Point(8, 42)
        Me.ComboBoxGetRSSICalPointGainState.Name = "ComboBoxGetRSSICalPointGainState"
        Me.ComboBoxGetRSSICalPointGainState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxGetRSSICalPointGainState.Size = New System.Drawing.Size(128, 21)
        Me.ComboBoxGetRSSICalPointGainState.TabIndex = 101
        '
        'TextBoxGetRSSICalPointRFLevel
        '
        Me.TextBoxGetRSSICalPointRFLevel.AcceptsReturn = True
        Me.TextBoxGetRSSICalPointRFLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetRSSICalPointRFLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetRSSICalPointRFLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetRSSICalPointRFLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetRSSICalPointRFLevel.Location = New System.Drawing.Point(64, 16)
        Me.TextBoxGetRSSICalPointRFLevel.MaxLength = 0
        Me.TextBoxGetRSSICalPointRFLevel.Name = "TextBoxGetRSSICalPointRFLevel"
        Me.TextBoxGetRSSICalPointRFLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetRSSICalPointRFLevel.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxGetRSSICalPointRFLevel.TabIndex = 100
        Me.TextBoxGetRSSICalPointRFLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetRSSICalPointRFLevel
        '
        Me.LabelGetRSSICalPointRFLevel.Location = New System.Drawing.Point(8, 16)
        Me.LabelGetRSSICalPointRFLevel.Name = "LabelGetRSSICalPointRFLevel"
        Me.LabelGetRSSICalPointRFLevel.Size = New System.Drawing.Size(56, 16)
        Me.LabelGetRSSICalPointRFLevel.TabIndex = 99
        Me.LabelGetRSSICalPointRFLevel.Text = "RF Level:"
        '
        'ButtonGetRSSICalPoint
        '
        Me.ButtonGetRSSICalPoint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetRSSICalPoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetRSSICalPoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetRSSICalPoint.Location = New System.Drawing.Point(16, 72)
        Me.ButtonGetRSSICalPoint.Name = "ButtonGetRSSICalPoint"
        Me.ButtonGetRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetRSSICalPoint.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGetRSSICalPoint.TabIndex = 98
        Me.ButtonGetRSSICalPoint.Text = "Get"
        Me.ButtonGetRSSICalPoint.UseVisualStyleBackColor = False
        '
        'TextBoxGetRSSICalPoint
        '
        Me.TextBoxGetRSSICalPoint.AcceptsReturn = True
        Me.TextBoxGetRSSICalPoint.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetRSSICalPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetRSSICalPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetRSSICalPoint.Location = New System.Drawing.Point(64, 72)
        Me.TextBoxGetRSSICalPoint.MaxLength = 0
        Me.TextBoxGetRSSICalPoint.Name = "TextBoxGetRSSICalPoint"
        Me.TextBoxGetRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetRSSICalPoint.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxGetRSSICalPoint.TabIndex = 97
        Me.TextBoxGetRSSICalPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 13)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "MediaFlo RBR/MBD Based Commands"
        '
        'LineAUDTNGEN
        '
        Me.LineAUDTNGEN.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineAUDTNGEN.Location = New System.Drawing.Point(423, 6)
        Me.LineAUDTNGEN.Name = "LineAUDTNGEN"
        Me.LineAUDTNGEN.Size = New System.Drawing.Size(1, 460)
        Me.LineAUDTNGEN.TabIndex = 178
        Me.LineAUDTNGEN.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(430, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 13)
        Me.Label2.TabIndex = 179
        Me.Label2.Text = "MediaFlo MBP Based Commands"
        '
        'GroupBoxMBPGetRSSICalPoint
        '
        Me.GroupBoxMBPGetRSSICalPoint.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.TextBoxMBPGetRSSICalPointSampleCount)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.Label5)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.TextBoxMBPGetRSSICalPointIndex)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.Label4)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.TextBoxMBPGetRSSICalPointInputPower)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.Label3)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.ButtonMBPGetRSSICalPoint)
        Me.GroupBoxMBPGetRSSICalPoint.Controls.Add(Me.TextBoxMBPGetRSSICalPoint)
        Me.GroupBoxMBPGetRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMBPGetRSSICalPoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMBPGetRSSICalPoint.Location = New System.Drawing.Point(433, 25)
        Me.GroupBoxMBPGetRSSICalPoint.Name = "GroupBoxMBPGetRSSICalPoint"
        Me.GroupBoxMBPGetRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMBPGetRSSICalPoint.Size = New System.Drawing.Size(144, 121)
        Me.GroupBoxMBPGetRSSICalPoint.TabIndex = 180
        Me.GroupBoxMBPGetRSSICalPoint.TabStop = False
        Me.GroupBoxMBPGetRSSICalPoint.Text = "Get RSSI Cal Point"
        '
        'TextBoxMBPGetRSSICalPointSampleCount
        '
        Me.TextBoxMBPGetRSSICalPointSampleCount.AcceptsReturn = True
        Me.TextBoxMBPGetRSSICalPointSampleCount.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetRSSICalPointSampleCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetRSSICalPointSampleCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetRSSICalPointSampleCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetRSSICalPointSampleCount.Location = New System.Drawing.Point(93, 62)
        Me.TextBoxMBPGetRSSICalPointSampleCount.MaxLength = 0
        Me.TextBoxMBPGetRSSICalPointSampleCount.Name = "TextBoxMBPGetRSSICalPointSampleCount"
        Me.TextBoxMBPGetRSSICalPointSampleCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetRSSICalPointSampleCount.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPGetRSSICalPointSampleCount.TabIndex = 104
        Me.TextBoxMBPGetRSSICalPointSampleCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 16)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Sample Count:"
        '
        'TextBoxMBPGetRSSICalPointIndex
        '
        Me.TextBoxMBPGetRSSICalPointIndex.AcceptsReturn = True
        Me.TextBoxMBPGetRSSICalPointIndex.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetRSSICalPointIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetRSSICalPointIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetRSSICalPointIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetRSSICalPointIndex.Location = New System.Drawing.Point(93, 15)
        Me.TextBoxMBPGetRSSICalPointIndex.MaxLength = 0
        Me.TextBoxMBPGetRSSICalPointIndex.Name = "TextBoxMBPGetRSSICalPointIndex"
        Me.TextBoxMBPGetRSSICalPointIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetRSSICalPointIndex.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPGetRSSICalPointIndex.TabIndex = 102
        Me.TextBoxMBPGetRSSICalPointIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(53, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Index:"
        '
        'TextBoxMBPGetRSSICalPointInputPower
        '
        Me.TextBoxMBPGetRSSICalPointInputPower.AcceptsReturn = True
        Me.TextBoxMBPGetRSSICalPointInputPower.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetRSSICalPointInputPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetRSSICalPointInputPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetRSSICalPointInputPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetRSSICalPointInputPower.Location = New System.Drawing.Point(93, 39)
        Me.TextBoxMBPGetRSSICalPointInputPower.MaxLength = 0
        Me.TextBoxMBPGetRSSICalPointInputPower.Name = "TextBoxMBPGetRSSICalPointInputPower"
        Me.TextBoxMBPGetRSSICalPointInputPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetRSSICalPointInputPower.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPGetRSSICalPointInputPower.TabIndex = 100
        Me.TextBoxMBPGetRSSICalPointInputPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Input Power:"
        '
        'ButtonMBPGetRSSICalPoint
        '
        Me.ButtonMBPGetRSSICalPoint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPGetRSSICalPoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPGetRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPGetRSSICalPoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPGetRSSICalPoint.Location = New System.Drawing.Point(16, 90)
        Me.ButtonMBPGetRSSICalPoint.Name = "ButtonMBPGetRSSICalPoint"
        Me.ButtonMBPGetRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPGetRSSICalPoint.Size = New System.Drawing.Size(33, 19)
        Me.ButtonMBPGetRSSICalPoint.TabIndex = 98
        Me.ButtonMBPGetRSSICalPoint.Text = "Get"
        Me.ButtonMBPGetRSSICalPoint.UseVisualStyleBackColor = False
        '
        'TextBoxMBPGetRSSICalPoint
        '
        Me.TextBoxMBPGetRSSICalPoint.AcceptsReturn = True
        Me.TextBoxMBPGetRSSICalPoint.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetRSSICalPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetRSSICalPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetRSSICalPoint.Location = New System.Drawing.Point(64, 90)
        Me.TextBoxMBPGetRSSICalPoint.MaxLength = 0
        Me.TextBoxMBPGetRSSICalPoint.Name = "TextBoxMBPGetRSSICalPoint"
        Me.TextBoxMBPGetRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetRSSICalPoint.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxMBPGetRSSICalPoint.TabIndex = 97
        Me.TextBoxMBPGetRSSICalPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxMBPGetRSSI
        '
        Me.GroupBoxMBPGetRSSI.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMBPGetRSSI.Controls.Add(Me.ButtonMBPGetRSSI)
        Me.GroupBoxMBPGetRSSI.Controls.Add(Me.TextBoxMBPGetRSSI)
        Me.GroupBoxMBPGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMBPGetRSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMBPGetRSSI.Location = New System.Drawing.Point(433, 146)
        Me.GroupBoxMBPGetRSSI.Name = "GroupBoxMBPGetRSSI"
        Me.GroupBoxMBPGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMBPGetRSSI.Size = New System.Drawing.Size(144, 41)
        Me.GroupBoxMBPGetRSSI.TabIndex = 181
        Me.GroupBoxMBPGetRSSI.TabStop = False
        Me.GroupBoxMBPGetRSSI.Text = "Get RSSI"
        '
        'ButtonMBPGetRSSI
        '
        Me.ButtonMBPGetRSSI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPGetRSSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPGetRSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPGetRSSI.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPGetRSSI.Name = "ButtonMBPGetRSSI"
        Me.ButtonMBPGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPGetRSSI.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPGetRSSI.TabIndex = 113
        Me.ButtonMBPGetRSSI.Text = "Get"
        Me.ButtonMBPGetRSSI.UseVisualStyleBackColor = False
        '
        'TextBoxMBPGetRSSI
        '
        Me.TextBoxMBPGetRSSI.AcceptsReturn = True
        Me.TextBoxMBPGetRSSI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetRSSI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetRSSI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetRSSI.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPGetRSSI.MaxLength = 0
        Me.TextBoxMBPGetRSSI.Name = "TextBoxMBPGetRSSI"
        Me.TextBoxMBPGetRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetRSSI.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPGetRSSI.TabIndex = 112
        '
        'GroupBoxMBPGetAGCState
        '
        Me.GroupBoxMBPGetAGCState.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMBPGetAGCState.Controls.Add(Me.TextBoxMBPGetAGCStateState)
        Me.GroupBoxMBPGetAGCState.Controls.Add(Me.TextBoxMBPGetAGCStateDVGA)
        Me.GroupBoxMBPGetAGCState.Controls.Add(Me.Label6)
        Me.GroupBoxMBPGetAGCState.Controls.Add(Me.Label7)
        Me.GroupBoxMBPGetAGCState.Controls.Add(Me.ButtonMBPGetAGCState)
        Me.GroupBoxMBPGetAGCState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMBPGetAGCState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMBPGetAGCState.Location = New System.Drawing.Point(433, 187)
        Me.GroupBoxMBPGetAGCState.Name = "GroupBoxMBPGetAGCState"
        Me.GroupBoxMBPGetAGCState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMBPGetAGCState.Size = New System.Drawing.Size(176, 80)
        Me.GroupBoxMBPGetAGCState.TabIndex = 182
        Me.GroupBoxMBPGetAGCState.TabStop = False
        Me.GroupBoxMBPGetAGCState.Text = "Get AGC State"
        '
        'TextBoxMBPGetAGCStateState
        '
        Me.TextBoxMBPGetAGCStateState.AcceptsReturn = True
        Me.TextBoxMBPGetAGCStateState.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetAGCStateState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetAGCStateState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetAGCStateState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetAGCStateState.Location = New System.Drawing.Point(64, 56)
        Me.TextBoxMBPGetAGCStateState.MaxLength = 0
        Me.TextBoxMBPGetAGCStateState.Name = "TextBoxMBPGetAGCStateState"
        Me.TextBoxMBPGetAGCStateState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetAGCStateState.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxMBPGetAGCStateState.TabIndex = 115
        Me.TextBoxMBPGetAGCStateState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMBPGetAGCStateDVGA
        '
        Me.TextBoxMBPGetAGCStateDVGA.AcceptsReturn = True
        Me.TextBoxMBPGetAGCStateDVGA.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPGetAGCStateDVGA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPGetAGCStateDVGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPGetAGCStateDVGA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPGetAGCStateDVGA.Location = New System.Drawing.Point(64, 36)
        Me.TextBoxMBPGetAGCStateDVGA.MaxLength = 0
        Me.TextBoxMBPGetAGCStateDVGA.Name = "TextBoxMBPGetAGCStateDVGA"
        Me.TextBoxMBPGetAGCStateDVGA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPGetAGCStateDVGA.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxMBPGetAGCStateDVGA.TabIndex = 112
        Me.TextBoxMBPGetAGCStateDVGA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "DVGA:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 16)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Gain State:"
        '
        'ButtonMBPGetAGCState
        '
        Me.ButtonMBPGetAGCState.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPGetAGCState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPGetAGCState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPGetAGCState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPGetAGCState.Location = New System.Drawing.Point(17, 15)
        Me.ButtonMBPGetAGCState.Name = "ButtonMBPGetAGCState"
        Me.ButtonMBPGetAGCState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPGetAGCState.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPGetAGCState.TabIndex = 113
        Me.ButtonMBPGetAGCState.Text = "Get"
        Me.ButtonMBPGetAGCState.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBoxMBPWriteCalDataToNVItemData)
        Me.GroupBox1.Controls.Add(Me.TextBoxMBPWriteCalDataToNVItemCode)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ButtonMBPWriteCalDataToNV)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(433, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(176, 80)
        Me.GroupBox1.TabIndex = 183
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Write Cal Data to NV"
        '
        'TextBoxMBPWriteCalDataToNVItemData
        '
        Me.TextBoxMBPWriteCalDataToNVItemData.AcceptsReturn = True
        Me.TextBoxMBPWriteCalDataToNVItemData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPWriteCalDataToNVItemData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPWriteCalDataToNVItemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPWriteCalDataToNVItemData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPWriteCalDataToNVItemData.Location = New System.Drawing.Point(64, 56)
        Me.TextBoxMBPWriteCalDataToNVItemData.MaxLength = 0
        Me.TextBoxMBPWriteCalDataToNVItemData.Name = "TextBoxMBPWriteCalDataToNVItemData"
        Me.TextBoxMBPWriteCalDataToNVItemData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPWriteCalDataToNVItemData.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxMBPWriteCalDataToNVItemData.TabIndex = 115
        Me.TextBoxMBPWriteCalDataToNVItemData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMBPWriteCalDataToNVItemCode
        '
        Me.TextBoxMBPWriteCalDataToNVItemCode.AcceptsReturn = True
        Me.TextBoxMBPWriteCalDataToNVItemCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPWriteCalDataToNVItemCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPWriteCalDataToNVItemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPWriteCalDataToNVItemCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPWriteCalDataToNVItemCode.Location = New System.Drawing.Point(64, 36)
        Me.TextBoxMBPWriteCalDataToNVItemCode.MaxLength = 0
        Me.TextBoxMBPWriteCalDataToNVItemCode.Name = "TextBoxMBPWriteCalDataToNVItemCode"
        Me.TextBoxMBPWriteCalDataToNVItemCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPWriteCalDataToNVItemCode.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxMBPWriteCalDataToNVItemCode.TabIndex = 112
        Me.TextBoxMBPWriteCalDataToNVItemCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(7, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Item Code:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(9, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 16)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "Item Data:"
        '
        'ButtonMBPWriteCalDataToNV
        '
        Me.ButtonMBPWriteCalDataToNV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPWriteCalDataToNV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPWriteCalDataToNV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPWriteCalDataToNV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPWriteCalDataToNV.Location = New System.Drawing.Point(17, 15)
        Me.ButtonMBPWriteCalDataToNV.Name = "ButtonMBPWriteCalDataToNV"
        Me.ButtonMBPWriteCalDataToNV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPWriteCalDataToNV.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPWriteCalDataToNV.TabIndex = 113
        Me.ButtonMBPWriteCalDataToNV.Text = "Set"
        Me.ButtonMBPWriteCalDataToNV.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonMBPSetRFOnActive)
        Me.GroupBox2.Controls.Add(Me.ButtonMBPSetRFOnInactive)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(583, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(84, 64)
        Me.GroupBox2.TabIndex = 184
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set RF On"
        '
        'ButtonMBPSetRFOnActive
        '
        Me.ButtonMBPSetRFOnActive.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetRFOnActive.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetRFOnActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetRFOnActive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetRFOnActive.Location = New System.Drawing.Point(16, 34)
        Me.ButtonMBPSetRFOnActive.Name = "ButtonMBPSetRFOnActive"
        Me.ButtonMBPSetRFOnActive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetRFOnActive.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPSetRFOnActive.TabIndex = 20
        Me.ButtonMBPSetRFOnActive.Text = "Active"
        Me.ButtonMBPSetRFOnActive.UseVisualStyleBackColor = False
        '
        'ButtonMBPSetRFOnInactive
        '
        Me.ButtonMBPSetRFOnInactive.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetRFOnInactive.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetRFOnInactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetRFOnInactive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetRFOnInactive.Location = New System.Drawing.Point(16, 16)
        Me.ButtonMBPSetRFOnInactive.Name = "ButtonMBPSetRFOnInactive"
        Me.ButtonMBPSetRFOnInactive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetRFOnInactive.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPSetRFOnInactive.TabIndex = 19
        Me.ButtonMBPSetRFOnInactive.Text = "Inactive"
        Me.ButtonMBPSetRFOnInactive.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ButtonMBPPowerDown)
        Me.GroupBox3.Controls.Add(Me.ButtonMBPPowerUp)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(583, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(84, 57)
        Me.GroupBox3.TabIndex = 185
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RF Power"
        '
        'ButtonMBPPowerDown
        '
        Me.ButtonMBPPowerDown.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPPowerDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPPowerDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPPowerDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPPowerDown.Location = New System.Drawing.Point(16, 34)
        Me.ButtonMBPPowerDown.Name = "ButtonMBPPowerDown"
        Me.ButtonMBPPowerDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPPowerDown.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPPowerDown.TabIndex = 20
        Me.ButtonMBPPowerDown.Text = "Down"
        Me.ButtonMBPPowerDown.UseVisualStyleBackColor = False
        '
        'ButtonMBPPowerUp
        '
        Me.ButtonMBPPowerUp.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPPowerUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPPowerUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPPowerUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPPowerUp.Location = New System.Drawing.Point(16, 16)
        Me.ButtonMBPPowerUp.Name = "ButtonMBPPowerUp"
        Me.ButtonMBPPowerUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPPowerUp.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPPowerUp.TabIndex = 19
        Me.ButtonMBPPowerUp.Text = "Up"
        Me.ButtonMBPPowerUp.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ButtonMBPLNASelectL)
        Me.GroupBox4.Controls.Add(Me.ButtonMBPLNASelectLow)
        Me.GroupBox4.Controls.Add(Me.ButtonMBPLNASelectHigh)
        Me.GroupBox4.Controls.Add(Me.ButtonMBPLNASelectUHF)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(615, 146)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(84, 96)
        Me.GroupBox4.TabIndex = 186
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "LNA Select"
        '
        'ButtonMBPLNASelectL
        '
        Me.ButtonMBPLNASelectL.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLNASelectL.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLNASelectL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLNASelectL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLNASelectL.Location = New System.Drawing.Point(16, 70)
        Me.ButtonMBPLNASelectL.Name = "ButtonMBPLNASelectL"
        Me.ButtonMBPLNASelectL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLNASelectL.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPLNASelectL.TabIndex = 22
        Me.ButtonMBPLNASelectL.Text = "L"
        Me.ButtonMBPLNASelectL.UseVisualStyleBackColor = False
        '
        'ButtonMBPLNASelectLow
        '
        Me.ButtonMBPLNASelectLow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLNASelectLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLNASelectLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLNASelectLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLNASelectLow.Location = New System.Drawing.Point(16, 52)
        Me.ButtonMBPLNASelectLow.Name = "ButtonMBPLNASelectLow"
        Me.ButtonMBPLNASelectLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLNASelectLow.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPLNASelectLow.TabIndex = 21
        Me.ButtonMBPLNASelectLow.Text = "US Low"
        Me.ButtonMBPLNASelectLow.UseVisualStyleBackColor = False
        '
        'ButtonMBPLNASelectHigh
        '
        Me.ButtonMBPLNASelectHigh.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLNASelectHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLNASelectHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLNASelectHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLNASelectHigh.Location = New System.Drawing.Point(16, 34)
        Me.ButtonMBPLNASelectHigh.Name = "ButtonMBPLNASelectHigh"
        Me.ButtonMBPLNASelectHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLNASelectHigh.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPLNASelectHigh.TabIndex = 20
        Me.ButtonMBPLNASelectHigh.Text = "US High"
        Me.ButtonMBPLNASelectHigh.UseVisualStyleBackColor = False
        '
        'ButtonMBPLNASelectUHF
        '
        Me.ButtonMBPLNASelectUHF.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLNASelectUHF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLNASelectUHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLNASelectUHF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLNASelectUHF.Location = New System.Drawing.Point(16, 16)
        Me.ButtonMBPLNASelectUHF.Name = "ButtonMBPLNASelectUHF"
        Me.ButtonMBPLNASelectUHF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLNASelectUHF.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPLNASelectUHF.TabIndex = 19
        Me.ButtonMBPLNASelectUHF.Text = "UHF"
        Me.ButtonMBPLNASelectUHF.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ButtonMBPRFSetAntTune)
        Me.GroupBox5.Controls.Add(Me.TextBoxMBPRFSetAntTune)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(433, 347)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(144, 41)
        Me.GroupBox5.TabIndex = 187
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "RF Set Ant Tune"
        '
        'ButtonMBPRFSetAntTune
        '
        Me.ButtonMBPRFSetAntTune.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPRFSetAntTune.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPRFSetAntTune.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPRFSetAntTune.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPRFSetAntTune.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPRFSetAntTune.Name = "ButtonMBPRFSetAntTune"
        Me.ButtonMBPRFSetAntTune.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPRFSetAntTune.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPRFSetAntTune.TabIndex = 113
        Me.ButtonMBPRFSetAntTune.Text = "Set"
        Me.ButtonMBPRFSetAntTune.UseVisualStyleBackColor = False
        '
        'TextBoxMBPRFSetAntTune
        '
        Me.TextBoxMBPRFSetAntTune.AcceptsReturn = True
        Me.TextBoxMBPRFSetAntTune.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPRFSetAntTune.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPRFSetAntTune.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPRFSetAntTune.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPRFSetAntTune.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPRFSetAntTune.MaxLength = 0
        Me.TextBoxMBPRFSetAntTune.Name = "TextBoxMBPRFSetAntTune"
        Me.TextBoxMBPRFSetAntTune.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPRFSetAntTune.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPRFSetAntTune.TabIndex = 112
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ButtonMBPSynthLock)
        Me.GroupBox6.Controls.Add(Me.TextBoxMBPSynthLock)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(433, 388)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(144, 41)
        Me.GroupBox6.TabIndex = 188
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Synth Lock"
        '
        'ButtonMBPSynthLock
        '
        Me.ButtonMBPSynthLock.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSynthLock.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSynthLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSynthLock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSynthLock.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPSynthLock.Name = "ButtonMBPSynthLock"
        Me.ButtonMBPSynthLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSynthLock.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPSynthLock.TabIndex = 113
        Me.ButtonMBPSynthLock.Text = "Get"
        Me.ButtonMBPSynthLock.UseVisualStyleBackColor = False
        '
        'TextBoxMBPSynthLock
        '
        Me.TextBoxMBPSynthLock.AcceptsReturn = True
        Me.TextBoxMBPSynthLock.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPSynthLock.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPSynthLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPSynthLock.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPSynthLock.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPSynthLock.MaxLength = 0
        Me.TextBoxMBPSynthLock.Name = "TextBoxMBPSynthLock"
        Me.TextBoxMBPSynthLock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPSynthLock.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPSynthLock.TabIndex = 112
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.ButtonMBPSetLNAEnable)
        Me.GroupBox7.Controls.Add(Me.ButtonMBPSetLNADisable)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(615, 243)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(84, 60)
        Me.GroupBox7.TabIndex = 189
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Set LNA"
        '
        'ButtonMBPSetLNAEnable
        '
        Me.ButtonMBPSetLNAEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetLNAEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetLNAEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetLNAEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetLNAEnable.Location = New System.Drawing.Point(16, 34)
        Me.ButtonMBPSetLNAEnable.Name = "ButtonMBPSetLNAEnable"
        Me.ButtonMBPSetLNAEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetLNAEnable.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPSetLNAEnable.TabIndex = 20
        Me.ButtonMBPSetLNAEnable.Text = "Enable"
        Me.ButtonMBPSetLNAEnable.UseVisualStyleBackColor = False
        '
        'ButtonMBPSetLNADisable
        '
        Me.ButtonMBPSetLNADisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetLNADisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetLNADisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetLNADisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetLNADisable.Location = New System.Drawing.Point(16, 16)
        Me.ButtonMBPSetLNADisable.Name = "ButtonMBPSetLNADisable"
        Me.ButtonMBPSetLNADisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetLNADisable.Size = New System.Drawing.Size(57, 19)
        Me.ButtonMBPSetLNADisable.TabIndex = 19
        Me.ButtonMBPSetLNADisable.Text = "Disable"
        Me.ButtonMBPSetLNADisable.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.ButtonMBPToggleTCXOOn)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(673, 26)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(102, 42)
        Me.GroupBox8.TabIndex = 190
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Toggle TCXO On"
        '
        'ButtonMBPToggleTCXOOn
        '
        Me.ButtonMBPToggleTCXOOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPToggleTCXOOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPToggleTCXOOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPToggleTCXOOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPToggleTCXOOn.Location = New System.Drawing.Point(13, 16)
        Me.ButtonMBPToggleTCXOOn.Name = "ButtonMBPToggleTCXOOn"
        Me.ButtonMBPToggleTCXOOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPToggleTCXOOn.Size = New System.Drawing.Size(80, 19)
        Me.ButtonMBPToggleTCXOOn.TabIndex = 19
        Me.ButtonMBPToggleTCXOOn.Text = "Execute"
        Me.ButtonMBPToggleTCXOOn.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.ButtonMBPSetGainState)
        Me.GroupBox9.Controls.Add(Me.TextBoxMBPSetGainState)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(433, 430)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(144, 41)
        Me.GroupBox9.TabIndex = 191
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Set Gain State"
        '
        'ButtonMBPSetGainState
        '
        Me.ButtonMBPSetGainState.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetGainState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetGainState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetGainState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetGainState.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPSetGainState.Name = "ButtonMBPSetGainState"
        Me.ButtonMBPSetGainState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetGainState.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPSetGainState.TabIndex = 113
        Me.ButtonMBPSetGainState.Text = "Set"
        Me.ButtonMBPSetGainState.UseVisualStyleBackColor = False
        '
        'TextBoxMBPSetGainState
        '
        Me.TextBoxMBPSetGainState.AcceptsReturn = True
        Me.TextBoxMBPSetGainState.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPSetGainState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPSetGainState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPSetGainState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPSetGainState.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPSetGainState.MaxLength = 0
        Me.TextBoxMBPSetGainState.Name = "TextBoxMBPSetGainState"
        Me.TextBoxMBPSetGainState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPSetGainState.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPSetGainState.TabIndex = 112
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.ButtonMBPTunePLL)
        Me.GroupBox10.Controls.Add(Me.TextBoxMBPTunePLL)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(583, 347)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox10.Size = New System.Drawing.Size(144, 41)
        Me.GroupBox10.TabIndex = 192
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tune PLL"
        '
        'ButtonMBPTunePLL
        '
        Me.ButtonMBPTunePLL.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPTunePLL.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPTunePLL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPTunePLL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPTunePLL.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPTunePLL.Name = "ButtonMBPTunePLL"
        Me.ButtonMBPTunePLL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPTunePLL.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPTunePLL.TabIndex = 113
        Me.ButtonMBPTunePLL.Text = "Set"
        Me.ButtonMBPTunePLL.UseVisualStyleBackColor = False
        '
        'TextBoxMBPTunePLL
        '
        Me.TextBoxMBPTunePLL.AcceptsReturn = True
        Me.TextBoxMBPTunePLL.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPTunePLL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPTunePLL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPTunePLL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPTunePLL.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPTunePLL.MaxLength = 0
        Me.TextBoxMBPTunePLL.Name = "TextBoxMBPTunePLL"
        Me.TextBoxMBPTunePLL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPTunePLL.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPTunePLL.TabIndex = 112
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox11.Controls.Add(Me.ButtonMBPSetAGCDefault)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(673, 68)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(102, 42)
        Me.GroupBox11.TabIndex = 193
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Set AGC Default"
        '
        'ButtonMBPSetAGCDefault
        '
        Me.ButtonMBPSetAGCDefault.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPSetAGCDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPSetAGCDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPSetAGCDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPSetAGCDefault.Location = New System.Drawing.Point(13, 16)
        Me.ButtonMBPSetAGCDefault.Name = "ButtonMBPSetAGCDefault"
        Me.ButtonMBPSetAGCDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPSetAGCDefault.Size = New System.Drawing.Size(80, 19)
        Me.ButtonMBPSetAGCDefault.TabIndex = 19
        Me.ButtonMBPSetAGCDefault.Text = "Execute"
        Me.ButtonMBPSetAGCDefault.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox12.Controls.Add(Me.ButtonMBPLoadAGCCalChanList)
        Me.GroupBox12.Controls.Add(Me.TextBoxMBPLoadAGCCalChanList)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(583, 388)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox12.Size = New System.Drawing.Size(144, 41)
        Me.GroupBox12.TabIndex = 194
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Load AGC Chan List"
        '
        'ButtonMBPLoadAGCCalChanList
        '
        Me.ButtonMBPLoadAGCCalChanList.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLoadAGCCalChanList.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLoadAGCCalChanList.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLoadAGCCalChanList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLoadAGCCalChanList.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMBPLoadAGCCalChanList.Name = "ButtonMBPLoadAGCCalChanList"
        Me.ButtonMBPLoadAGCCalChanList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLoadAGCCalChanList.Size = New System.Drawing.Size(32, 19)
        Me.ButtonMBPLoadAGCCalChanList.TabIndex = 113
        Me.ButtonMBPLoadAGCCalChanList.Text = "Set"
        Me.ButtonMBPLoadAGCCalChanList.UseVisualStyleBackColor = False
        '
        'TextBoxMBPLoadAGCCalChanList
        '
        Me.TextBoxMBPLoadAGCCalChanList.AcceptsReturn = True
        Me.TextBoxMBPLoadAGCCalChanList.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPLoadAGCCalChanList.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPLoadAGCCalChanList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPLoadAGCCalChanList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPLoadAGCCalChanList.Location = New System.Drawing.Point(40, 16)
        Me.TextBoxMBPLoadAGCCalChanList.MaxLength = 0
        Me.TextBoxMBPLoadAGCCalChanList.Name = "TextBoxMBPLoadAGCCalChanList"
        Me.TextBoxMBPLoadAGCCalChanList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPLoadAGCCalChanList.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxMBPLoadAGCCalChanList.TabIndex = 112
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox13.Controls.Add(Me.TextBoxMBPLoadRSSICalPointCalPoint)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.TextBoxMBPLoadRSSICalPointAISChan)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.TextBoxMBPLoadRSSICalPointGainState)
        Me.GroupBox13.Controls.Add(Me.Label12)
        Me.GroupBox13.Controls.Add(Me.ButtonMBPLoadRSSICalPoint)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(705, 116)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox13.Size = New System.Drawing.Size(144, 121)
        Me.GroupBox13.TabIndex = 195
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Load RSSI Cal Point"
        '
        'TextBoxMBPLoadRSSICalPointCalPoint
        '
        Me.TextBoxMBPLoadRSSICalPointCalPoint.AcceptsReturn = True
        Me.TextBoxMBPLoadRSSICalPointCalPoint.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPLoadRSSICalPointCalPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPLoadRSSICalPointCalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPLoadRSSICalPointCalPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPLoadRSSICalPointCalPoint.Location = New System.Drawing.Point(93, 62)
        Me.TextBoxMBPLoadRSSICalPointCalPoint.MaxLength = 0
        Me.TextBoxMBPLoadRSSICalPointCalPoint.Name = "TextBoxMBPLoadRSSICalPointCalPoint"
        Me.TextBoxMBPLoadRSSICalPointCalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPLoadRSSICalPointCalPoint.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPLoadRSSICalPointCalPoint.TabIndex = 104
        Me.TextBoxMBPLoadRSSICalPointCalPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 16)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "RSSI Cal Point:"
        '
        'TextBoxMBPLoadRSSICalPointAISChan
        '
        Me.TextBoxMBPLoadRSSICalPointAISChan.AcceptsReturn = True
        Me.TextBoxMBPLoadRSSICalPointAISChan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPLoadRSSICalPointAISChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPLoadRSSICalPointAISChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPLoadRSSICalPointAISChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPLoadRSSICalPointAISChan.Location = New System.Drawing.Point(93, 15)
        Me.TextBoxMBPLoadRSSICalPointAISChan.MaxLength = 0
        Me.TextBoxMBPLoadRSSICalPointAISChan.Name = "TextBoxMBPLoadRSSICalPointAISChan"
        Me.TextBoxMBPLoadRSSICalPointAISChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPLoadRSSICalPointAISChan.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPLoadRSSICalPointAISChan.TabIndex = 102
        Me.TextBoxMBPLoadRSSICalPointAISChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(38, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 16)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "AIS Chan:"
        '
        'TextBoxMBPLoadRSSICalPointGainState
        '
        Me.TextBoxMBPLoadRSSICalPointGainState.AcceptsReturn = True
        Me.TextBoxMBPLoadRSSICalPointGainState.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPLoadRSSICalPointGainState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPLoadRSSICalPointGainState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPLoadRSSICalPointGainState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPLoadRSSICalPointGainState.Location = New System.Drawing.Point(93, 39)
        Me.TextBoxMBPLoadRSSICalPointGainState.MaxLength = 0
        Me.TextBoxMBPLoadRSSICalPointGainState.Name = "TextBoxMBPLoadRSSICalPointGainState"
        Me.TextBoxMBPLoadRSSICalPointGainState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPLoadRSSICalPointGainState.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPLoadRSSICalPointGainState.TabIndex = 100
        Me.TextBoxMBPLoadRSSICalPointGainState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(23, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 16)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Gain State:"
        '
        'ButtonMBPLoadRSSICalPoint
        '
        Me.ButtonMBPLoadRSSICalPoint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPLoadRSSICalPoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPLoadRSSICalPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPLoadRSSICalPoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPLoadRSSICalPoint.Location = New System.Drawing.Point(60, 88)
        Me.ButtonMBPLoadRSSICalPoint.Name = "ButtonMBPLoadRSSICalPoint"
        Me.ButtonMBPLoadRSSICalPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPLoadRSSICalPoint.Size = New System.Drawing.Size(33, 19)
        Me.ButtonMBPLoadRSSICalPoint.TabIndex = 98
        Me.ButtonMBPLoadRSSICalPoint.Text = "Set"
        Me.ButtonMBPLoadRSSICalPoint.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox14.Controls.Add(Me.ComboBoxMBPRFInitializeBandwidth)
        Me.GroupBox14.Controls.Add(Me.ComboBoxMBPRFInitializeRFMode)
        Me.GroupBox14.Controls.Add(Me.TextBoxMBPRFInitializeFreq)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.ButtonMBPRFInitialize)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(733, 244)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox14.Size = New System.Drawing.Size(144, 121)
        Me.GroupBox14.TabIndex = 196
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "RF Initialize"
        '
        'ComboBoxMBPRFInitializeBandwidth
        '
        Me.ComboBoxMBPRFInitializeBandwidth.FormattingEnabled = True
        Me.ComboBoxMBPRFInitializeBandwidth.Items.AddRange(New Object() {"05 - FTM_MFLO_5MHZ", "06 - FTM_MFLO_6MHZ", "07 - FTM_MFLO_7MHZ", "08 - FTM_MFLO_8MHZ"})
        Me.ComboBoxMBPRFInitializeBandwidth.Location = New System.Drawing.Point(12, 62)
        Me.ComboBoxMBPRFInitializeBandwidth.Name = "ComboBoxMBPRFInitializeBandwidth"
        Me.ComboBoxMBPRFInitializeBandwidth.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxMBPRFInitializeBandwidth.TabIndex = 102
        Me.ComboBoxMBPRFInitializeBandwidth.Text = "Select Bandwidth"
        '
        'ComboBoxMBPRFInitializeRFMode
        '
        Me.ComboBoxMBPRFInitializeRFMode.FormattingEnabled = True
        Me.ComboBoxMBPRFInitializeRFMode.Items.AddRange(New Object() {"00 - FTM_MFLO_US", "02 - FTM_MFLO_UHF", "03 - FTM_MFLO_L_BAND"})
        Me.ComboBoxMBPRFInitializeRFMode.Location = New System.Drawing.Point(13, 15)
        Me.ComboBoxMBPRFInitializeRFMode.Name = "ComboBoxMBPRFInitializeRFMode"
        Me.ComboBoxMBPRFInitializeRFMode.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxMBPRFInitializeRFMode.TabIndex = 101
        Me.ComboBoxMBPRFInitializeRFMode.Text = "Select RF Mode"
        '
        'TextBoxMBPRFInitializeFreq
        '
        Me.TextBoxMBPRFInitializeFreq.AcceptsReturn = True
        Me.TextBoxMBPRFInitializeFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMBPRFInitializeFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMBPRFInitializeFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMBPRFInitializeFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMBPRFInitializeFreq.Location = New System.Drawing.Point(93, 39)
        Me.TextBoxMBPRFInitializeFreq.MaxLength = 0
        Me.TextBoxMBPRFInitializeFreq.Name = "TextBoxMBPRFInitializeFreq"
        Me.TextBoxMBPRFInitializeFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMBPRFInitializeFreq.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMBPRFInitializeFreq.TabIndex = 100
        Me.TextBoxMBPRFInitializeFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(23, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 16)
        Me.Label15.TabIndex = 99
        Me.Label15.Text = "Freq (kHz):"
        '
        'ButtonMBPRFInitialize
        '
        Me.ButtonMBPRFInitialize.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMBPRFInitialize.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMBPRFInitialize.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBPRFInitialize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMBPRFInitialize.Location = New System.Drawing.Point(32, 91)
        Me.ButtonMBPRFInitialize.Name = "ButtonMBPRFInitialize"
        Me.ButtonMBPRFInitialize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMBPRFInitialize.Size = New System.Drawing.Size(61, 19)
        Me.ButtonMBPRFInitialize.TabIndex = 98
        Me.ButtonMBPRFInitialize.Text = "Execute"
        Me.ButtonMBPRFInitialize.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxMBPGetAGCState)
        Me.Controls.Add(Me.GroupBoxMBPGetRSSI)
        Me.Controls.Add(Me.GroupBoxMBPGetRSSICalPoint)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LineAUDTNGEN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.frmtestgetdvgaoffset)
        Me.Controls.Add(Me.GroupBoxWriteCalData)
        Me.Controls.Add(Me.GroupBoxGetIM2)
        Me.Controls.Add(Me.GroupBoxGetRxRSSI)
        Me.Controls.Add(Me.GroupBoxSetGainState)
        Me.Controls.Add(Me.GroupBoxGetAGCState)
        Me.Controls.Add(Me.GroupBoxSynthLock)
        Me.Controls.Add(Me.GroupBoxSetChannel)
        Me.Controls.Add(Me.GroupBoxRFSwitchConfig)
        Me.Controls.Add(Me.GroupBoxLNASelect)
        Me.Controls.Add(Me.GroupBoxSetMode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM9"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM9"
        Me.GroupBoxSetMode.ResumeLayout(False)
        Me.GroupBoxLNASelect.ResumeLayout(False)
        Me.GroupBoxRFSwitchConfig.ResumeLayout(False)
        Me.GroupBoxSetChannel.ResumeLayout(False)
        Me.GroupBoxSetChannel.PerformLayout()
        Me.GroupBoxSynthLock.ResumeLayout(False)
        Me.GroupBoxSynthLock.PerformLayout()
        Me.GroupBoxGetAGCState.ResumeLayout(False)
        Me.GroupBoxGetAGCState.PerformLayout()
        Me.GroupBoxSetGainState.ResumeLayout(False)
        Me.GroupBoxGetRxRSSI.ResumeLayout(False)
        Me.GroupBoxGetRxRSSI.PerformLayout()
        Me.GroupBoxGetIM2.ResumeLayout(False)
        Me.GroupBoxGetIM2.PerformLayout()
        Me.GroupBoxWriteCalData.ResumeLayout(False)
        Me.frmtestgetdvgaoffset.ResumeLayout(False)
        Me.frmtestgetdvgaoffset.PerformLayout()
        Me.GroupBoxMBPGetRSSICalPoint.ResumeLayout(False)
        Me.GroupBoxMBPGetRSSICalPoint.PerformLayout()
        Me.GroupBoxMBPGetRSSI.ResumeLayout(False)
        Me.GroupBoxMBPGetRSSI.PerformLayout()
        Me.GroupBoxMBPGetAGCState.ResumeLayout(False)
        Me.GroupBoxMBPGetAGCState.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
