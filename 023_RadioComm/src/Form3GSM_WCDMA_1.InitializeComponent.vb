Partial Friend Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBoxWSCMP = New System.Windows.Forms.GroupBox
        Me.TextBoxWSCMPSynchTimeout = New System.Windows.Forms.TextBox
        Me.LabelWSCMPSynchTimeout = New System.Windows.Forms.Label
        Me.ButtonWSCMP = New System.Windows.Forms.Button
        Me.ComboBoxWSCMP = New System.Windows.Forms.ComboBox
        Me.TextBoxWSCMPAFCDAC = New System.Windows.Forms.TextBox
        Me.TextBoxWSCMPResponse = New System.Windows.Forms.TextBox
        Me.TextBoxWSCMPFreq = New System.Windows.Forms.TextBox
        Me.LabelWSCMPAFCDAC = New System.Windows.Forms.Label
        Me.LabelWSCMPResponse = New System.Windows.Forms.Label
        Me.LabelWSCMPFreq = New System.Windows.Forms.Label
        Me.GroupBoxWUPD_COMP = New System.Windows.Forms.GroupBox
        Me.TextBoxWUPD_Response = New System.Windows.Forms.TextBox
        Me.ComboBoxWUPD_COMP = New System.Windows.Forms.ComboBox
        Me.TextBoxWUPD_TXUARFCN = New System.Windows.Forms.TextBox
        Me.ButtonWUPD_COMP = New System.Windows.Forms.Button
        Me.LabelWUPD_Response = New System.Windows.Forms.Label
        Me.LabelWUPD_COMPBITMASK = New System.Windows.Forms.Label
        Me.LabelWUPD_COMPTXFREQ = New System.Windows.Forms.Label
        Me.GroupBoxWPC_VAR = New System.Windows.Forms.GroupBox
        Me.RadioButtonWPC_VARWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonWPC_VARRead = New System.Windows.Forms.RadioButton
        Me.ComboBoxWPC_VAR = New System.Windows.Forms.ComboBox
        Me.TextBoxWPC_VARReadValues = New System.Windows.Forms.TextBox
        Me.ButtonWPC_VAR = New System.Windows.Forms.Button
        Me.TextBoxWPC_VARForceValue = New System.Windows.Forms.TextBox
        Me.TextBoxWPC_VARWriteMask = New System.Windows.Forms.TextBox
        Me.TextBoxWPC_VARReadMask = New System.Windows.Forms.TextBox
        Me.LabelWPC_VARReadValues = New System.Windows.Forms.Label
        Me.LabelWPC_VARForceValue = New System.Windows.Forms.Label
        Me.LabelWPC_VARWriteMask = New System.Windows.Forms.Label
        Me.LabelWPC_VARReadMask = New System.Windows.Forms.Label
        Me.GroupBoxWPC_TPC = New System.Windows.Forms.GroupBox
        Me.GroupBoxWPC_TPCAlgorithm = New System.Windows.Forms.GroupBox
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2 = New System.Windows.Forms.RadioButton
        Me.ButtonWPC_TPC = New System.Windows.Forms.Button
        Me.TextBoxWPC_TPCStepSize = New System.Windows.Forms.TextBox
        Me.ComboBoxWPC_TPC = New System.Windows.Forms.ComboBox
        Me.GroupBoxWPC_TPCLinkIndicator = New System.Windows.Forms.GroupBox
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink = New System.Windows.Forms.RadioButton
        Me.RadioButtonWPC_TPCLinkIndicatorUplink = New System.Windows.Forms.RadioButton
        Me.GroupBoxWPC_TPCMode = New System.Windows.Forms.GroupBox
        Me.RadioButtonWPC_TPCModeContinuous = New System.Windows.Forms.RadioButton
        Me.RadioButtonWPC_TPCModeSingleShot = New System.Windows.Forms.RadioButton
        Me.LabelWPC_TPCStepSize = New System.Windows.Forms.Label
        Me.GroupBoxWOPCHAN = New System.Windows.Forms.GroupBox
        Me.ComboBoxWOPCHANCompressedMode = New System.Windows.Forms.ComboBox
        Me.ComboBoxWOPCHANL1StatsType = New System.Windows.Forms.ComboBox
        Me.TextBoxWOPCHANAFC_DAC = New System.Windows.Forms.TextBox
        Me.TextBoxWOPCHANStatus = New System.Windows.Forms.TextBox
        Me.ButtonWOPCHAN = New System.Windows.Forms.Button
        Me.ComboBoxWOPCHANCoding = New System.Windows.Forms.ComboBox
        Me.ComboBoxWOPCHANTFCI = New System.Windows.Forms.ComboBox
        Me.ComboBoxWOPCHANType = New System.Windows.Forms.ComboBox
        Me.ComboBoxWOPCHANAction = New System.Windows.Forms.ComboBox
        Me.TextBoxWOPCHANFreq = New System.Windows.Forms.TextBox
        Me.LabelWOPCHANCompression = New System.Windows.Forms.Label
        Me.LabelWOPCHANL1Stats = New System.Windows.Forms.Label
        Me.LabelWOPCHANAFC_DAC = New System.Windows.Forms.Label
        Me.LabelWOPCHANStatus = New System.Windows.Forms.Label
        Me.LabelWOPCHANCoding = New System.Windows.Forms.Label
        Me.LabelWOPCHANTFCI = New System.Windows.Forms.Label
        Me.LabelWOPCHANChannelType = New System.Windows.Forms.Label
        Me.LabelWOPCHANAction = New System.Windows.Forms.Label
        Me.LabelWOPCHANFreq = New System.Windows.Forms.Label
        Me.GroupBoxW_PHASE = New System.Windows.Forms.GroupBox
        Me.ButtonW_PHASE = New System.Windows.Forms.Button
        Me.TextBoxW_PHASEData = New System.Windows.Forms.TextBox
        Me.TextBoxW_PHASELength = New System.Windows.Forms.TextBox
        Me.TextBoxW_PHASENumberRecords = New System.Windows.Forms.TextBox
        Me.TextBoxW_PHASERecordNumber = New System.Windows.Forms.TextBox
        Me.TextBoxW_PHASEElementID = New System.Windows.Forms.TextBox
        Me.ComboBoxW_PHASE = New System.Windows.Forms.ComboBox
        Me.GroupBoxW_PHASEAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_PHASEActionNVMRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_PHASEActionNVMWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_PHASEActionDSPTableWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_PHASEActionDSPWrite = New System.Windows.Forms.RadioButton
        Me.LabelW_PHASELength = New System.Windows.Forms.Label
        Me.LabelW_PHASENumberRecords = New System.Windows.Forms.Label
        Me.LabelW_PHASERecordNumber = New System.Windows.Forms.Label
        Me.LabelW_PHASEElementID = New System.Windows.Forms.Label
        Me.GroupBoxWLOAD_SYN = New System.Windows.Forms.GroupBox
        Me.TextBoxWLOAD_SYNTXFreq = New System.Windows.Forms.TextBox
        Me.TextBoxWLOAD_SYNRXFreq = New System.Windows.Forms.TextBox
        Me.LabelWLOAD_SYNTXFreq = New System.Windows.Forms.Label
        Me.LabelWLOAD_SYNRXFreq = New System.Windows.Forms.Label
        Me.ButtonWLOAD_SYN = New System.Windows.Forms.Button
        Me.TextBoxWLOAD_SYNTXFreqID = New System.Windows.Forms.TextBox
        Me.TextBoxWLOAD_SYNRXFreqID = New System.Windows.Forms.TextBox
        Me.LabelWLOAD_SYNTXFreqID = New System.Windows.Forms.Label
        Me.LabelWLOAD_SYNRXFreqID = New System.Windows.Forms.Label
        Me.GroupBoxW_CARRIER = New System.Windows.Forms.GroupBox
        Me.TextBoxW_CARRIERMinPower = New System.Windows.Forms.TextBox
        Me.TextBoxW_CARRIERMaxPower = New System.Windows.Forms.TextBox
        Me.TextBoxW_CARRIERTransPower = New System.Windows.Forms.TextBox
        Me.TextBoxW_CARRIERScramCode = New System.Windows.Forms.TextBox
        Me.TextBoxW_CARRIERChanCode = New System.Windows.Forms.TextBox
        Me.GroupBoxW_CARRIERDPDCH = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERDPDCHSF6 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERDPDCHSF1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERDPDCHSF0 = New System.Windows.Forms.RadioButton
        Me.GroupBoxW_CARRIERDPCCH = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERDPCCHSF5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERDPCCHSF1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERDPCCHSF0 = New System.Windows.Forms.RadioButton
        Me.GroupBoxW_CARRIERScrambling = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERScramblingShort = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERScramblingLong = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERScramblingDisable = New System.Windows.Forms.RadioButton
        Me.GroupBoxW_CARRIERChannelization = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERChannelizationEnable = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERChannelizationDisable = New System.Windows.Forms.RadioButton
        Me.GroupBoxW_CARRIERPattern = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERPatternPN15 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERPatternPN9 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERPatternAll1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERPatternAll0 = New System.Windows.Forms.RadioButton
        Me.ButtonW_CARRIER = New System.Windows.Forms.Button
        Me.GroupBoxW_CARRIERAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonW_CARRIERActionDisable = New System.Windows.Forms.RadioButton
        Me.RadioButtonW_CARRIERActionEnable = New System.Windows.Forms.RadioButton
        Me.TextBoxW_CARRIERFreq = New System.Windows.Forms.TextBox
        Me.LabelW_CARRIERMinPower = New System.Windows.Forms.Label
        Me.LabelW_CARRIERMaxPower = New System.Windows.Forms.Label
        Me.LabelW_CARRIERTransPower = New System.Windows.Forms.Label
        Me.LabelW_CARRIERScramCode = New System.Windows.Forms.Label
        Me.LabelW_CARRIERChanCode = New System.Windows.Forms.Label
        Me.LabelW_CARRIERFreq = New System.Windows.Forms.Label
        Me.GroupBoxWSCMP.SuspendLayout()
        Me.GroupBoxWUPD_COMP.SuspendLayout()
        Me.GroupBoxWPC_VAR.SuspendLayout()
        Me.GroupBoxWPC_TPC.SuspendLayout()
        Me.GroupBoxWPC_TPCAlgorithm.SuspendLayout()
        Me.GroupBoxWPC_TPCLinkIndicator.SuspendLayout()
        Me.GroupBoxWPC_TPCMode.SuspendLayout()
        Me.GroupBoxWOPCHAN.SuspendLayout()
        Me.GroupBoxW_PHASE.SuspendLayout()
        Me.GroupBoxW_PHASEAction.SuspendLayout()
        Me.GroupBoxWLOAD_SYN.SuspendLayout()
        Me.GroupBoxW_CARRIER.SuspendLayout()
        Me.GroupBoxW_CARRIERDPDCH.SuspendLayout()
        Me.GroupBoxW_CARRIERDPCCH.SuspendLayout()
        Me.GroupBoxW_CARRIERScrambling.SuspendLayout()
        Me.GroupBoxW_CARRIERChannelization.SuspendLayout()
        Me.GroupBoxW_CARRIERPattern.SuspendLayout()
        Me.GroupBoxW_CARRIERAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxWSCMP
        '
        Me.GroupBoxWSCMP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWSCMP.Controls.Add(Me.TextBoxWSCMPSynchTimeout)
        Me.GroupBoxWSCMP.Controls.Add(Me.LabelWSCMPSynchTimeout)
        Me.GroupBoxWSCMP.Controls.Add(Me.ButtonWSCMP)
        Me.GroupBoxWSCMP.Controls.Add(Me.ComboBoxWSCMP)
        Me.GroupBoxWSCMP.Controls.Add(Me.TextBoxWSCMPAFCDAC)
        Me.GroupBoxWSCMP.Controls.Add(Me.TextBoxWSCMPResponse)
        Me.GroupBoxWSCMP.Controls.Add(Me.TextBoxWSCMPFreq)
        Me.GroupBoxWSCMP.Controls.Add(Me.LabelWSCMPAFCDAC)
        Me.GroupBoxWSCMP.Controls.Add(Me.LabelWSCMPResponse)
        Me.GroupBoxWSCMP.Controls.Add(Me.LabelWSCMPFreq)
        Me.GroupBoxWSCMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWSCMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWSCMP.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxWSCMP.Name = "GroupBoxWSCMP"
        Me.GroupBoxWSCMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWSCMP.Size = New System.Drawing.Size(185, 152)
        Me.GroupBoxWSCMP.TabIndex = 36
        Me.GroupBoxWSCMP.TabStop = False
        Me.GroupBoxWSCMP.Text = "WSCMP"
        '
        'TextBoxWSCMPSynchTimeout
        '
        Me.TextBoxWSCMPSynchTimeout.AcceptsReturn = True
        Me.TextBoxWSCMPSynchTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWSCMPSynchTimeout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWSCMPSynchTimeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWSCMPSynchTimeout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWSCMPSynchTimeout.Location = New System.Drawing.Point(120, 72)
        Me.TextBoxWSCMPSynchTimeout.MaxLength = 0
        Me.TextBoxWSCMPSynchTimeout.Name = "TextBoxWSCMPSynchTimeout"
        Me.TextBoxWSCMPSynchTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWSCMPSynchTimeout.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxWSCMPSynchTimeout.TabIndex = 138
        Me.TextBoxWSCMPSynchTimeout.Text = "1000"
        Me.TextBoxWSCMPSynchTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWSCMPSynchTimeout
        '
        Me.LabelWSCMPSynchTimeout.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWSCMPSynchTimeout.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWSCMPSynchTimeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWSCMPSynchTimeout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWSCMPSynchTimeout.Location = New System.Drawing.Point(8, 72)
        Me.LabelWSCMPSynchTimeout.Name = "LabelWSCMPSynchTimeout"
        Me.LabelWSCMPSynchTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWSCMPSynchTimeout.Size = New System.Drawing.Size(104, 17)
        Me.LabelWSCMPSynchTimeout.TabIndex = 139
        Me.LabelWSCMPSynchTimeout.Text = "Synch Timeout (mS):"
        '
        'ButtonWSCMP
        '
        Me.ButtonWSCMP.Location = New System.Drawing.Point(8, 96)
        Me.ButtonWSCMP.Name = "ButtonWSCMP"
        Me.ButtonWSCMP.Size = New System.Drawing.Size(64, 23)
        Me.ButtonWSCMP.TabIndex = 137
        Me.ButtonWSCMP.Text = "Execute"
        '
        'ComboBoxWSCMP
        '
        Me.ComboBoxWSCMP.Items.AddRange(New Object() {"00 - Start with Stage 2 AFC", "02 - Start without Stage 2 AFC", "FF - Stop "})
        Me.ComboBoxWSCMP.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxWSCMP.Name = "ComboBoxWSCMP"
        Me.ComboBoxWSCMP.Size = New System.Drawing.Size(168, 21)
        Me.ComboBoxWSCMP.TabIndex = 136
        Me.ComboBoxWSCMP.Text = "Select Action"
        '
        'TextBoxWSCMPAFCDAC
        '
        Me.TextBoxWSCMPAFCDAC.AcceptsReturn = True
        Me.TextBoxWSCMPAFCDAC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWSCMPAFCDAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWSCMPAFCDAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWSCMPAFCDAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWSCMPAFCDAC.Location = New System.Drawing.Point(136, 128)
        Me.TextBoxWSCMPAFCDAC.MaxLength = 0
        Me.TextBoxWSCMPAFCDAC.Name = "TextBoxWSCMPAFCDAC"
        Me.TextBoxWSCMPAFCDAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWSCMPAFCDAC.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxWSCMPAFCDAC.TabIndex = 134
        Me.TextBoxWSCMPAFCDAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWSCMPResponse
        '
        Me.TextBoxWSCMPResponse.AcceptsReturn = True
        Me.TextBoxWSCMPResponse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWSCMPResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWSCMPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWSCMPResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWSCMPResponse.Location = New System.Drawing.Point(152, 104)
        Me.TextBoxWSCMPResponse.MaxLength = 0
        Me.TextBoxWSCMPResponse.Name = "TextBoxWSCMPResponse"
        Me.TextBoxWSCMPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWSCMPResponse.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxWSCMPResponse.TabIndex = 39
        Me.TextBoxWSCMPResponse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWSCMPFreq
        '
        Me.TextBoxWSCMPFreq.AcceptsReturn = True
        Me.TextBoxWSCMPFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWSCMPFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWSCMPFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWSCMPFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWSCMPFreq.Location = New System.Drawing.Point(77, 14)
        Me.TextBoxWSCMPFreq.MaxLength = 0
        Me.TextBoxWSCMPFreq.Name = "TextBoxWSCMPFreq"
        Me.TextBoxWSCMPFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWSCMPFreq.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxWSCMPFreq.TabIndex = 36
        Me.TextBoxWSCMPFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWSCMPAFCDAC
        '
        Me.LabelWSCMPAFCDAC.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWSCMPAFCDAC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWSCMPAFCDAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWSCMPAFCDAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWSCMPAFCDAC.Location = New System.Drawing.Point(80, 128)
        Me.LabelWSCMPAFCDAC.Name = "LabelWSCMPAFCDAC"
        Me.LabelWSCMPAFCDAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWSCMPAFCDAC.Size = New System.Drawing.Size(55, 17)
        Me.LabelWSCMPAFCDAC.TabIndex = 135
        Me.LabelWSCMPAFCDAC.Text = "AFC DAC"
        '
        'LabelWSCMPResponse
        '
        Me.LabelWSCMPResponse.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWSCMPResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWSCMPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWSCMPResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWSCMPResponse.Location = New System.Drawing.Point(96, 104)
        Me.LabelWSCMPResponse.Name = "LabelWSCMPResponse"
        Me.LabelWSCMPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWSCMPResponse.Size = New System.Drawing.Size(60, 17)
        Me.LabelWSCMPResponse.TabIndex = 40
        Me.LabelWSCMPResponse.Text = "Response"
        '
        'LabelWSCMPFreq
        '
        Me.LabelWSCMPFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWSCMPFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWSCMPFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWSCMPFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWSCMPFreq.Location = New System.Drawing.Point(8, 17)
        Me.LabelWSCMPFreq.Name = "LabelWSCMPFreq"
        Me.LabelWSCMPFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWSCMPFreq.Size = New System.Drawing.Size(70, 17)
        Me.LabelWSCMPFreq.TabIndex = 37
        Me.LabelWSCMPFreq.Text = "Freq ID (Dec)"
        '
        'GroupBoxWUPD_COMP
        '
        Me.GroupBoxWUPD_COMP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.TextBoxWUPD_Response)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.ComboBoxWUPD_COMP)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.TextBoxWUPD_TXUARFCN)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.ButtonWUPD_COMP)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.LabelWUPD_Response)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.LabelWUPD_COMPBITMASK)
        Me.GroupBoxWUPD_COMP.Controls.Add(Me.LabelWUPD_COMPTXFREQ)
        Me.GroupBoxWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWUPD_COMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWUPD_COMP.Location = New System.Drawing.Point(192, 0)
        Me.GroupBoxWUPD_COMP.Name = "GroupBoxWUPD_COMP"
        Me.GroupBoxWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWUPD_COMP.Size = New System.Drawing.Size(265, 90)
        Me.GroupBoxWUPD_COMP.TabIndex = 120
        Me.GroupBoxWUPD_COMP.TabStop = False
        Me.GroupBoxWUPD_COMP.Text = "WUPD_COMP"
        '
        'TextBoxWUPD_Response
        '
        Me.TextBoxWUPD_Response.AcceptsReturn = True
        Me.TextBoxWUPD_Response.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWUPD_Response.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWUPD_Response.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWUPD_Response.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWUPD_Response.Location = New System.Drawing.Point(56, 64)
        Me.TextBoxWUPD_Response.MaxLength = 0
        Me.TextBoxWUPD_Response.Name = "TextBoxWUPD_Response"
        Me.TextBoxWUPD_Response.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWUPD_Response.Size = New System.Drawing.Size(201, 20)
        Me.TextBoxWUPD_Response.TabIndex = 125
        '
        'ComboBoxWUPD_COMP
        '
        Me.ComboBoxWUPD_COMP.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWUPD_COMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWUPD_COMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWUPD_COMP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWUPD_COMP.Items.AddRange(New Object() {"01 - Channel Gain", "02 - Temp/Volt Gain", "FF - All Comp Values", "99 - Manual Entry"})
        Me.ComboBoxWUPD_COMP.Location = New System.Drawing.Point(96, 16)
        Me.ComboBoxWUPD_COMP.Name = "ComboBoxWUPD_COMP"
        Me.ComboBoxWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWUPD_COMP.Size = New System.Drawing.Size(105, 21)
        Me.ComboBoxWUPD_COMP.TabIndex = 123
        '
        'TextBoxWUPD_TXUARFCN
        '
        Me.TextBoxWUPD_TXUARFCN.AcceptsReturn = True
        Me.TextBoxWUPD_TXUARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWUPD_TXUARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWUPD_TXUARFCN.Enabled = False
        Me.TextBoxWUPD_TXUARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWUPD_TXUARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWUPD_TXUARFCN.Location = New System.Drawing.Point(104, 40)
        Me.TextBoxWUPD_TXUARFCN.MaxLength = 0
        Me.TextBoxWUPD_TXUARFCN.Name = "TextBoxWUPD_TXUARFCN"
        Me.TextBoxWUPD_TXUARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWUPD_TXUARFCN.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxWUPD_TXUARFCN.TabIndex = 121
        '
        'ButtonWUPD_COMP
        '
        Me.ButtonWUPD_COMP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWUPD_COMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWUPD_COMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWUPD_COMP.Location = New System.Drawing.Point(200, 40)
        Me.ButtonWUPD_COMP.Name = "ButtonWUPD_COMP"
        Me.ButtonWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWUPD_COMP.Size = New System.Drawing.Size(54, 21)
        Me.ButtonWUPD_COMP.TabIndex = 120
        Me.ButtonWUPD_COMP.Text = "Execute"
        Me.ButtonWUPD_COMP.UseVisualStyleBackColor = False
        '
        'LabelWUPD_Response
        '
        Me.LabelWUPD_Response.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWUPD_Response.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWUPD_Response.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWUPD_Response.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWUPD_Response.Location = New System.Drawing.Point(4, 64)
        Me.LabelWUPD_Response.Name = "LabelWUPD_Response"
        Me.LabelWUPD_Response.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWUPD_Response.Size = New System.Drawing.Size(57, 17)
        Me.LabelWUPD_Response.TabIndex = 126
        Me.LabelWUPD_Response.Text = "Response:"
        '
        'LabelWUPD_COMPBITMASK
        '
        Me.LabelWUPD_COMPBITMASK.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWUPD_COMPBITMASK.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWUPD_COMPBITMASK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWUPD_COMPBITMASK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWUPD_COMPBITMASK.Location = New System.Drawing.Point(16, 16)
        Me.LabelWUPD_COMPBITMASK.Name = "LabelWUPD_COMPBITMASK"
        Me.LabelWUPD_COMPBITMASK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWUPD_COMPBITMASK.Size = New System.Drawing.Size(81, 17)
        Me.LabelWUPD_COMPBITMASK.TabIndex = 124
        Me.LabelWUPD_COMPBITMASK.Text = "Update Bitmask"
        '
        'LabelWUPD_COMPTXFREQ
        '
        Me.LabelWUPD_COMPTXFREQ.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWUPD_COMPTXFREQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWUPD_COMPTXFREQ.Enabled = False
        Me.LabelWUPD_COMPTXFREQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWUPD_COMPTXFREQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWUPD_COMPTXFREQ.Location = New System.Drawing.Point(8, 40)
        Me.LabelWUPD_COMPTXFREQ.Name = "LabelWUPD_COMPTXFREQ"
        Me.LabelWUPD_COMPTXFREQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWUPD_COMPTXFREQ.Size = New System.Drawing.Size(89, 17)
        Me.LabelWUPD_COMPTXFREQ.TabIndex = 122
        Me.LabelWUPD_COMPTXFREQ.Text = "Tx UARFCN (Dec)"
        '
        'GroupBoxWPC_VAR
        '
        Me.GroupBoxWPC_VAR.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWPC_VAR.Controls.Add(Me.RadioButtonWPC_VARWrite)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.RadioButtonWPC_VARRead)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.ComboBoxWPC_VAR)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.TextBoxWPC_VARReadValues)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.ButtonWPC_VAR)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.TextBoxWPC_VARForceValue)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.TextBoxWPC_VARWriteMask)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.TextBoxWPC_VARReadMask)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.LabelWPC_VARReadValues)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.LabelWPC_VARForceValue)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.LabelWPC_VARWriteMask)
        Me.GroupBoxWPC_VAR.Controls.Add(Me.LabelWPC_VARReadMask)
        Me.GroupBoxWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWPC_VAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWPC_VAR.Location = New System.Drawing.Point(0, 152)
        Me.GroupBoxWPC_VAR.Name = "GroupBoxWPC_VAR"
        Me.GroupBoxWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWPC_VAR.Size = New System.Drawing.Size(161, 185)
        Me.GroupBoxWPC_VAR.TabIndex = 121
        Me.GroupBoxWPC_VAR.TabStop = False
        Me.GroupBoxWPC_VAR.Text = "WPC_VAR"
        '
        'RadioButtonWPC_VARWrite
        '
        Me.RadioButtonWPC_VARWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_VARWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_VARWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_VARWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_VARWrite.Location = New System.Drawing.Point(72, 40)
        Me.RadioButtonWPC_VARWrite.Name = "RadioButtonWPC_VARWrite"
        Me.RadioButtonWPC_VARWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_VARWrite.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonWPC_VARWrite.TabIndex = 118
        Me.RadioButtonWPC_VARWrite.TabStop = True
        Me.RadioButtonWPC_VARWrite.Text = "Write"
        Me.RadioButtonWPC_VARWrite.UseVisualStyleBackColor = False
        '
        'RadioButtonWPC_VARRead
        '
        Me.RadioButtonWPC_VARRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_VARRead.Checked = True
        Me.RadioButtonWPC_VARRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_VARRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_VARRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_VARRead.Location = New System.Drawing.Point(16, 40)
        Me.RadioButtonWPC_VARRead.Name = "RadioButtonWPC_VARRead"
        Me.RadioButtonWPC_VARRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_VARRead.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonWPC_VARRead.TabIndex = 117
        Me.RadioButtonWPC_VARRead.TabStop = True
        Me.RadioButtonWPC_VARRead.Text = "Read"
        Me.RadioButtonWPC_VARRead.UseVisualStyleBackColor = False
        '
        'ComboBoxWPC_VAR
        '
        Me.ComboBoxWPC_VAR.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWPC_VAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWPC_VAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWPC_VAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWPC_VAR.Items.AddRange(New Object() {"05 - Tx Power Initial", "06 - Tx Power Step", "07 - Comp RF Detect", "08 - Tx Power Err", "09 - Tx Power Meas", "10 - Tx Power", "11 - VGC1", "12 - VGC2", "13 - Tx Index", "17 - PA Bias 1", "18 - PA Bias 2", "20 - LS High Pwr Flag", "22 - Raw RF Detect", "23 - Temp Comp"})
        Me.ComboBoxWPC_VAR.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxWPC_VAR.Name = "ComboBoxWPC_VAR"
        Me.ComboBoxWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWPC_VAR.Size = New System.Drawing.Size(145, 21)
        Me.ComboBoxWPC_VAR.TabIndex = 116
        '
        'TextBoxWPC_VARReadValues
        '
        Me.TextBoxWPC_VARReadValues.AcceptsReturn = True
        Me.TextBoxWPC_VARReadValues.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWPC_VARReadValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWPC_VARReadValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWPC_VARReadValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWPC_VARReadValues.Location = New System.Drawing.Point(96, 160)
        Me.TextBoxWPC_VARReadValues.MaxLength = 0
        Me.TextBoxWPC_VARReadValues.Name = "TextBoxWPC_VARReadValues"
        Me.TextBoxWPC_VARReadValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWPC_VARReadValues.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxWPC_VARReadValues.TabIndex = 19
        '
        'ButtonWPC_VAR
        '
        Me.ButtonWPC_VAR.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWPC_VAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWPC_VAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWPC_VAR.Location = New System.Drawing.Point(32, 136)
        Me.ButtonWPC_VAR.Name = "ButtonWPC_VAR"
        Me.ButtonWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWPC_VAR.Size = New System.Drawing.Size(33, 21)
        Me.ButtonWPC_VAR.TabIndex = 18
        Me.ButtonWPC_VAR.Text = "Set "
        Me.ButtonWPC_VAR.UseVisualStyleBackColor = False
        '
        'TextBoxWPC_VARForceValue
        '
        Me.TextBoxWPC_VARForceValue.AcceptsReturn = True
        Me.TextBoxWPC_VARForceValue.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWPC_VARForceValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWPC_VARForceValue.Enabled = False
        Me.TextBoxWPC_VARForceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWPC_VARForceValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWPC_VARForceValue.Location = New System.Drawing.Point(96, 109)
        Me.TextBoxWPC_VARForceValue.MaxLength = 0
        Me.TextBoxWPC_VARForceValue.Name = "TextBoxWPC_VARForceValue"
        Me.TextBoxWPC_VARForceValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWPC_VARForceValue.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxWPC_VARForceValue.TabIndex = 14
        '
        'TextBoxWPC_VARWriteMask
        '
        Me.TextBoxWPC_VARWriteMask.AcceptsReturn = True
        Me.TextBoxWPC_VARWriteMask.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWPC_VARWriteMask.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWPC_VARWriteMask.Enabled = False
        Me.TextBoxWPC_VARWriteMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWPC_VARWriteMask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWPC_VARWriteMask.Location = New System.Drawing.Point(96, 85)
        Me.TextBoxWPC_VARWriteMask.MaxLength = 8
        Me.TextBoxWPC_VARWriteMask.Name = "TextBoxWPC_VARWriteMask"
        Me.TextBoxWPC_VARWriteMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWPC_VARWriteMask.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxWPC_VARWriteMask.TabIndex = 13
        '
        'TextBoxWPC_VARReadMask
        '
        Me.TextBoxWPC_VARReadMask.AcceptsReturn = True
        Me.TextBoxWPC_VARReadMask.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWPC_VARReadMask.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWPC_VARReadMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWPC_VARReadMask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWPC_VARReadMask.Location = New System.Drawing.Point(96, 61)
        Me.TextBoxWPC_VARReadMask.MaxLength = 8
        Me.TextBoxWPC_VARReadMask.Name = "TextBoxWPC_VARReadMask"
        Me.TextBoxWPC_VARReadMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWPC_VARReadMask.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxWPC_VARReadMask.TabIndex = 12
        '
        'LabelWPC_VARReadValues
        '
        Me.LabelWPC_VARReadValues.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWPC_VARReadValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWPC_VARReadValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWPC_VARReadValues.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWPC_VARReadValues.Location = New System.Drawing.Point(5, 160)
        Me.LabelWPC_VARReadValues.Name = "LabelWPC_VARReadValues"
        Me.LabelWPC_VARReadValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWPC_VARReadValues.Size = New System.Drawing.Size(95, 17)
        Me.LabelWPC_VARReadValues.TabIndex = 20
        Me.LabelWPC_VARReadValues.Text = "Read Values (Hex)"
        '
        'LabelWPC_VARForceValue
        '
        Me.LabelWPC_VARForceValue.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWPC_VARForceValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWPC_VARForceValue.Enabled = False
        Me.LabelWPC_VARForceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWPC_VARForceValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWPC_VARForceValue.Location = New System.Drawing.Point(8, 111)
        Me.LabelWPC_VARForceValue.Name = "LabelWPC_VARForceValue"
        Me.LabelWPC_VARForceValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWPC_VARForceValue.Size = New System.Drawing.Size(95, 17)
        Me.LabelWPC_VARForceValue.TabIndex = 17
        Me.LabelWPC_VARForceValue.Text = "Force Value (Hex)"
        '
        'LabelWPC_VARWriteMask
        '
        Me.LabelWPC_VARWriteMask.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWPC_VARWriteMask.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWPC_VARWriteMask.Enabled = False
        Me.LabelWPC_VARWriteMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWPC_VARWriteMask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWPC_VARWriteMask.Location = New System.Drawing.Point(8, 87)
        Me.LabelWPC_VARWriteMask.Name = "LabelWPC_VARWriteMask"
        Me.LabelWPC_VARWriteMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWPC_VARWriteMask.Size = New System.Drawing.Size(89, 17)
        Me.LabelWPC_VARWriteMask.TabIndex = 16
        Me.LabelWPC_VARWriteMask.Text = "Write Mask (Hex)"
        '
        'LabelWPC_VARReadMask
        '
        Me.LabelWPC_VARReadMask.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWPC_VARReadMask.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWPC_VARReadMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWPC_VARReadMask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWPC_VARReadMask.Location = New System.Drawing.Point(8, 63)
        Me.LabelWPC_VARReadMask.Name = "LabelWPC_VARReadMask"
        Me.LabelWPC_VARReadMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWPC_VARReadMask.Size = New System.Drawing.Size(89, 17)
        Me.LabelWPC_VARReadMask.TabIndex = 15
        Me.LabelWPC_VARReadMask.Text = "Read Mask (Hex)"
        '
        'GroupBoxWPC_TPC
        '
        Me.GroupBoxWPC_TPC.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWPC_TPC.Controls.Add(Me.GroupBoxWPC_TPCAlgorithm)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.ButtonWPC_TPC)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.TextBoxWPC_TPCStepSize)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.ComboBoxWPC_TPC)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.GroupBoxWPC_TPCLinkIndicator)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.GroupBoxWPC_TPCMode)
        Me.GroupBoxWPC_TPC.Controls.Add(Me.LabelWPC_TPCStepSize)
        Me.GroupBoxWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWPC_TPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWPC_TPC.Location = New System.Drawing.Point(192, 96)
        Me.GroupBoxWPC_TPC.Name = "GroupBoxWPC_TPC"
        Me.GroupBoxWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWPC_TPC.Size = New System.Drawing.Size(185, 176)
        Me.GroupBoxWPC_TPC.TabIndex = 122
        Me.GroupBoxWPC_TPC.TabStop = False
        Me.GroupBoxWPC_TPC.Text = "WPC_TPC"
        '
        'GroupBoxWPC_TPCAlgorithm
        '
        Me.GroupBoxWPC_TPCAlgorithm.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWPC_TPCAlgorithm.Controls.Add(Me.RadioButtonWPC_TPCAlgorithmAlgorithm1)
        Me.GroupBoxWPC_TPCAlgorithm.Controls.Add(Me.RadioButtonWPC_TPCAlgorithmAlgorithm2)
        Me.GroupBoxWPC_TPCAlgorithm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWPC_TPCAlgorithm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWPC_TPCAlgorithm.Location = New System.Drawing.Point(8, 60)
        Me.GroupBoxWPC_TPCAlgorithm.Name = "GroupBoxWPC_TPCAlgorithm"
        Me.GroupBoxWPC_TPCAlgorithm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWPC_TPCAlgorithm.Size = New System.Drawing.Size(169, 33)
        Me.GroupBoxWPC_TPCAlgorithm.TabIndex = 131
        Me.GroupBoxWPC_TPCAlgorithm.TabStop = False
        Me.GroupBoxWPC_TPCAlgorithm.Text = "Algorithm"
        '
        'RadioButtonWPC_TPCAlgorithmAlgorithm1
        '
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Checked = True
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Location = New System.Drawing.Point(4, 12)
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Name = "RadioButtonWPC_TPCAlgorithmAlgorithm1"
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.TabIndex = 133
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.TabStop = True
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.Text = "Algorithm 1"
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm1.UseVisualStyleBackColor = False
        '
        'RadioButtonWPC_TPCAlgorithmAlgorithm2
        '
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Location = New System.Drawing.Point(80, 12)
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Name = "RadioButtonWPC_TPCAlgorithmAlgorithm2"
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.TabIndex = 132
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.TabStop = True
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.Text = "Algorithm 2"
        Me.RadioButtonWPC_TPCAlgorithmAlgorithm2.UseVisualStyleBackColor = False
        '
        'ButtonWPC_TPC
        '
        Me.ButtonWPC_TPC.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWPC_TPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWPC_TPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWPC_TPC.Location = New System.Drawing.Point(72, 152)
        Me.ButtonWPC_TPC.Name = "ButtonWPC_TPC"
        Me.ButtonWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWPC_TPC.Size = New System.Drawing.Size(33, 21)
        Me.ButtonWPC_TPC.TabIndex = 10
        Me.ButtonWPC_TPC.Text = "Set "
        Me.ButtonWPC_TPC.UseVisualStyleBackColor = False
        '
        'TextBoxWPC_TPCStepSize
        '
        Me.TextBoxWPC_TPCStepSize.AcceptsReturn = True
        Me.TextBoxWPC_TPCStepSize.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWPC_TPCStepSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWPC_TPCStepSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWPC_TPCStepSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWPC_TPCStepSize.Location = New System.Drawing.Point(120, 131)
        Me.TextBoxWPC_TPCStepSize.MaxLength = 0
        Me.TextBoxWPC_TPCStepSize.Name = "TextBoxWPC_TPCStepSize"
        Me.TextBoxWPC_TPCStepSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWPC_TPCStepSize.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxWPC_TPCStepSize.TabIndex = 8
        '
        'ComboBoxWPC_TPC
        '
        Me.ComboBoxWPC_TPC.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWPC_TPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWPC_TPC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWPC_TPC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWPC_TPC.Items.AddRange(New Object() {"00 - All zeros", "01 - Repeat 1 one, 1 zero", "02 - Repeat 2 ones, 2 zeros", "03 - Repeat 3 ones, 3 zeros", "04 - Repeat 4 ones, 4 zeros", "05 - Repeat 5 ones, 5 zeros", "06 - Repeat 6 ones, 6 zeros", "07 - Repeat 7 ones, 7 zeros", "08 - Repeat 8 ones, 8 zeros", "09 - Repeat 9 ones, 9 zeros", "10 - Repeat 10 ones, 10 zeros", "11 - Repeat 11 ones, 11 zeros", "12 - Repeat 12 ones, 12 zeros", "13 - Repeat 13 ones, 13 zeros", "14 - Repeat 14 ones, 14 zeros", "15 - Repeat 15 ones, 15 zeros", "16 - All ones"})
        Me.ComboBoxWPC_TPC.Location = New System.Drawing.Point(8, 107)
        Me.ComboBoxWPC_TPC.Name = "ComboBoxWPC_TPC"
        Me.ComboBoxWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWPC_TPC.Size = New System.Drawing.Size(169, 21)
        Me.ComboBoxWPC_TPC.TabIndex = 7
        '
        'GroupBoxWPC_TPCLinkIndicator
        '
        Me.GroupBoxWPC_TPCLinkIndicator.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWPC_TPCLinkIndicator.Controls.Add(Me.RadioButtonWPC_TPCLinkIndicatorDownlink)
        Me.GroupBoxWPC_TPCLinkIndicator.Controls.Add(Me.RadioButtonWPC_TPCLinkIndicatorUplink)
        Me.GroupBoxWPC_TPCLinkIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWPC_TPCLinkIndicator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWPC_TPCLinkIndicator.Location = New System.Drawing.Point(96, 12)
        Me.GroupBoxWPC_TPCLinkIndicator.Name = "GroupBoxWPC_TPCLinkIndicator"
        Me.GroupBoxWPC_TPCLinkIndicator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWPC_TPCLinkIndicator.Size = New System.Drawing.Size(81, 49)
        Me.GroupBoxWPC_TPCLinkIndicator.TabIndex = 4
        Me.GroupBoxWPC_TPCLinkIndicator.TabStop = False
        Me.GroupBoxWPC_TPCLinkIndicator.Text = "Link Indicator"
        '
        'RadioButtonWPC_TPCLinkIndicatorDownlink
        '
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Location = New System.Drawing.Point(8, 28)
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Name = "RadioButtonWPC_TPCLinkIndicatorDownlink"
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Size = New System.Drawing.Size(69, 15)
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.TabIndex = 6
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.TabStop = True
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.Text = "Downlink"
        Me.RadioButtonWPC_TPCLinkIndicatorDownlink.UseVisualStyleBackColor = False
        '
        'RadioButtonWPC_TPCLinkIndicatorUplink
        '
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Checked = True
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Location = New System.Drawing.Point(8, 12)
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Name = "RadioButtonWPC_TPCLinkIndicatorUplink"
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.TabIndex = 5
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.TabStop = True
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.Text = "Uplink"
        Me.RadioButtonWPC_TPCLinkIndicatorUplink.UseVisualStyleBackColor = False
        '
        'GroupBoxWPC_TPCMode
        '
        Me.GroupBoxWPC_TPCMode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWPC_TPCMode.Controls.Add(Me.RadioButtonWPC_TPCModeContinuous)
        Me.GroupBoxWPC_TPCMode.Controls.Add(Me.RadioButtonWPC_TPCModeSingleShot)
        Me.GroupBoxWPC_TPCMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWPC_TPCMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWPC_TPCMode.Location = New System.Drawing.Point(8, 12)
        Me.GroupBoxWPC_TPCMode.Name = "GroupBoxWPC_TPCMode"
        Me.GroupBoxWPC_TPCMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWPC_TPCMode.Size = New System.Drawing.Size(89, 49)
        Me.GroupBoxWPC_TPCMode.TabIndex = 1
        Me.GroupBoxWPC_TPCMode.TabStop = False
        Me.GroupBoxWPC_TPCMode.Text = "Mode"
        '
        'RadioButtonWPC_TPCModeContinuous
        '
        Me.RadioButtonWPC_TPCModeContinuous.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCModeContinuous.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCModeContinuous.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCModeContinuous.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCModeContinuous.Location = New System.Drawing.Point(4, 28)
        Me.RadioButtonWPC_TPCModeContinuous.Name = "RadioButtonWPC_TPCModeContinuous"
        Me.RadioButtonWPC_TPCModeContinuous.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCModeContinuous.Size = New System.Drawing.Size(81, 15)
        Me.RadioButtonWPC_TPCModeContinuous.TabIndex = 3
        Me.RadioButtonWPC_TPCModeContinuous.TabStop = True
        Me.RadioButtonWPC_TPCModeContinuous.Text = "Continuous"
        Me.RadioButtonWPC_TPCModeContinuous.UseVisualStyleBackColor = False
        '
        'RadioButtonWPC_TPCModeSingleShot
        '
        Me.RadioButtonWPC_TPCModeSingleShot.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonWPC_TPCModeSingleShot.Checked = True
        Me.RadioButtonWPC_TPCModeSingleShot.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonWPC_TPCModeSingleShot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWPC_TPCModeSingleShot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonWPC_TPCModeSingleShot.Location = New System.Drawing.Point(4, 12)
        Me.RadioButtonWPC_TPCModeSingleShot.Name = "RadioButtonWPC_TPCModeSingleShot"
        Me.RadioButtonWPC_TPCModeSingleShot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonWPC_TPCModeSingleShot.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonWPC_TPCModeSingleShot.TabIndex = 2
        Me.RadioButtonWPC_TPCModeSingleShot.TabStop = True
        Me.RadioButtonWPC_TPCModeSingleShot.Text = "Single Shot"
        Me.RadioButtonWPC_TPCModeSingleShot.UseVisualStyleBackColor = False
        '
        'LabelWPC_TPCStepSize
        '
        Me.LabelWPC_TPCStepSize.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWPC_TPCStepSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWPC_TPCStepSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWPC_TPCStepSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWPC_TPCStepSize.Location = New System.Drawing.Point(8, 131)
        Me.LabelWPC_TPCStepSize.Name = "LabelWPC_TPCStepSize"
        Me.LabelWPC_TPCStepSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWPC_TPCStepSize.Size = New System.Drawing.Size(102, 17)
        Me.LabelWPC_TPCStepSize.TabIndex = 9
        Me.LabelWPC_TPCStepSize.Text = "Step Size (Decimal):"
        Me.LabelWPC_TPCStepSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxWOPCHAN
        '
        Me.GroupBoxWOPCHAN.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANCompressedMode)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANL1StatsType)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.TextBoxWOPCHANAFC_DAC)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.TextBoxWOPCHANStatus)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ButtonWOPCHAN)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANCoding)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANTFCI)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANType)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.ComboBoxWOPCHANAction)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.TextBoxWOPCHANFreq)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANCompression)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANL1Stats)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANAFC_DAC)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANStatus)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANCoding)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANTFCI)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANChannelType)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANAction)
        Me.GroupBoxWOPCHAN.Controls.Add(Me.LabelWOPCHANFreq)
        Me.GroupBoxWOPCHAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWOPCHAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWOPCHAN.Location = New System.Drawing.Point(464, 0)
        Me.GroupBoxWOPCHAN.Name = "GroupBoxWOPCHAN"
        Me.GroupBoxWOPCHAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWOPCHAN.Size = New System.Drawing.Size(265, 216)
        Me.GroupBoxWOPCHAN.TabIndex = 123
        Me.GroupBoxWOPCHAN.TabStop = False
        Me.GroupBoxWOPCHAN.Text = "WOPCHAN"
        '
        'ComboBoxWOPCHANCompressedMode
        '
        Me.ComboBoxWOPCHANCompressedMode.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANCompressedMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANCompressedMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANCompressedMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANCompressedMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANCompressedMode.Items.AddRange(New Object() {"00 - Mode Off", "01 - Mode On, SF on DL", "02 - Mode On, Punc on DL"})
        Me.ComboBoxWOPCHANCompressedMode.Location = New System.Drawing.Point(144, 152)
        Me.ComboBoxWOPCHANCompressedMode.Name = "ComboBoxWOPCHANCompressedMode"
        Me.ComboBoxWOPCHANCompressedMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANCompressedMode.Size = New System.Drawing.Size(113, 21)
        Me.ComboBoxWOPCHANCompressedMode.TabIndex = 129
        '
        'ComboBoxWOPCHANL1StatsType
        '
        Me.ComboBoxWOPCHANL1StatsType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANL1StatsType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANL1StatsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANL1StatsType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANL1StatsType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANL1StatsType.Items.AddRange(New Object() {"00 - L1 Stats Collection Off", "01 - Activate RQBER"})
        Me.ComboBoxWOPCHANL1StatsType.Location = New System.Drawing.Point(16, 152)
        Me.ComboBoxWOPCHANL1StatsType.Name = "ComboBoxWOPCHANL1StatsType"
        Me.ComboBoxWOPCHANL1StatsType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANL1StatsType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxWOPCHANL1StatsType.TabIndex = 127
        '
        'TextBoxWOPCHANAFC_DAC
        '
        Me.TextBoxWOPCHANAFC_DAC.AcceptsReturn = True
        Me.TextBoxWOPCHANAFC_DAC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWOPCHANAFC_DAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWOPCHANAFC_DAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWOPCHANAFC_DAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWOPCHANAFC_DAC.Location = New System.Drawing.Point(224, 184)
        Me.TextBoxWOPCHANAFC_DAC.MaxLength = 0
        Me.TextBoxWOPCHANAFC_DAC.Name = "TextBoxWOPCHANAFC_DAC"
        Me.TextBoxWOPCHANAFC_DAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWOPCHANAFC_DAC.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxWOPCHANAFC_DAC.TabIndex = 113
        '
        'TextBoxWOPCHANStatus
        '
        Me.TextBoxWOPCHANStatus.AcceptsReturn = True
        Me.TextBoxWOPCHANStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWOPCHANStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWOPCHANStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWOPCHANStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWOPCHANStatus.Location = New System.Drawing.Point(136, 184)
        Me.TextBoxWOPCHANStatus.MaxLength = 0
        Me.TextBoxWOPCHANStatus.Name = "TextBoxWOPCHANStatus"
        Me.TextBoxWOPCHANStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWOPCHANStatus.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxWOPCHANStatus.TabIndex = 112
        Me.TextBoxWOPCHANStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWOPCHAN
        '
        Me.ButtonWOPCHAN.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWOPCHAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWOPCHAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWOPCHAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWOPCHAN.Location = New System.Drawing.Point(32, 184)
        Me.ButtonWOPCHAN.Name = "ButtonWOPCHAN"
        Me.ButtonWOPCHAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWOPCHAN.Size = New System.Drawing.Size(57, 21)
        Me.ButtonWOPCHAN.TabIndex = 111
        Me.ButtonWOPCHAN.Text = "Set"
        Me.ButtonWOPCHAN.UseVisualStyleBackColor = False
        '
        'ComboBoxWOPCHANCoding
        '
        Me.ComboBoxWOPCHANCoding.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANCoding.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANCoding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANCoding.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANCoding.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANCoding.Items.AddRange(New Object() {"00 - Coding Off", "01 - Coding Rate 1/2", "02 - Coding Rate 1/3", "03 - Turbo Coding"})
        Me.ComboBoxWOPCHANCoding.Location = New System.Drawing.Point(144, 112)
        Me.ComboBoxWOPCHANCoding.Name = "ComboBoxWOPCHANCoding"
        Me.ComboBoxWOPCHANCoding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANCoding.Size = New System.Drawing.Size(113, 21)
        Me.ComboBoxWOPCHANCoding.TabIndex = 109
        '
        'ComboBoxWOPCHANTFCI
        '
        Me.ComboBoxWOPCHANTFCI.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANTFCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANTFCI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANTFCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANTFCI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANTFCI.Items.AddRange(New Object() {"00 - None", "01 - Force TFCI 1", "02 - Force TFCI 2", "03 - Force TFCI 3", "04 - Force Blind Rate"})
        Me.ComboBoxWOPCHANTFCI.Location = New System.Drawing.Point(144, 72)
        Me.ComboBoxWOPCHANTFCI.Name = "ComboBoxWOPCHANTFCI"
        Me.ComboBoxWOPCHANTFCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANTFCI.Size = New System.Drawing.Size(113, 21)
        Me.ComboBoxWOPCHANTFCI.TabIndex = 107
        '
        'ComboBoxWOPCHANType
        '
        Me.ComboBoxWOPCHANType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANType.Items.AddRange(New Object() {"00 - Uplink Ref", "01 - Downlink Ref", "03 - Lpbk Chan Mode 2"})
        Me.ComboBoxWOPCHANType.Location = New System.Drawing.Point(16, 112)
        Me.ComboBoxWOPCHANType.Name = "ComboBoxWOPCHANType"
        Me.ComboBoxWOPCHANType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxWOPCHANType.TabIndex = 105
        '
        'ComboBoxWOPCHANAction
        '
        Me.ComboBoxWOPCHANAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWOPCHANAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWOPCHANAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxWOPCHANAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWOPCHANAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWOPCHANAction.Items.AddRange(New Object() {"00 - Open 12.2K Chan", "01 - Open 64K Chan", "02 - Open 144K Chan", "03 - Open 384K Chan", "FF - Close Active Chan"})
        Me.ComboBoxWOPCHANAction.Location = New System.Drawing.Point(16, 72)
        Me.ComboBoxWOPCHANAction.Name = "ComboBoxWOPCHANAction"
        Me.ComboBoxWOPCHANAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWOPCHANAction.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxWOPCHANAction.TabIndex = 103
        '
        'TextBoxWOPCHANFreq
        '
        Me.TextBoxWOPCHANFreq.AcceptsReturn = True
        Me.TextBoxWOPCHANFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWOPCHANFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWOPCHANFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWOPCHANFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWOPCHANFreq.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWOPCHANFreq.MaxLength = 0
        Me.TextBoxWOPCHANFreq.Name = "TextBoxWOPCHANFreq"
        Me.TextBoxWOPCHANFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWOPCHANFreq.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxWOPCHANFreq.TabIndex = 102
        '
        'LabelWOPCHANCompression
        '
        Me.LabelWOPCHANCompression.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANCompression.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANCompression.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANCompression.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANCompression.Location = New System.Drawing.Point(144, 136)
        Me.LabelWOPCHANCompression.Name = "LabelWOPCHANCompression"
        Me.LabelWOPCHANCompression.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANCompression.Size = New System.Drawing.Size(105, 17)
        Me.LabelWOPCHANCompression.TabIndex = 130
        Me.LabelWOPCHANCompression.Text = "Compressed Mode"
        '
        'LabelWOPCHANL1Stats
        '
        Me.LabelWOPCHANL1Stats.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANL1Stats.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANL1Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANL1Stats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANL1Stats.Location = New System.Drawing.Point(16, 136)
        Me.LabelWOPCHANL1Stats.Name = "LabelWOPCHANL1Stats"
        Me.LabelWOPCHANL1Stats.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANL1Stats.Size = New System.Drawing.Size(81, 17)
        Me.LabelWOPCHANL1Stats.TabIndex = 128
        Me.LabelWOPCHANL1Stats.Text = "L1 Stats Type"
        '
        'LabelWOPCHANAFC_DAC
        '
        Me.LabelWOPCHANAFC_DAC.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANAFC_DAC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANAFC_DAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANAFC_DAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANAFC_DAC.Location = New System.Drawing.Point(168, 187)
        Me.LabelWOPCHANAFC_DAC.Name = "LabelWOPCHANAFC_DAC"
        Me.LabelWOPCHANAFC_DAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANAFC_DAC.Size = New System.Drawing.Size(56, 13)
        Me.LabelWOPCHANAFC_DAC.TabIndex = 115
        Me.LabelWOPCHANAFC_DAC.Text = "AFC_DAC:"
        '
        'LabelWOPCHANStatus
        '
        Me.LabelWOPCHANStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANStatus.Location = New System.Drawing.Point(96, 184)
        Me.LabelWOPCHANStatus.Name = "LabelWOPCHANStatus"
        Me.LabelWOPCHANStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANStatus.Size = New System.Drawing.Size(40, 17)
        Me.LabelWOPCHANStatus.TabIndex = 114
        Me.LabelWOPCHANStatus.Text = "Status:"
        '
        'LabelWOPCHANCoding
        '
        Me.LabelWOPCHANCoding.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANCoding.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANCoding.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANCoding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANCoding.Location = New System.Drawing.Point(144, 96)
        Me.LabelWOPCHANCoding.Name = "LabelWOPCHANCoding"
        Me.LabelWOPCHANCoding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANCoding.Size = New System.Drawing.Size(89, 17)
        Me.LabelWOPCHANCoding.TabIndex = 110
        Me.LabelWOPCHANCoding.Text = "Coding Method"
        '
        'LabelWOPCHANTFCI
        '
        Me.LabelWOPCHANTFCI.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANTFCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANTFCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANTFCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANTFCI.Location = New System.Drawing.Point(144, 56)
        Me.LabelWOPCHANTFCI.Name = "LabelWOPCHANTFCI"
        Me.LabelWOPCHANTFCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANTFCI.Size = New System.Drawing.Size(81, 17)
        Me.LabelWOPCHANTFCI.TabIndex = 108
        Me.LabelWOPCHANTFCI.Text = "TFCI Type"
        '
        'LabelWOPCHANChannelType
        '
        Me.LabelWOPCHANChannelType.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANChannelType.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANChannelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANChannelType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANChannelType.Location = New System.Drawing.Point(16, 96)
        Me.LabelWOPCHANChannelType.Name = "LabelWOPCHANChannelType"
        Me.LabelWOPCHANChannelType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANChannelType.Size = New System.Drawing.Size(81, 17)
        Me.LabelWOPCHANChannelType.TabIndex = 106
        Me.LabelWOPCHANChannelType.Text = "Channel Type"
        '
        'LabelWOPCHANAction
        '
        Me.LabelWOPCHANAction.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANAction.Location = New System.Drawing.Point(16, 56)
        Me.LabelWOPCHANAction.Name = "LabelWOPCHANAction"
        Me.LabelWOPCHANAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANAction.Size = New System.Drawing.Size(89, 17)
        Me.LabelWOPCHANAction.TabIndex = 104
        Me.LabelWOPCHANAction.Text = "Action"
        '
        'LabelWOPCHANFreq
        '
        Me.LabelWOPCHANFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWOPCHANFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWOPCHANFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWOPCHANFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWOPCHANFreq.Location = New System.Drawing.Point(8, 16)
        Me.LabelWOPCHANFreq.Name = "LabelWOPCHANFreq"
        Me.LabelWOPCHANFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWOPCHANFreq.Size = New System.Drawing.Size(70, 17)
        Me.LabelWOPCHANFreq.TabIndex = 101
        Me.LabelWOPCHANFreq.Text = "Freq ID (Dec)"
        '
        'GroupBoxW_PHASE
        '
        Me.GroupBoxW_PHASE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_PHASE.Controls.Add(Me.ButtonW_PHASE)
        Me.GroupBoxW_PHASE.Controls.Add(Me.TextBoxW_PHASEData)
        Me.GroupBoxW_PHASE.Controls.Add(Me.TextBoxW_PHASELength)
        Me.GroupBoxW_PHASE.Controls.Add(Me.TextBoxW_PHASENumberRecords)
        Me.GroupBoxW_PHASE.Controls.Add(Me.TextBoxW_PHASERecordNumber)
        Me.GroupBoxW_PHASE.Controls.Add(Me.TextBoxW_PHASEElementID)
        Me.GroupBoxW_PHASE.Controls.Add(Me.ComboBoxW_PHASE)
        Me.GroupBoxW_PHASE.Controls.Add(Me.GroupBoxW_PHASEAction)
        Me.GroupBoxW_PHASE.Controls.Add(Me.LabelW_PHASELength)
        Me.GroupBoxW_PHASE.Controls.Add(Me.LabelW_PHASENumberRecords)
        Me.GroupBoxW_PHASE.Controls.Add(Me.LabelW_PHASERecordNumber)
        Me.GroupBoxW_PHASE.Controls.Add(Me.LabelW_PHASEElementID)
        Me.GroupBoxW_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_PHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_PHASE.Location = New System.Drawing.Point(0, 344)
        Me.GroupBoxW_PHASE.Name = "GroupBoxW_PHASE"
        Me.GroupBoxW_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_PHASE.Size = New System.Drawing.Size(393, 184)
        Me.GroupBoxW_PHASE.TabIndex = 124
        Me.GroupBoxW_PHASE.TabStop = False
        Me.GroupBoxW_PHASE.Text = "W_PHASE"
        '
        'ButtonW_PHASE
        '
        Me.ButtonW_PHASE.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonW_PHASE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonW_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonW_PHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonW_PHASE.Location = New System.Drawing.Point(16, 96)
        Me.ButtonW_PHASE.Name = "ButtonW_PHASE"
        Me.ButtonW_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonW_PHASE.Size = New System.Drawing.Size(73, 25)
        Me.ButtonW_PHASE.TabIndex = 98
        Me.ButtonW_PHASE.Text = "Execute"
        Me.ButtonW_PHASE.UseVisualStyleBackColor = False
        '
        'TextBoxW_PHASEData
        '
        Me.TextBoxW_PHASEData.AcceptsReturn = True
        Me.TextBoxW_PHASEData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_PHASEData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_PHASEData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_PHASEData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_PHASEData.Location = New System.Drawing.Point(104, 96)
        Me.TextBoxW_PHASEData.MaxLength = 0
        Me.TextBoxW_PHASEData.Multiline = True
        Me.TextBoxW_PHASEData.Name = "TextBoxW_PHASEData"
        Me.TextBoxW_PHASEData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_PHASEData.Size = New System.Drawing.Size(281, 81)
        Me.TextBoxW_PHASEData.TabIndex = 97
        '
        'TextBoxW_PHASELength
        '
        Me.TextBoxW_PHASELength.AcceptsReturn = True
        Me.TextBoxW_PHASELength.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_PHASELength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_PHASELength.Enabled = False
        Me.TextBoxW_PHASELength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_PHASELength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_PHASELength.Location = New System.Drawing.Point(363, 65)
        Me.TextBoxW_PHASELength.MaxLength = 0
        Me.TextBoxW_PHASELength.Name = "TextBoxW_PHASELength"
        Me.TextBoxW_PHASELength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_PHASELength.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_PHASELength.TabIndex = 95
        Me.TextBoxW_PHASELength.Text = "0"
        Me.TextBoxW_PHASELength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxW_PHASENumberRecords
        '
        Me.TextBoxW_PHASENumberRecords.AcceptsReturn = True
        Me.TextBoxW_PHASENumberRecords.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_PHASENumberRecords.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_PHASENumberRecords.Enabled = False
        Me.TextBoxW_PHASENumberRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_PHASENumberRecords.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_PHASENumberRecords.Location = New System.Drawing.Point(363, 44)
        Me.TextBoxW_PHASENumberRecords.MaxLength = 0
        Me.TextBoxW_PHASENumberRecords.Name = "TextBoxW_PHASENumberRecords"
        Me.TextBoxW_PHASENumberRecords.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_PHASENumberRecords.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_PHASENumberRecords.TabIndex = 93
        Me.TextBoxW_PHASENumberRecords.Text = "0"
        Me.TextBoxW_PHASENumberRecords.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxW_PHASERecordNumber
        '
        Me.TextBoxW_PHASERecordNumber.AcceptsReturn = True
        Me.TextBoxW_PHASERecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_PHASERecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_PHASERecordNumber.Enabled = False
        Me.TextBoxW_PHASERecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_PHASERecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_PHASERecordNumber.Location = New System.Drawing.Point(232, 65)
        Me.TextBoxW_PHASERecordNumber.MaxLength = 0
        Me.TextBoxW_PHASERecordNumber.Name = "TextBoxW_PHASERecordNumber"
        Me.TextBoxW_PHASERecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_PHASERecordNumber.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_PHASERecordNumber.TabIndex = 91
        Me.TextBoxW_PHASERecordNumber.Text = "0"
        Me.TextBoxW_PHASERecordNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxW_PHASEElementID
        '
        Me.TextBoxW_PHASEElementID.AcceptsReturn = True
        Me.TextBoxW_PHASEElementID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_PHASEElementID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_PHASEElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_PHASEElementID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_PHASEElementID.Location = New System.Drawing.Point(232, 44)
        Me.TextBoxW_PHASEElementID.MaxLength = 0
        Me.TextBoxW_PHASEElementID.Name = "TextBoxW_PHASEElementID"
        Me.TextBoxW_PHASEElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_PHASEElementID.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_PHASEElementID.TabIndex = 89
        Me.TextBoxW_PHASEElementID.Text = "0"
        Me.TextBoxW_PHASEElementID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxW_PHASE
        '
        Me.ComboBoxW_PHASE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxW_PHASE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxW_PHASE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxW_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxW_PHASE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxW_PHASE.Items.AddRange(New Object() {"00 - AOC/Power Control", "01 - AFC", "02 - AGC", "03 - DCOC"})
        Me.ComboBoxW_PHASE.Location = New System.Drawing.Point(136, 19)
        Me.ComboBoxW_PHASE.Name = "ComboBoxW_PHASE"
        Me.ComboBoxW_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxW_PHASE.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxW_PHASE.TabIndex = 88
        '
        'GroupBoxW_PHASEAction
        '
        Me.GroupBoxW_PHASEAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_PHASEAction.Controls.Add(Me.RadioButtonW_PHASEActionNVMRead)
        Me.GroupBoxW_PHASEAction.Controls.Add(Me.RadioButtonW_PHASEActionNVMWrite)
        Me.GroupBoxW_PHASEAction.Controls.Add(Me.RadioButtonW_PHASEActionDSPTableWrite)
        Me.GroupBoxW_PHASEAction.Controls.Add(Me.RadioButtonW_PHASEActionDSPWrite)
        Me.GroupBoxW_PHASEAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_PHASEAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_PHASEAction.Location = New System.Drawing.Point(4, 14)
        Me.GroupBoxW_PHASEAction.Name = "GroupBoxW_PHASEAction"
        Me.GroupBoxW_PHASEAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_PHASEAction.Size = New System.Drawing.Size(128, 75)
        Me.GroupBoxW_PHASEAction.TabIndex = 84
        Me.GroupBoxW_PHASEAction.TabStop = False
        '
        'RadioButtonW_PHASEActionNVMRead
        '
        Me.RadioButtonW_PHASEActionNVMRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_PHASEActionNVMRead.Checked = True
        Me.RadioButtonW_PHASEActionNVMRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_PHASEActionNVMRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_PHASEActionNVMRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_PHASEActionNVMRead.Location = New System.Drawing.Point(8, 10)
        Me.RadioButtonW_PHASEActionNVMRead.Name = "RadioButtonW_PHASEActionNVMRead"
        Me.RadioButtonW_PHASEActionNVMRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_PHASEActionNVMRead.Size = New System.Drawing.Size(97, 17)
        Me.RadioButtonW_PHASEActionNVMRead.TabIndex = 99
        Me.RadioButtonW_PHASEActionNVMRead.TabStop = True
        Me.RadioButtonW_PHASEActionNVMRead.Text = "Read from NVM"
        Me.RadioButtonW_PHASEActionNVMRead.UseVisualStyleBackColor = False
        '
        'RadioButtonW_PHASEActionNVMWrite
        '
        Me.RadioButtonW_PHASEActionNVMWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_PHASEActionNVMWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_PHASEActionNVMWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_PHASEActionNVMWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_PHASEActionNVMWrite.Location = New System.Drawing.Point(8, 40)
        Me.RadioButtonW_PHASEActionNVMWrite.Name = "RadioButtonW_PHASEActionNVMWrite"
        Me.RadioButtonW_PHASEActionNVMWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_PHASEActionNVMWrite.Size = New System.Drawing.Size(97, 17)
        Me.RadioButtonW_PHASEActionNVMWrite.TabIndex = 87
        Me.RadioButtonW_PHASEActionNVMWrite.TabStop = True
        Me.RadioButtonW_PHASEActionNVMWrite.Text = "Write to NVM"
        Me.RadioButtonW_PHASEActionNVMWrite.UseVisualStyleBackColor = False
        '
        'RadioButtonW_PHASEActionDSPTableWrite
        '
        Me.RadioButtonW_PHASEActionDSPTableWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_PHASEActionDSPTableWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_PHASEActionDSPTableWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_PHASEActionDSPTableWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_PHASEActionDSPTableWrite.Location = New System.Drawing.Point(8, 55)
        Me.RadioButtonW_PHASEActionDSPTableWrite.Name = "RadioButtonW_PHASEActionDSPTableWrite"
        Me.RadioButtonW_PHASEActionDSPTableWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_PHASEActionDSPTableWrite.Size = New System.Drawing.Size(113, 17)
        Me.RadioButtonW_PHASEActionDSPTableWrite.TabIndex = 86
        Me.RadioButtonW_PHASEActionDSPTableWrite.TabStop = True
        Me.RadioButtonW_PHASEActionDSPTableWrite.Text = "Write Table to DSP"
        Me.RadioButtonW_PHASEActionDSPTableWrite.UseVisualStyleBackColor = False
        '
        'RadioButtonW_PHASEActionDSPWrite
        '
        Me.RadioButtonW_PHASEActionDSPWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_PHASEActionDSPWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_PHASEActionDSPWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_PHASEActionDSPWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_PHASEActionDSPWrite.Location = New System.Drawing.Point(8, 25)
        Me.RadioButtonW_PHASEActionDSPWrite.Name = "RadioButtonW_PHASEActionDSPWrite"
        Me.RadioButtonW_PHASEActionDSPWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_PHASEActionDSPWrite.Size = New System.Drawing.Size(97, 17)
        Me.RadioButtonW_PHASEActionDSPWrite.TabIndex = 85
        Me.RadioButtonW_PHASEActionDSPWrite.TabStop = True
        Me.RadioButtonW_PHASEActionDSPWrite.Text = "Write to DSP"
        Me.RadioButtonW_PHASEActionDSPWrite.UseVisualStyleBackColor = False
        '
        'LabelW_PHASELength
        '
        Me.LabelW_PHASELength.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_PHASELength.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_PHASELength.Enabled = False
        Me.LabelW_PHASELength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_PHASELength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_PHASELength.Location = New System.Drawing.Point(264, 68)
        Me.LabelW_PHASELength.Name = "LabelW_PHASELength"
        Me.LabelW_PHASELength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_PHASELength.Size = New System.Drawing.Size(95, 17)
        Me.LabelW_PHASELength.TabIndex = 96
        Me.LabelW_PHASELength.Text = "Length (Dec)"
        Me.LabelW_PHASELength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelW_PHASENumberRecords
        '
        Me.LabelW_PHASENumberRecords.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_PHASENumberRecords.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_PHASENumberRecords.Enabled = False
        Me.LabelW_PHASENumberRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_PHASENumberRecords.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_PHASENumberRecords.Location = New System.Drawing.Point(264, 46)
        Me.LabelW_PHASENumberRecords.Name = "LabelW_PHASENumberRecords"
        Me.LabelW_PHASENumberRecords.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_PHASENumberRecords.Size = New System.Drawing.Size(97, 17)
        Me.LabelW_PHASENumberRecords.TabIndex = 94
        Me.LabelW_PHASENumberRecords.Text = "# of Records (Dec):"
        Me.LabelW_PHASENumberRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelW_PHASERecordNumber
        '
        Me.LabelW_PHASERecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_PHASERecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_PHASERecordNumber.Enabled = False
        Me.LabelW_PHASERecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_PHASERecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_PHASERecordNumber.Location = New System.Drawing.Point(134, 68)
        Me.LabelW_PHASERecordNumber.Name = "LabelW_PHASERecordNumber"
        Me.LabelW_PHASERecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_PHASERecordNumber.Size = New System.Drawing.Size(96, 17)
        Me.LabelW_PHASERecordNumber.TabIndex = 92
        Me.LabelW_PHASERecordNumber.Text = "Record Num (Dec):"
        Me.LabelW_PHASERecordNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelW_PHASEElementID
        '
        Me.LabelW_PHASEElementID.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_PHASEElementID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_PHASEElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_PHASEElementID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_PHASEElementID.Location = New System.Drawing.Point(134, 46)
        Me.LabelW_PHASEElementID.Name = "LabelW_PHASEElementID"
        Me.LabelW_PHASEElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_PHASEElementID.Size = New System.Drawing.Size(94, 17)
        Me.LabelW_PHASEElementID.TabIndex = 90
        Me.LabelW_PHASEElementID.Text = "Element ID (Dec):"
        Me.LabelW_PHASEElementID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxWLOAD_SYN
        '
        Me.GroupBoxWLOAD_SYN.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.TextBoxWLOAD_SYNTXFreq)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.TextBoxWLOAD_SYNRXFreq)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.LabelWLOAD_SYNTXFreq)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.LabelWLOAD_SYNRXFreq)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.ButtonWLOAD_SYN)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.TextBoxWLOAD_SYNTXFreqID)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.TextBoxWLOAD_SYNRXFreqID)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.LabelWLOAD_SYNTXFreqID)
        Me.GroupBoxWLOAD_SYN.Controls.Add(Me.LabelWLOAD_SYNRXFreqID)
        Me.GroupBoxWLOAD_SYN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWLOAD_SYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWLOAD_SYN.Location = New System.Drawing.Point(408, 392)
        Me.GroupBoxWLOAD_SYN.Name = "GroupBoxWLOAD_SYN"
        Me.GroupBoxWLOAD_SYN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWLOAD_SYN.Size = New System.Drawing.Size(185, 136)
        Me.GroupBoxWLOAD_SYN.TabIndex = 125
        Me.GroupBoxWLOAD_SYN.TabStop = False
        Me.GroupBoxWLOAD_SYN.Text = "WLOAD_SYN"
        '
        'TextBoxWLOAD_SYNTXFreq
        '
        Me.TextBoxWLOAD_SYNTXFreq.AcceptsReturn = True
        Me.TextBoxWLOAD_SYNTXFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLOAD_SYNTXFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLOAD_SYNTXFreq.Enabled = False
        Me.TextBoxWLOAD_SYNTXFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLOAD_SYNTXFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLOAD_SYNTXFreq.Location = New System.Drawing.Point(104, 112)
        Me.TextBoxWLOAD_SYNTXFreq.MaxLength = 0
        Me.TextBoxWLOAD_SYNTXFreq.Name = "TextBoxWLOAD_SYNTXFreq"
        Me.TextBoxWLOAD_SYNTXFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLOAD_SYNTXFreq.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxWLOAD_SYNTXFreq.TabIndex = 28
        '
        'TextBoxWLOAD_SYNRXFreq
        '
        Me.TextBoxWLOAD_SYNRXFreq.AcceptsReturn = True
        Me.TextBoxWLOAD_SYNRXFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLOAD_SYNRXFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLOAD_SYNRXFreq.Enabled = False
        Me.TextBoxWLOAD_SYNRXFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLOAD_SYNRXFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLOAD_SYNRXFreq.Location = New System.Drawing.Point(104, 88)
        Me.TextBoxWLOAD_SYNRXFreq.MaxLength = 0
        Me.TextBoxWLOAD_SYNRXFreq.Name = "TextBoxWLOAD_SYNRXFreq"
        Me.TextBoxWLOAD_SYNRXFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLOAD_SYNRXFreq.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxWLOAD_SYNRXFreq.TabIndex = 27
        '
        'LabelWLOAD_SYNTXFreq
        '
        Me.LabelWLOAD_SYNTXFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLOAD_SYNTXFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLOAD_SYNTXFreq.Enabled = False
        Me.LabelWLOAD_SYNTXFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLOAD_SYNTXFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLOAD_SYNTXFreq.Location = New System.Drawing.Point(24, 112)
        Me.LabelWLOAD_SYNTXFreq.Name = "LabelWLOAD_SYNTXFreq"
        Me.LabelWLOAD_SYNTXFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLOAD_SYNTXFreq.Size = New System.Drawing.Size(72, 17)
        Me.LabelWLOAD_SYNTXFreq.TabIndex = 30
        Me.LabelWLOAD_SYNTXFreq.Text = "Tx Freq"
        Me.LabelWLOAD_SYNTXFreq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelWLOAD_SYNRXFreq
        '
        Me.LabelWLOAD_SYNRXFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLOAD_SYNRXFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLOAD_SYNRXFreq.Enabled = False
        Me.LabelWLOAD_SYNRXFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLOAD_SYNRXFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLOAD_SYNRXFreq.Location = New System.Drawing.Point(24, 88)
        Me.LabelWLOAD_SYNRXFreq.Name = "LabelWLOAD_SYNRXFreq"
        Me.LabelWLOAD_SYNRXFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLOAD_SYNRXFreq.Size = New System.Drawing.Size(72, 17)
        Me.LabelWLOAD_SYNRXFreq.TabIndex = 29
        Me.LabelWLOAD_SYNRXFreq.Text = "Rx Freq"
        Me.LabelWLOAD_SYNRXFreq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonWLOAD_SYN
        '
        Me.ButtonWLOAD_SYN.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWLOAD_SYN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWLOAD_SYN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWLOAD_SYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWLOAD_SYN.Location = New System.Drawing.Point(48, 64)
        Me.ButtonWLOAD_SYN.Name = "ButtonWLOAD_SYN"
        Me.ButtonWLOAD_SYN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWLOAD_SYN.Size = New System.Drawing.Size(33, 21)
        Me.ButtonWLOAD_SYN.TabIndex = 24
        Me.ButtonWLOAD_SYN.Text = "Set "
        Me.ButtonWLOAD_SYN.UseVisualStyleBackColor = False
        '
        'TextBoxWLOAD_SYNTXFreqID
        '
        Me.TextBoxWLOAD_SYNTXFreqID.AcceptsReturn = True
        Me.TextBoxWLOAD_SYNTXFreqID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLOAD_SYNTXFreqID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLOAD_SYNTXFreqID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLOAD_SYNTXFreqID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLOAD_SYNTXFreqID.Location = New System.Drawing.Point(96, 40)
        Me.TextBoxWLOAD_SYNTXFreqID.MaxLength = 0
        Me.TextBoxWLOAD_SYNTXFreqID.Name = "TextBoxWLOAD_SYNTXFreqID"
        Me.TextBoxWLOAD_SYNTXFreqID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLOAD_SYNTXFreqID.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxWLOAD_SYNTXFreqID.TabIndex = 23
        '
        'TextBoxWLOAD_SYNRXFreqID
        '
        Me.TextBoxWLOAD_SYNRXFreqID.AcceptsReturn = True
        Me.TextBoxWLOAD_SYNRXFreqID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLOAD_SYNRXFreqID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLOAD_SYNRXFreqID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLOAD_SYNRXFreqID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLOAD_SYNRXFreqID.Location = New System.Drawing.Point(96, 16)
        Me.TextBoxWLOAD_SYNRXFreqID.MaxLength = 0
        Me.TextBoxWLOAD_SYNRXFreqID.Name = "TextBoxWLOAD_SYNRXFreqID"
        Me.TextBoxWLOAD_SYNRXFreqID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLOAD_SYNRXFreqID.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxWLOAD_SYNRXFreqID.TabIndex = 22
        '
        'LabelWLOAD_SYNTXFreqID
        '
        Me.LabelWLOAD_SYNTXFreqID.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLOAD_SYNTXFreqID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLOAD_SYNTXFreqID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLOAD_SYNTXFreqID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLOAD_SYNTXFreqID.Location = New System.Drawing.Point(8, 40)
        Me.LabelWLOAD_SYNTXFreqID.Name = "LabelWLOAD_SYNTXFreqID"
        Me.LabelWLOAD_SYNTXFreqID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLOAD_SYNTXFreqID.Size = New System.Drawing.Size(89, 17)
        Me.LabelWLOAD_SYNTXFreqID.TabIndex = 26
        Me.LabelWLOAD_SYNTXFreqID.Text = "Tx Freq ID (Dec)"
        '
        'LabelWLOAD_SYNRXFreqID
        '
        Me.LabelWLOAD_SYNRXFreqID.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLOAD_SYNRXFreqID.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLOAD_SYNRXFreqID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLOAD_SYNRXFreqID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLOAD_SYNRXFreqID.Location = New System.Drawing.Point(8, 18)
        Me.LabelWLOAD_SYNRXFreqID.Name = "LabelWLOAD_SYNRXFreqID"
        Me.LabelWLOAD_SYNRXFreqID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLOAD_SYNRXFreqID.Size = New System.Drawing.Size(89, 17)
        Me.LabelWLOAD_SYNRXFreqID.TabIndex = 25
        Me.LabelWLOAD_SYNRXFreqID.Text = "Rx Freq ID (Dec)"
        '
        'GroupBoxW_CARRIER
        '
        Me.GroupBoxW_CARRIER.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERMinPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERMaxPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERTransPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERScramCode)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERChanCode)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERDPDCH)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERDPCCH)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERScrambling)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERChannelization)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERPattern)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.ButtonW_CARRIER)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.GroupBoxW_CARRIERAction)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.TextBoxW_CARRIERFreq)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERMinPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERMaxPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERTransPower)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERScramCode)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERChanCode)
        Me.GroupBoxW_CARRIER.Controls.Add(Me.LabelW_CARRIERFreq)
        Me.GroupBoxW_CARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIER.Location = New System.Drawing.Point(600, 272)
        Me.GroupBoxW_CARRIER.Name = "GroupBoxW_CARRIER"
        Me.GroupBoxW_CARRIER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIER.Size = New System.Drawing.Size(313, 256)
        Me.GroupBoxW_CARRIER.TabIndex = 126
        Me.GroupBoxW_CARRIER.TabStop = False
        Me.GroupBoxW_CARRIER.Text = "W_CARRIER"
        '
        'TextBoxW_CARRIERMinPower
        '
        Me.TextBoxW_CARRIERMinPower.AcceptsReturn = True
        Me.TextBoxW_CARRIERMinPower.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERMinPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERMinPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERMinPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERMinPower.Location = New System.Drawing.Point(280, 88)
        Me.TextBoxW_CARRIERMinPower.MaxLength = 0
        Me.TextBoxW_CARRIERMinPower.Name = "TextBoxW_CARRIERMinPower"
        Me.TextBoxW_CARRIERMinPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERMinPower.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_CARRIERMinPower.TabIndex = 76
        '
        'TextBoxW_CARRIERMaxPower
        '
        Me.TextBoxW_CARRIERMaxPower.AcceptsReturn = True
        Me.TextBoxW_CARRIERMaxPower.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERMaxPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERMaxPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERMaxPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERMaxPower.Location = New System.Drawing.Point(280, 64)
        Me.TextBoxW_CARRIERMaxPower.MaxLength = 0
        Me.TextBoxW_CARRIERMaxPower.Name = "TextBoxW_CARRIERMaxPower"
        Me.TextBoxW_CARRIERMaxPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERMaxPower.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_CARRIERMaxPower.TabIndex = 74
        '
        'TextBoxW_CARRIERTransPower
        '
        Me.TextBoxW_CARRIERTransPower.AcceptsReturn = True
        Me.TextBoxW_CARRIERTransPower.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERTransPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERTransPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERTransPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERTransPower.Location = New System.Drawing.Point(280, 40)
        Me.TextBoxW_CARRIERTransPower.MaxLength = 0
        Me.TextBoxW_CARRIERTransPower.Name = "TextBoxW_CARRIERTransPower"
        Me.TextBoxW_CARRIERTransPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERTransPower.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_CARRIERTransPower.TabIndex = 72
        '
        'TextBoxW_CARRIERScramCode
        '
        Me.TextBoxW_CARRIERScramCode.AcceptsReturn = True
        Me.TextBoxW_CARRIERScramCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERScramCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERScramCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERScramCode.Location = New System.Drawing.Point(256, 112)
        Me.TextBoxW_CARRIERScramCode.MaxLength = 6
        Me.TextBoxW_CARRIERScramCode.Name = "TextBoxW_CARRIERScramCode"
        Me.TextBoxW_CARRIERScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERScramCode.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxW_CARRIERScramCode.TabIndex = 70
        '
        'TextBoxW_CARRIERChanCode
        '
        Me.TextBoxW_CARRIERChanCode.AcceptsReturn = True
        Me.TextBoxW_CARRIERChanCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERChanCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERChanCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERChanCode.Location = New System.Drawing.Point(280, 14)
        Me.TextBoxW_CARRIERChanCode.MaxLength = 2
        Me.TextBoxW_CARRIERChanCode.Name = "TextBoxW_CARRIERChanCode"
        Me.TextBoxW_CARRIERChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERChanCode.Size = New System.Drawing.Size(25, 20)
        Me.TextBoxW_CARRIERChanCode.TabIndex = 68
        '
        'GroupBoxW_CARRIERDPDCH
        '
        Me.GroupBoxW_CARRIERDPDCH.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERDPDCH.Controls.Add(Me.RadioButtonW_CARRIERDPDCHSF6)
        Me.GroupBoxW_CARRIERDPDCH.Controls.Add(Me.RadioButtonW_CARRIERDPDCHSF1)
        Me.GroupBoxW_CARRIERDPDCH.Controls.Add(Me.RadioButtonW_CARRIERDPDCHSF0)
        Me.GroupBoxW_CARRIERDPDCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERDPDCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERDPDCH.Location = New System.Drawing.Point(96, 184)
        Me.GroupBoxW_CARRIERDPDCH.Name = "GroupBoxW_CARRIERDPDCH"
        Me.GroupBoxW_CARRIERDPDCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERDPDCH.Size = New System.Drawing.Size(89, 67)
        Me.GroupBoxW_CARRIERDPDCH.TabIndex = 61
        Me.GroupBoxW_CARRIERDPDCH.TabStop = False
        Me.GroupBoxW_CARRIERDPDCH.Text = "DPDCH"
        '
        'RadioButtonW_CARRIERDPDCHSF6
        '
        Me.RadioButtonW_CARRIERDPDCHSF6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPDCHSF6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPDCHSF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPDCHSF6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPDCHSF6.Location = New System.Drawing.Point(4, 48)
        Me.RadioButtonW_CARRIERDPDCHSF6.Name = "RadioButtonW_CARRIERDPDCHSF6"
        Me.RadioButtonW_CARRIERDPDCHSF6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPDCHSF6.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonW_CARRIERDPDCHSF6.TabIndex = 67
        Me.RadioButtonW_CARRIERDPDCHSF6.TabStop = True
        Me.RadioButtonW_CARRIERDPDCHSF6.Text = "SF4, SF6"
        Me.RadioButtonW_CARRIERDPDCHSF6.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERDPDCHSF1
        '
        Me.RadioButtonW_CARRIERDPDCHSF1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPDCHSF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPDCHSF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPDCHSF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPDCHSF1.Location = New System.Drawing.Point(4, 32)
        Me.RadioButtonW_CARRIERDPDCHSF1.Name = "RadioButtonW_CARRIERDPDCHSF1"
        Me.RadioButtonW_CARRIERDPDCHSF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPDCHSF1.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonW_CARRIERDPDCHSF1.TabIndex = 66
        Me.RadioButtonW_CARRIERDPDCHSF1.TabStop = True
        Me.RadioButtonW_CARRIERDPDCHSF1.Text = "SF128, SF1"
        Me.RadioButtonW_CARRIERDPDCHSF1.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERDPDCHSF0
        '
        Me.RadioButtonW_CARRIERDPDCHSF0.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPDCHSF0.Checked = True
        Me.RadioButtonW_CARRIERDPDCHSF0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPDCHSF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPDCHSF0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPDCHSF0.Location = New System.Drawing.Point(4, 16)
        Me.RadioButtonW_CARRIERDPDCHSF0.Name = "RadioButtonW_CARRIERDPDCHSF0"
        Me.RadioButtonW_CARRIERDPDCHSF0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPDCHSF0.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonW_CARRIERDPDCHSF0.TabIndex = 65
        Me.RadioButtonW_CARRIERDPDCHSF0.TabStop = True
        Me.RadioButtonW_CARRIERDPDCHSF0.Text = "SF256, SF0"
        Me.RadioButtonW_CARRIERDPDCHSF0.UseVisualStyleBackColor = False
        '
        'GroupBoxW_CARRIERDPCCH
        '
        Me.GroupBoxW_CARRIERDPCCH.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERDPCCH.Controls.Add(Me.RadioButtonW_CARRIERDPCCHSF5)
        Me.GroupBoxW_CARRIERDPCCH.Controls.Add(Me.RadioButtonW_CARRIERDPCCHSF1)
        Me.GroupBoxW_CARRIERDPCCH.Controls.Add(Me.RadioButtonW_CARRIERDPCCHSF0)
        Me.GroupBoxW_CARRIERDPCCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERDPCCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERDPCCH.Location = New System.Drawing.Point(8, 184)
        Me.GroupBoxW_CARRIERDPCCH.Name = "GroupBoxW_CARRIERDPCCH"
        Me.GroupBoxW_CARRIERDPCCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERDPCCH.Size = New System.Drawing.Size(89, 67)
        Me.GroupBoxW_CARRIERDPCCH.TabIndex = 60
        Me.GroupBoxW_CARRIERDPCCH.TabStop = False
        Me.GroupBoxW_CARRIERDPCCH.Text = "DPCCH"
        '
        'RadioButtonW_CARRIERDPCCHSF5
        '
        Me.RadioButtonW_CARRIERDPCCHSF5.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPCCHSF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPCCHSF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPCCHSF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPCCHSF5.Location = New System.Drawing.Point(4, 48)
        Me.RadioButtonW_CARRIERDPCCHSF5.Name = "RadioButtonW_CARRIERDPCCHSF5"
        Me.RadioButtonW_CARRIERDPCCHSF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPCCHSF5.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonW_CARRIERDPCCHSF5.TabIndex = 64
        Me.RadioButtonW_CARRIERDPCCHSF5.TabStop = True
        Me.RadioButtonW_CARRIERDPCCHSF5.Text = "SF256, SF5"
        Me.RadioButtonW_CARRIERDPCCHSF5.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERDPCCHSF1
        '
        Me.RadioButtonW_CARRIERDPCCHSF1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPCCHSF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPCCHSF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPCCHSF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPCCHSF1.Location = New System.Drawing.Point(4, 32)
        Me.RadioButtonW_CARRIERDPCCHSF1.Name = "RadioButtonW_CARRIERDPCCHSF1"
        Me.RadioButtonW_CARRIERDPCCHSF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPCCHSF1.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonW_CARRIERDPCCHSF1.TabIndex = 63
        Me.RadioButtonW_CARRIERDPCCHSF1.TabStop = True
        Me.RadioButtonW_CARRIERDPCCHSF1.Text = "SF256, SF1"
        Me.RadioButtonW_CARRIERDPCCHSF1.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERDPCCHSF0
        '
        Me.RadioButtonW_CARRIERDPCCHSF0.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERDPCCHSF0.Checked = True
        Me.RadioButtonW_CARRIERDPCCHSF0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERDPCCHSF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERDPCCHSF0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERDPCCHSF0.Location = New System.Drawing.Point(4, 16)
        Me.RadioButtonW_CARRIERDPCCHSF0.Name = "RadioButtonW_CARRIERDPCCHSF0"
        Me.RadioButtonW_CARRIERDPCCHSF0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERDPCCHSF0.Size = New System.Drawing.Size(81, 17)
        Me.RadioButtonW_CARRIERDPCCHSF0.TabIndex = 62
        Me.RadioButtonW_CARRIERDPCCHSF0.TabStop = True
        Me.RadioButtonW_CARRIERDPCCHSF0.Text = "SF256, SF0"
        Me.RadioButtonW_CARRIERDPCCHSF0.UseVisualStyleBackColor = False
        '
        'GroupBoxW_CARRIERScrambling
        '
        Me.GroupBoxW_CARRIERScrambling.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERScrambling.Controls.Add(Me.RadioButtonW_CARRIERScramblingShort)
        Me.GroupBoxW_CARRIERScrambling.Controls.Add(Me.RadioButtonW_CARRIERScramblingLong)
        Me.GroupBoxW_CARRIERScrambling.Controls.Add(Me.RadioButtonW_CARRIERScramblingDisable)
        Me.GroupBoxW_CARRIERScrambling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERScrambling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERScrambling.Location = New System.Drawing.Point(88, 96)
        Me.GroupBoxW_CARRIERScrambling.Name = "GroupBoxW_CARRIERScrambling"
        Me.GroupBoxW_CARRIERScrambling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERScrambling.Size = New System.Drawing.Size(73, 67)
        Me.GroupBoxW_CARRIERScrambling.TabIndex = 56
        Me.GroupBoxW_CARRIERScrambling.TabStop = False
        Me.GroupBoxW_CARRIERScrambling.Text = "Scrambling"
        '
        'RadioButtonW_CARRIERScramblingShort
        '
        Me.RadioButtonW_CARRIERScramblingShort.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERScramblingShort.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERScramblingShort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERScramblingShort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERScramblingShort.Location = New System.Drawing.Point(8, 48)
        Me.RadioButtonW_CARRIERScramblingShort.Name = "RadioButtonW_CARRIERScramblingShort"
        Me.RadioButtonW_CARRIERScramblingShort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERScramblingShort.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonW_CARRIERScramblingShort.TabIndex = 59
        Me.RadioButtonW_CARRIERScramblingShort.TabStop = True
        Me.RadioButtonW_CARRIERScramblingShort.Text = "Short"
        Me.RadioButtonW_CARRIERScramblingShort.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERScramblingLong
        '
        Me.RadioButtonW_CARRIERScramblingLong.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERScramblingLong.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERScramblingLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERScramblingLong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERScramblingLong.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonW_CARRIERScramblingLong.Name = "RadioButtonW_CARRIERScramblingLong"
        Me.RadioButtonW_CARRIERScramblingLong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERScramblingLong.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonW_CARRIERScramblingLong.TabIndex = 58
        Me.RadioButtonW_CARRIERScramblingLong.TabStop = True
        Me.RadioButtonW_CARRIERScramblingLong.Text = "Long"
        Me.RadioButtonW_CARRIERScramblingLong.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERScramblingDisable
        '
        Me.RadioButtonW_CARRIERScramblingDisable.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERScramblingDisable.Checked = True
        Me.RadioButtonW_CARRIERScramblingDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERScramblingDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERScramblingDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERScramblingDisable.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonW_CARRIERScramblingDisable.Name = "RadioButtonW_CARRIERScramblingDisable"
        Me.RadioButtonW_CARRIERScramblingDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERScramblingDisable.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonW_CARRIERScramblingDisable.TabIndex = 57
        Me.RadioButtonW_CARRIERScramblingDisable.TabStop = True
        Me.RadioButtonW_CARRIERScramblingDisable.Text = "Disable"
        Me.RadioButtonW_CARRIERScramblingDisable.UseVisualStyleBackColor = False
        '
        'GroupBoxW_CARRIERChannelization
        '
        Me.GroupBoxW_CARRIERChannelization.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERChannelization.Controls.Add(Me.RadioButtonW_CARRIERChannelizationEnable)
        Me.GroupBoxW_CARRIERChannelization.Controls.Add(Me.RadioButtonW_CARRIERChannelizationDisable)
        Me.GroupBoxW_CARRIERChannelization.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERChannelization.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERChannelization.Location = New System.Drawing.Point(80, 40)
        Me.GroupBoxW_CARRIERChannelization.Name = "GroupBoxW_CARRIERChannelization"
        Me.GroupBoxW_CARRIERChannelization.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERChannelization.Size = New System.Drawing.Size(89, 54)
        Me.GroupBoxW_CARRIERChannelization.TabIndex = 53
        Me.GroupBoxW_CARRIERChannelization.TabStop = False
        Me.GroupBoxW_CARRIERChannelization.Text = "Channelization"
        '
        'RadioButtonW_CARRIERChannelizationEnable
        '
        Me.RadioButtonW_CARRIERChannelizationEnable.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERChannelizationEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERChannelizationEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERChannelizationEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERChannelizationEnable.Location = New System.Drawing.Point(16, 32)
        Me.RadioButtonW_CARRIERChannelizationEnable.Name = "RadioButtonW_CARRIERChannelizationEnable"
        Me.RadioButtonW_CARRIERChannelizationEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERChannelizationEnable.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonW_CARRIERChannelizationEnable.TabIndex = 55
        Me.RadioButtonW_CARRIERChannelizationEnable.TabStop = True
        Me.RadioButtonW_CARRIERChannelizationEnable.Text = "Enable"
        Me.RadioButtonW_CARRIERChannelizationEnable.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERChannelizationDisable
        '
        Me.RadioButtonW_CARRIERChannelizationDisable.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERChannelizationDisable.Checked = True
        Me.RadioButtonW_CARRIERChannelizationDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERChannelizationDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERChannelizationDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERChannelizationDisable.Location = New System.Drawing.Point(16, 16)
        Me.RadioButtonW_CARRIERChannelizationDisable.Name = "RadioButtonW_CARRIERChannelizationDisable"
        Me.RadioButtonW_CARRIERChannelizationDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERChannelizationDisable.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonW_CARRIERChannelizationDisable.TabIndex = 54
        Me.RadioButtonW_CARRIERChannelizationDisable.TabStop = True
        Me.RadioButtonW_CARRIERChannelizationDisable.Text = "Disable"
        Me.RadioButtonW_CARRIERChannelizationDisable.UseVisualStyleBackColor = False
        '
        'GroupBoxW_CARRIERPattern
        '
        Me.GroupBoxW_CARRIERPattern.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERPattern.Controls.Add(Me.RadioButtonW_CARRIERPatternPN15)
        Me.GroupBoxW_CARRIERPattern.Controls.Add(Me.RadioButtonW_CARRIERPatternPN9)
        Me.GroupBoxW_CARRIERPattern.Controls.Add(Me.RadioButtonW_CARRIERPatternAll1)
        Me.GroupBoxW_CARRIERPattern.Controls.Add(Me.RadioButtonW_CARRIERPatternAll0)
        Me.GroupBoxW_CARRIERPattern.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERPattern.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERPattern.Location = New System.Drawing.Point(8, 96)
        Me.GroupBoxW_CARRIERPattern.Name = "GroupBoxW_CARRIERPattern"
        Me.GroupBoxW_CARRIERPattern.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERPattern.Size = New System.Drawing.Size(81, 86)
        Me.GroupBoxW_CARRIERPattern.TabIndex = 48
        Me.GroupBoxW_CARRIERPattern.TabStop = False
        Me.GroupBoxW_CARRIERPattern.Text = "Data Patt."
        '
        'RadioButtonW_CARRIERPatternPN15
        '
        Me.RadioButtonW_CARRIERPatternPN15.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERPatternPN15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERPatternPN15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERPatternPN15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERPatternPN15.Location = New System.Drawing.Point(8, 64)
        Me.RadioButtonW_CARRIERPatternPN15.Name = "RadioButtonW_CARRIERPatternPN15"
        Me.RadioButtonW_CARRIERPatternPN15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERPatternPN15.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonW_CARRIERPatternPN15.TabIndex = 52
        Me.RadioButtonW_CARRIERPatternPN15.TabStop = True
        Me.RadioButtonW_CARRIERPatternPN15.Text = "PN 15"
        Me.RadioButtonW_CARRIERPatternPN15.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERPatternPN9
        '
        Me.RadioButtonW_CARRIERPatternPN9.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERPatternPN9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERPatternPN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERPatternPN9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERPatternPN9.Location = New System.Drawing.Point(8, 48)
        Me.RadioButtonW_CARRIERPatternPN9.Name = "RadioButtonW_CARRIERPatternPN9"
        Me.RadioButtonW_CARRIERPatternPN9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERPatternPN9.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonW_CARRIERPatternPN9.TabIndex = 51
        Me.RadioButtonW_CARRIERPatternPN9.TabStop = True
        Me.RadioButtonW_CARRIERPatternPN9.Text = "PN 9"
        Me.RadioButtonW_CARRIERPatternPN9.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERPatternAll1
        '
        Me.RadioButtonW_CARRIERPatternAll1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERPatternAll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERPatternAll1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERPatternAll1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERPatternAll1.Location = New System.Drawing.Point(8, 31)
        Me.RadioButtonW_CARRIERPatternAll1.Name = "RadioButtonW_CARRIERPatternAll1"
        Me.RadioButtonW_CARRIERPatternAll1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERPatternAll1.Size = New System.Drawing.Size(65, 20)
        Me.RadioButtonW_CARRIERPatternAll1.TabIndex = 50
        Me.RadioButtonW_CARRIERPatternAll1.TabStop = True
        Me.RadioButtonW_CARRIERPatternAll1.Text = "All 1's"
        Me.RadioButtonW_CARRIERPatternAll1.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERPatternAll0
        '
        Me.RadioButtonW_CARRIERPatternAll0.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERPatternAll0.Checked = True
        Me.RadioButtonW_CARRIERPatternAll0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERPatternAll0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERPatternAll0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERPatternAll0.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonW_CARRIERPatternAll0.Name = "RadioButtonW_CARRIERPatternAll0"
        Me.RadioButtonW_CARRIERPatternAll0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERPatternAll0.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonW_CARRIERPatternAll0.TabIndex = 49
        Me.RadioButtonW_CARRIERPatternAll0.TabStop = True
        Me.RadioButtonW_CARRIERPatternAll0.Text = "All 0's"
        Me.RadioButtonW_CARRIERPatternAll0.UseVisualStyleBackColor = False
        '
        'ButtonW_CARRIER
        '
        Me.ButtonW_CARRIER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonW_CARRIER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonW_CARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonW_CARRIER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonW_CARRIER.Location = New System.Drawing.Point(216, 152)
        Me.ButtonW_CARRIER.Name = "ButtonW_CARRIER"
        Me.ButtonW_CARRIER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonW_CARRIER.Size = New System.Drawing.Size(33, 21)
        Me.ButtonW_CARRIER.TabIndex = 47
        Me.ButtonW_CARRIER.Text = "Set "
        Me.ButtonW_CARRIER.UseVisualStyleBackColor = False
        '
        'GroupBoxW_CARRIERAction
        '
        Me.GroupBoxW_CARRIERAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxW_CARRIERAction.Controls.Add(Me.RadioButtonW_CARRIERActionDisable)
        Me.GroupBoxW_CARRIERAction.Controls.Add(Me.RadioButtonW_CARRIERActionEnable)
        Me.GroupBoxW_CARRIERAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxW_CARRIERAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxW_CARRIERAction.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxW_CARRIERAction.Name = "GroupBoxW_CARRIERAction"
        Me.GroupBoxW_CARRIERAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxW_CARRIERAction.Size = New System.Drawing.Size(73, 54)
        Me.GroupBoxW_CARRIERAction.TabIndex = 44
        Me.GroupBoxW_CARRIERAction.TabStop = False
        Me.GroupBoxW_CARRIERAction.Text = "Action"
        '
        'RadioButtonW_CARRIERActionDisable
        '
        Me.RadioButtonW_CARRIERActionDisable.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERActionDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERActionDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERActionDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERActionDisable.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonW_CARRIERActionDisable.Name = "RadioButtonW_CARRIERActionDisable"
        Me.RadioButtonW_CARRIERActionDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERActionDisable.Size = New System.Drawing.Size(60, 17)
        Me.RadioButtonW_CARRIERActionDisable.TabIndex = 46
        Me.RadioButtonW_CARRIERActionDisable.TabStop = True
        Me.RadioButtonW_CARRIERActionDisable.Text = "Disable"
        Me.RadioButtonW_CARRIERActionDisable.UseVisualStyleBackColor = False
        '
        'RadioButtonW_CARRIERActionEnable
        '
        Me.RadioButtonW_CARRIERActionEnable.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonW_CARRIERActionEnable.Checked = True
        Me.RadioButtonW_CARRIERActionEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonW_CARRIERActionEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonW_CARRIERActionEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonW_CARRIERActionEnable.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonW_CARRIERActionEnable.Name = "RadioButtonW_CARRIERActionEnable"
        Me.RadioButtonW_CARRIERActionEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonW_CARRIERActionEnable.Size = New System.Drawing.Size(60, 17)
        Me.RadioButtonW_CARRIERActionEnable.TabIndex = 45
        Me.RadioButtonW_CARRIERActionEnable.TabStop = True
        Me.RadioButtonW_CARRIERActionEnable.Text = "Enable"
        Me.RadioButtonW_CARRIERActionEnable.UseVisualStyleBackColor = False
        '
        'TextBoxW_CARRIERFreq
        '
        Me.TextBoxW_CARRIERFreq.AcceptsReturn = True
        Me.TextBoxW_CARRIERFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxW_CARRIERFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxW_CARRIERFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxW_CARRIERFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxW_CARRIERFreq.Location = New System.Drawing.Point(80, 16)
        Me.TextBoxW_CARRIERFreq.MaxLength = 0
        Me.TextBoxW_CARRIERFreq.Name = "TextBoxW_CARRIERFreq"
        Me.TextBoxW_CARRIERFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxW_CARRIERFreq.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxW_CARRIERFreq.TabIndex = 42
        '
        'LabelW_CARRIERMinPower
        '
        Me.LabelW_CARRIERMinPower.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERMinPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERMinPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERMinPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERMinPower.Location = New System.Drawing.Point(195, 90)
        Me.LabelW_CARRIERMinPower.Name = "LabelW_CARRIERMinPower"
        Me.LabelW_CARRIERMinPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERMinPower.Size = New System.Drawing.Size(90, 17)
        Me.LabelW_CARRIERMinPower.TabIndex = 77
        Me.LabelW_CARRIERMinPower.Text = "Min Power (dBm)"
        '
        'LabelW_CARRIERMaxPower
        '
        Me.LabelW_CARRIERMaxPower.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERMaxPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERMaxPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERMaxPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERMaxPower.Location = New System.Drawing.Point(192, 66)
        Me.LabelW_CARRIERMaxPower.Name = "LabelW_CARRIERMaxPower"
        Me.LabelW_CARRIERMaxPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERMaxPower.Size = New System.Drawing.Size(90, 17)
        Me.LabelW_CARRIERMaxPower.TabIndex = 75
        Me.LabelW_CARRIERMaxPower.Text = "Max Power (dBm)"
        '
        'LabelW_CARRIERTransPower
        '
        Me.LabelW_CARRIERTransPower.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERTransPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERTransPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERTransPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERTransPower.Location = New System.Drawing.Point(173, 42)
        Me.LabelW_CARRIERTransPower.Name = "LabelW_CARRIERTransPower"
        Me.LabelW_CARRIERTransPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERTransPower.Size = New System.Drawing.Size(111, 17)
        Me.LabelW_CARRIERTransPower.TabIndex = 73
        Me.LabelW_CARRIERTransPower.Text = "Transmit Power (dBm)"
        '
        'LabelW_CARRIERScramCode
        '
        Me.LabelW_CARRIERScramCode.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERScramCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERScramCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERScramCode.Location = New System.Drawing.Point(167, 114)
        Me.LabelW_CARRIERScramCode.Name = "LabelW_CARRIERScramCode"
        Me.LabelW_CARRIERScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERScramCode.Size = New System.Drawing.Size(95, 17)
        Me.LabelW_CARRIERScramCode.TabIndex = 71
        Me.LabelW_CARRIERScramCode.Text = "Scram Code (Hex)"
        '
        'LabelW_CARRIERChanCode
        '
        Me.LabelW_CARRIERChanCode.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERChanCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERChanCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERChanCode.Location = New System.Drawing.Point(152, 16)
        Me.LabelW_CARRIERChanCode.Name = "LabelW_CARRIERChanCode"
        Me.LabelW_CARRIERChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERChanCode.Size = New System.Drawing.Size(135, 17)
        Me.LabelW_CARRIERChanCode.TabIndex = 69
        Me.LabelW_CARRIERChanCode.Text = "Channelization Code (Hex)"
        '
        'LabelW_CARRIERFreq
        '
        Me.LabelW_CARRIERFreq.BackColor = System.Drawing.SystemColors.Control
        Me.LabelW_CARRIERFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelW_CARRIERFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW_CARRIERFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelW_CARRIERFreq.Location = New System.Drawing.Point(8, 16)
        Me.LabelW_CARRIERFreq.Name = "LabelW_CARRIERFreq"
        Me.LabelW_CARRIERFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelW_CARRIERFreq.Size = New System.Drawing.Size(70, 17)
        Me.LabelW_CARRIERFreq.TabIndex = 43
        Me.LabelW_CARRIERFreq.Text = "Freq ID (Dec)"
        '
        'Form3GSM_WCDMA_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxW_CARRIER)
        Me.Controls.Add(Me.GroupBoxWLOAD_SYN)
        Me.Controls.Add(Me.GroupBoxW_PHASE)
        Me.Controls.Add(Me.GroupBoxWOPCHAN)
        Me.Controls.Add(Me.GroupBoxWPC_TPC)
        Me.Controls.Add(Me.GroupBoxWPC_VAR)
        Me.Controls.Add(Me.GroupBoxWUPD_COMP)
        Me.Controls.Add(Me.GroupBoxWSCMP)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "Form3GSM_WCDMA_1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBoxWSCMP.ResumeLayout(False)
        Me.GroupBoxWSCMP.PerformLayout()
        Me.GroupBoxWUPD_COMP.ResumeLayout(False)
        Me.GroupBoxWUPD_COMP.PerformLayout()
        Me.GroupBoxWPC_VAR.ResumeLayout(False)
        Me.GroupBoxWPC_VAR.PerformLayout()
        Me.GroupBoxWPC_TPC.ResumeLayout(False)
        Me.GroupBoxWPC_TPC.PerformLayout()
        Me.GroupBoxWPC_TPCAlgorithm.ResumeLayout(False)
        Me.GroupBoxWPC_TPCLinkIndicator.ResumeLayout(False)
        Me.GroupBoxWPC_TPCMode.ResumeLayout(False)
        Me.GroupBoxWOPCHAN.ResumeLayout(False)
        Me.GroupBoxWOPCHAN.PerformLayout()
        Me.GroupBoxW_PHASE.ResumeLayout(False)
        Me.GroupBoxW_PHASE.PerformLayout()
        Me.GroupBoxW_PHASEAction.ResumeLayout(False)
        Me.GroupBoxWLOAD_SYN.ResumeLayout(False)
        Me.GroupBoxWLOAD_SYN.PerformLayout()
        Me.GroupBoxW_CARRIER.ResumeLayout(False)
        Me.GroupBoxW_CARRIER.PerformLayout()
        Me.GroupBoxW_CARRIERDPDCH.ResumeLayout(False)
        Me.GroupBoxW_CARRIERDPCCH.ResumeLayout(False)
        Me.GroupBoxW_CARRIERScrambling.ResumeLayout(False)
        Me.GroupBoxW_CARRIERChannelization.ResumeLayout(False)
        Me.GroupBoxW_CARRIERPattern.ResumeLayout(False)
        Me.GroupBoxW_CARRIERAction.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
