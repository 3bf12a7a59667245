Option Strict Off
Option Explicit On

Partial Friend Class Form3G_3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmWUPD_COMP = New System.Windows.Forms.GroupBox()
        Me.txtWUPD_Response = New System.Windows.Forms.TextBox()
        Me.ComboWUPD_COMP = New System.Windows.Forms.ComboBox()
        Me.txtWUPD_TXUARFCN = New System.Windows.Forms.TextBox()
        Me.cmdWUPD_COMP = New System.Windows.Forms.Button()
        Me.lblWUPD_Response = New System.Windows.Forms.Label()
        Me.lblWUPD_COMPBITMASK = New System.Windows.Forms.Label()
        Me.lblWUPD_COMPTXFREQ = New System.Windows.Forms.Label()
        Me.frmWOPCHAN = New System.Windows.Forms.GroupBox()
        Me.ComboWOPCHANCompressedMode = New System.Windows.Forms.ComboBox()
        Me.ComboWOPCHANL1StatsType = New System.Windows.Forms.ComboBox()
        Me.txtWOPCHANAFC_DAC = New System.Windows.Forms.TextBox()
        Me.txtWOPCHANStatus = New System.Windows.Forms.TextBox()
        Me.cmdWOPCHAN = New System.Windows.Forms.Button()
        Me.ComboWOPCHANCoding = New System.Windows.Forms.ComboBox()
        Me.ComboWOPCHANTFCI = New System.Windows.Forms.ComboBox()
        Me.ComboWOPCHANType = New System.Windows.Forms.ComboBox()
        Me.ComboWOPCHANAction = New System.Windows.Forms.ComboBox()
        Me.txtWOPCHANChannel = New System.Windows.Forms.TextBox()
        Me.lblWOPCHANCompression = New System.Windows.Forms.Label()
        Me.lblWOPCHANL1Stats = New System.Windows.Forms.Label()
        Me.lblWOPCHANAFC_DAC = New System.Windows.Forms.Label()
        Me.lblWOPCHANStatus = New System.Windows.Forms.Label()
        Me.lblWOPCHANCoding = New System.Windows.Forms.Label()
        Me.lblWOPCHANTFCI = New System.Windows.Forms.Label()
        Me.lblWOPCHANChannelType = New System.Windows.Forms.Label()
        Me.lblWOPCHANAction = New System.Windows.Forms.Label()
        Me.lblWOPCHANFreq = New System.Windows.Forms.Label()
        Me.frmW_PHASE = New System.Windows.Forms.GroupBox()
        Me.cmdWPhaseExecute = New System.Windows.Forms.Button()
        Me.txtWPhaseData = New System.Windows.Forms.TextBox()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.txtNumRecords = New System.Windows.Forms.TextBox()
        Me.txtRecordNum = New System.Windows.Forms.TextBox()
        Me.txtElementID = New System.Windows.Forms.TextBox()
        Me.comboElement = New System.Windows.Forms.ComboBox()
        Me.frmWPhaseAction = New System.Windows.Forms.GroupBox()
        Me.optReadNVM = New System.Windows.Forms.RadioButton()
        Me.optWriteNVM = New System.Windows.Forms.RadioButton()
        Me.optWriteTableDSP = New System.Windows.Forms.RadioButton()
        Me.optWriteDSP = New System.Windows.Forms.RadioButton()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.lblNumRecords = New System.Windows.Forms.Label()
        Me.lblRecordNum = New System.Windows.Forms.Label()
        Me.lblElementID = New System.Windows.Forms.Label()
        Me.frmWPC_DTAR = New System.Windows.Forms.GroupBox()
        Me.txtWPC_DTAR = New System.Windows.Forms.TextBox()
        Me.ComboWPC_DTAR = New System.Windows.Forms.ComboBox()
        Me.cmdWPC_DTAR = New System.Windows.Forms.Button()
        Me.lblWPC_DTAR = New System.Windows.Forms.Label()
        Me.frmW_Carrier = New System.Windows.Forms.GroupBox()
        Me.txtW_CARRIERMinPwr = New System.Windows.Forms.TextBox()
        Me.txtW_CARRIERMaxPwr = New System.Windows.Forms.TextBox()
        Me.txtW_CARRIERTransPwr = New System.Windows.Forms.TextBox()
        Me.txtW_CARRIERScramCode = New System.Windows.Forms.TextBox()
        Me.txtW_CARRIERChanCode = New System.Windows.Forms.TextBox()
        Me.frmW_CARRIERDPDCH = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERDPDCHSF6 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERDPDCHSF1 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERDPDCHSF0 = New System.Windows.Forms.RadioButton()
        Me.frmW_CARRIERDPCCH = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERDPCCHSF5 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERDPCCHSF1 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERDPCCHSF0 = New System.Windows.Forms.RadioButton()
        Me.frmW_CARRIERScranbling = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERScramShort = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERScramLong = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERScramDisable = New System.Windows.Forms.RadioButton()
        Me.frmW_CARRIERChannelization = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERChannelizationEnable = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERChannelizationDisable = New System.Windows.Forms.RadioButton()
        Me.frmW_CARRIERPattern = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERDataPN15 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERDataPN9 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERData1 = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERData0 = New System.Windows.Forms.RadioButton()
        Me.cmdW_CARRIER = New System.Windows.Forms.Button()
        Me.frmW_CARRIERAction = New System.Windows.Forms.GroupBox()
        Me.optW_CARRIERActionDisable = New System.Windows.Forms.RadioButton()
        Me.optW_CARRIERActionEnable = New System.Windows.Forms.RadioButton()
        Me.txtW_CARRIERChannel = New System.Windows.Forms.TextBox()
        Me.lblW_CARRIERMinPwr = New System.Windows.Forms.Label()
        Me.lblW_CARRIERMaxPwr = New System.Windows.Forms.Label()
        Me.lblW_CARRIERTransPwr = New System.Windows.Forms.Label()
        Me.lblW_CARRIERScramCode = New System.Windows.Forms.Label()
        Me.lblW_CARRIERChanCode = New System.Windows.Forms.Label()
        Me.lblW_CARRIERFreq = New System.Windows.Forms.Label()
        Me.frmWSCMP = New System.Windows.Forms.GroupBox()
        Me.cmdWSCMPStop = New System.Windows.Forms.Button()
        Me.txtWSCMPAFCDAC = New System.Windows.Forms.TextBox()
        Me.txtWSCMPResponse = New System.Windows.Forms.TextBox()
        Me.cmdWSCMPStart = New System.Windows.Forms.Button()
        Me.txtWSCMPFreq = New System.Windows.Forms.TextBox()
        Me.lblWSCMPAFCDAC = New System.Windows.Forms.Label()
        Me.lblWSCMPResponse = New System.Windows.Forms.Label()
        Me.lblWSCMPFreq = New System.Windows.Forms.Label()
        Me.frmRQBER = New System.Windows.Forms.GroupBox()
        Me.txtRQBERBitsInErrorPercent = New System.Windows.Forms.TextBox()
        Me.txtRQBERBitsCollected = New System.Windows.Forms.TextBox()
        Me.txtRQBERFramesInErrorPercent = New System.Windows.Forms.TextBox()
        Me.cmdRQBERPollOff = New System.Windows.Forms.Button()
        Me.cmdRQBERPollOn = New System.Windows.Forms.Button()
        Me.cmdRQBER = New System.Windows.Forms.Button()
        Me.txtRQBERBits = New System.Windows.Forms.TextBox()
        Me.txtRQBERFramesError = New System.Windows.Forms.TextBox()
        Me.txtRQBERFramesCollected = New System.Windows.Forms.TextBox()
        Me.lblRQBERBitsInErrorPercent = New System.Windows.Forms.Label()
        Me.lblRQBERBitsCollected = New System.Windows.Forms.Label()
        Me.lblRQBERFramesInErrorPercent = New System.Windows.Forms.Label()
        Me.lblRQBERBits = New System.Windows.Forms.Label()
        Me.lblRQBERFramesError = New System.Windows.Forms.Label()
        Me.lblRQBERFramesCollected = New System.Windows.Forms.Label()
        Me.frmWLOAD_SYN = New System.Windows.Forms.GroupBox()
        Me.txtTxFreq = New System.Windows.Forms.TextBox()
        Me.txtRxFreq = New System.Windows.Forms.TextBox()
        Me.lblTxFreq = New System.Windows.Forms.Label()
        Me.lblRxFreq = New System.Windows.Forms.Label()
        Me.cmdWLOAD_SYN = New System.Windows.Forms.Button()
        Me.txtWLOAD_SYNTX = New System.Windows.Forms.TextBox()
        Me.txtWLOAD_SYNRX = New System.Windows.Forms.TextBox()
        Me.lblWLOAD_SYNTX = New System.Windows.Forms.Label()
        Me.lblWLOAD_SYNRX = New System.Windows.Forms.Label()
        Me.frmWPC_VAR = New System.Windows.Forms.GroupBox()
        Me.optWPC_VARWrite = New System.Windows.Forms.RadioButton()
        Me.optWPC_VARRead = New System.Windows.Forms.RadioButton()
        Me.ComboWPC_VAR = New System.Windows.Forms.ComboBox()
        Me.txtWPC_VARReadValues = New System.Windows.Forms.TextBox()
        Me.cmdWPC_VAR = New System.Windows.Forms.Button()
        Me.txtWPC_VARForce = New System.Windows.Forms.TextBox()
        Me.txtWPC_VARWrite = New System.Windows.Forms.TextBox()
        Me.txtWPC_VARRead = New System.Windows.Forms.TextBox()
        Me.lblWPC_VARReadValues = New System.Windows.Forms.Label()
        Me.lblWPC_VARForce = New System.Windows.Forms.Label()
        Me.lblWPC_VARWrite = New System.Windows.Forms.Label()
        Me.lblWPC_VARRead = New System.Windows.Forms.Label()
        Me.frmWPC_TPC = New System.Windows.Forms.GroupBox()
        Me.frmWPC_TPCAlgorithm = New System.Windows.Forms.GroupBox()
        Me.optWPC_TPCAlgorithm1 = New System.Windows.Forms.RadioButton()
        Me.optWPC_TPCAlgorithm2 = New System.Windows.Forms.RadioButton()
        Me.cmdWPC_TPC = New System.Windows.Forms.Button()
        Me.txtWPC_TPC = New System.Windows.Forms.TextBox()
        Me.ComboWPC_TPC = New System.Windows.Forms.ComboBox()
        Me.frmWPC_TPCLI = New System.Windows.Forms.GroupBox()
        Me.OptWPC_TPCLIDownlink = New System.Windows.Forms.RadioButton()
        Me.OptWPC_TPCLIUplink = New System.Windows.Forms.RadioButton()
        Me.frmwpctpcMode = New System.Windows.Forms.GroupBox()
        Me.OptWPC_TPCModeCont = New System.Windows.Forms.RadioButton()
        Me.OptWPC_TPCModeSingle = New System.Windows.Forms.RadioButton()
        Me.lblWPC_TPCStepSize = New System.Windows.Forms.Label()
        Me.frmWUPD_COMP.SuspendLayout()
        Me.frmWOPCHAN.SuspendLayout()
        Me.frmW_PHASE.SuspendLayout()
        Me.frmWPhaseAction.SuspendLayout()
        Me.frmWPC_DTAR.SuspendLayout()
        Me.frmW_Carrier.SuspendLayout()
        Me.frmW_CARRIERDPDCH.SuspendLayout()
        Me.frmW_CARRIERDPCCH.SuspendLayout()
        Me.frmW_CARRIERScranbling.SuspendLayout()
        Me.frmW_CARRIERChannelization.SuspendLayout()
        Me.frmW_CARRIERPattern.SuspendLayout()
        Me.frmW_CARRIERAction.SuspendLayout()
        Me.frmWSCMP.SuspendLayout()
        Me.frmRQBER.SuspendLayout()
        Me.frmWLOAD_SYN.SuspendLayout()
        Me.frmWPC_VAR.SuspendLayout()
        Me.frmWPC_TPC.SuspendLayout()
        Me.frmWPC_TPCAlgorithm.SuspendLayout()
        Me.frmWPC_TPCLI.SuspendLayout()
        Me.frmwpctpcMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmWUPD_COMP
        '
        Me.frmWUPD_COMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmWUPD_COMP.Controls.Add(Me.txtWUPD_Response)
        Me.frmWUPD_COMP.Controls.Add(Me.ComboWUPD_COMP)
        Me.frmWUPD_COMP.Controls.Add(Me.txtWUPD_TXUARFCN)
        Me.frmWUPD_COMP.Controls.Add(Me.cmdWUPD_COMP)
        Me.frmWUPD_COMP.Controls.Add(Me.lblWUPD_Response)
        Me.frmWUPD_COMP.Controls.Add(Me.lblWUPD_COMPBITMASK)
        Me.frmWUPD_COMP.Controls.Add(Me.lblWUPD_COMPTXFREQ)
        Me.frmWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWUPD_COMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWUPD_COMP.Location = New System.Drawing.Point(519, 192)
        Me.frmWUPD_COMP.Name = "frmWUPD_COMP"
        Me.frmWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWUPD_COMP.Size = New System.Drawing.Size(265, 90)
        Me.frmWUPD_COMP.TabIndex = 119
        Me.frmWUPD_COMP.TabStop = False
        Me.frmWUPD_COMP.Text = "WUPD_COMP"
        '
        'txtWUPD_Response
        '
        Me.txtWUPD_Response.AcceptsReturn = True
        Me.txtWUPD_Response.BackColor = System.Drawing.SystemColors.Window
        Me.txtWUPD_Response.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWUPD_Response.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWUPD_Response.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWUPD_Response.Location = New System.Drawing.Point(56, 64)
        Me.txtWUPD_Response.MaxLength = 0
        Me.txtWUPD_Response.Name = "txtWUPD_Response"
        Me.txtWUPD_Response.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWUPD_Response.Size = New System.Drawing.Size(201, 20)
        Me.txtWUPD_Response.TabIndex = 125
        '
        'ComboWUPD_COMP
        '
        Me.ComboWUPD_COMP.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWUPD_COMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWUPD_COMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWUPD_COMP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWUPD_COMP.Items.AddRange(New Object() {"99 - Manual Entry", "01 - Channel Gain", "02 - Temp Gain", "FF - All Comp Values"})
        Me.ComboWUPD_COMP.Location = New System.Drawing.Point(96, 16)
        Me.ComboWUPD_COMP.Name = "ComboWUPD_COMP"
        Me.ComboWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWUPD_COMP.Size = New System.Drawing.Size(105, 21)
        Me.ComboWUPD_COMP.TabIndex = 123
        '
        'txtWUPD_TXUARFCN
        '
        Me.txtWUPD_TXUARFCN.AcceptsReturn = True
        Me.txtWUPD_TXUARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.txtWUPD_TXUARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWUPD_TXUARFCN.Enabled = False
        Me.txtWUPD_TXUARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWUPD_TXUARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWUPD_TXUARFCN.Location = New System.Drawing.Point(104, 40)
        Me.txtWUPD_TXUARFCN.MaxLength = 0
        Me.txtWUPD_TXUARFCN.Name = "txtWUPD_TXUARFCN"
        Me.txtWUPD_TXUARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWUPD_TXUARFCN.Size = New System.Drawing.Size(57, 20)
        Me.txtWUPD_TXUARFCN.TabIndex = 121
        '
        'cmdWUPD_COMP
        '
        Me.cmdWUPD_COMP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWUPD_COMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWUPD_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWUPD_COMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWUPD_COMP.Location = New System.Drawing.Point(200, 40)
        Me.cmdWUPD_COMP.Name = "cmdWUPD_COMP"
        Me.cmdWUPD_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWUPD_COMP.Size = New System.Drawing.Size(49, 21)
        Me.cmdWUPD_COMP.TabIndex = 120
        Me.cmdWUPD_COMP.Text = "Execute"
        Me.cmdWUPD_COMP.UseVisualStyleBackColor = False
        '
        'lblWUPD_Response
        '
        Me.lblWUPD_Response.BackColor = System.Drawing.SystemColors.Control
        Me.lblWUPD_Response.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWUPD_Response.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWUPD_Response.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWUPD_Response.Location = New System.Drawing.Point(4, 64)
        Me.lblWUPD_Response.Name = "lblWUPD_Response"
        Me.lblWUPD_Response.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWUPD_Response.Size = New System.Drawing.Size(57, 17)
        Me.lblWUPD_Response.TabIndex = 126
        Me.lblWUPD_Response.Text = "Response:"
        '
        'lblWUPD_COMPBITMASK
        '
        Me.lblWUPD_COMPBITMASK.BackColor = System.Drawing.SystemColors.Control
        Me.lblWUPD_COMPBITMASK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWUPD_COMPBITMASK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWUPD_COMPBITMASK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWUPD_COMPBITMASK.Location = New System.Drawing.Point(16, 16)
        Me.lblWUPD_COMPBITMASK.Name = "lblWUPD_COMPBITMASK"
        Me.lblWUPD_COMPBITMASK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWUPD_COMPBITMASK.Size = New System.Drawing.Size(81, 17)
        Me.lblWUPD_COMPBITMASK.TabIndex = 124
        Me.lblWUPD_COMPBITMASK.Text = "Update Bitmask"
        '
        'lblWUPD_COMPTXFREQ
        '
        Me.lblWUPD_COMPTXFREQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblWUPD_COMPTXFREQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWUPD_COMPTXFREQ.Enabled = False
        Me.lblWUPD_COMPTXFREQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWUPD_COMPTXFREQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWUPD_COMPTXFREQ.Location = New System.Drawing.Point(8, 40)
        Me.lblWUPD_COMPTXFREQ.Name = "lblWUPD_COMPTXFREQ"
        Me.lblWUPD_COMPTXFREQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWUPD_COMPTXFREQ.Size = New System.Drawing.Size(89, 17)
        Me.lblWUPD_COMPTXFREQ.TabIndex = 122
        Me.lblWUPD_COMPTXFREQ.Text = "Tx UARFCN (Dec)"
        '
        'frmWOPCHAN
        '
        Me.frmWOPCHAN.BackColor = System.Drawing.SystemColors.Control
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANCompressedMode)
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANL1StatsType)
        Me.frmWOPCHAN.Controls.Add(Me.txtWOPCHANAFC_DAC)
        Me.frmWOPCHAN.Controls.Add(Me.txtWOPCHANStatus)
        Me.frmWOPCHAN.Controls.Add(Me.cmdWOPCHAN)
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANCoding)
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANTFCI)
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANType)
        Me.frmWOPCHAN.Controls.Add(Me.ComboWOPCHANAction)
        Me.frmWOPCHAN.Controls.Add(Me.txtWOPCHANChannel)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANCompression)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANL1Stats)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANAFC_DAC)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANStatus)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANCoding)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANTFCI)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANChannelType)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANAction)
        Me.frmWOPCHAN.Controls.Add(Me.lblWOPCHANFreq)
        Me.frmWOPCHAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWOPCHAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWOPCHAN.Location = New System.Drawing.Point(552, 288)
        Me.frmWOPCHAN.Name = "frmWOPCHAN"
        Me.frmWOPCHAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWOPCHAN.Size = New System.Drawing.Size(265, 216)
        Me.frmWOPCHAN.TabIndex = 100
        Me.frmWOPCHAN.TabStop = False
        Me.frmWOPCHAN.Text = "WOPCHAN"
        '
        'ComboWOPCHANCompressedMode
        '
        Me.ComboWOPCHANCompressedMode.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANCompressedMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANCompressedMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANCompressedMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANCompressedMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANCompressedMode.Items.AddRange(New Object() {"00 - Mode Off", "01 - Mode On, SF on DL", "02 - Mode On, Punc on DL"})
        Me.ComboWOPCHANCompressedMode.Location = New System.Drawing.Point(144, 152)
        Me.ComboWOPCHANCompressedMode.Name = "ComboWOPCHANCompressedMode"
        Me.ComboWOPCHANCompressedMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANCompressedMode.Size = New System.Drawing.Size(113, 21)
        Me.ComboWOPCHANCompressedMode.TabIndex = 129
        '
        'ComboWOPCHANL1StatsType
        '
        Me.ComboWOPCHANL1StatsType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANL1StatsType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANL1StatsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANL1StatsType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANL1StatsType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANL1StatsType.Items.AddRange(New Object() {"00 - L1 Stats Collection Off", "01 - Activate RQBER"})
        Me.ComboWOPCHANL1StatsType.Location = New System.Drawing.Point(16, 152)
        Me.ComboWOPCHANL1StatsType.Name = "ComboWOPCHANL1StatsType"
        Me.ComboWOPCHANL1StatsType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANL1StatsType.Size = New System.Drawing.Size(121, 21)
        Me.ComboWOPCHANL1StatsType.TabIndex = 127
        '
        'txtWOPCHANAFC_DAC
        '
        Me.txtWOPCHANAFC_DAC.AcceptsReturn = True
        Me.txtWOPCHANAFC_DAC.BackColor = System.Drawing.SystemColors.Window
        Me.txtWOPCHANAFC_DAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWOPCHANAFC_DAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWOPCHANAFC_DAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWOPCHANAFC_DAC.Location = New System.Drawing.Point(224, 184)
        Me.txtWOPCHANAFC_DAC.MaxLength = 0
        Me.txtWOPCHANAFC_DAC.Name = "txtWOPCHANAFC_DAC"
        Me.txtWOPCHANAFC_DAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWOPCHANAFC_DAC.Size = New System.Drawing.Size(33, 20)
        Me.txtWOPCHANAFC_DAC.TabIndex = 113
        '
        'txtWOPCHANStatus
        '
        Me.txtWOPCHANStatus.AcceptsReturn = True
        Me.txtWOPCHANStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtWOPCHANStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWOPCHANStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWOPCHANStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWOPCHANStatus.Location = New System.Drawing.Point(136, 184)
        Me.txtWOPCHANStatus.MaxLength = 0
        Me.txtWOPCHANStatus.Name = "txtWOPCHANStatus"
        Me.txtWOPCHANStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWOPCHANStatus.Size = New System.Drawing.Size(25, 20)
        Me.txtWOPCHANStatus.TabIndex = 112
        Me.txtWOPCHANStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdWOPCHAN
        '
        Me.cmdWOPCHAN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWOPCHAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWOPCHAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWOPCHAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWOPCHAN.Location = New System.Drawing.Point(32, 184)
        Me.cmdWOPCHAN.Name = "cmdWOPCHAN"
        Me.cmdWOPCHAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWOPCHAN.Size = New System.Drawing.Size(57, 21)
        Me.cmdWOPCHAN.TabIndex = 111
        Me.cmdWOPCHAN.Text = "Set"
        Me.cmdWOPCHAN.UseVisualStyleBackColor = False
        '
        'ComboWOPCHANCoding
        '
        Me.ComboWOPCHANCoding.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANCoding.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANCoding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANCoding.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANCoding.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANCoding.Items.AddRange(New Object() {"00 - Coding Off", "01 - Coding Rate 1/2", "02 - Coding Rate 1/3", "03 - Turbo Coding"})
        Me.ComboWOPCHANCoding.Location = New System.Drawing.Point(144, 112)
        Me.ComboWOPCHANCoding.Name = "ComboWOPCHANCoding"
        Me.ComboWOPCHANCoding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANCoding.Size = New System.Drawing.Size(113, 21)
        Me.ComboWOPCHANCoding.TabIndex = 109
        '
        'ComboWOPCHANTFCI
        '
        Me.ComboWOPCHANTFCI.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANTFCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANTFCI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANTFCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANTFCI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANTFCI.Items.AddRange(New Object() {"00 - None", "01 - Force TFCI 1", "02 - Force TFCI 2", "03 - Force TFCI 3", "04 - Force Blind Rate"})
        Me.ComboWOPCHANTFCI.Location = New System.Drawing.Point(144, 72)
        Me.ComboWOPCHANTFCI.Name = "ComboWOPCHANTFCI"
        Me.ComboWOPCHANTFCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANTFCI.Size = New System.Drawing.Size(113, 21)
        Me.ComboWOPCHANTFCI.TabIndex = 107
        '
        'ComboWOPCHANType
        '
        Me.ComboWOPCHANType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANType.Items.AddRange(New Object() {"00 - Uplink Ref", "01 - Downlink Ref", "03 - Lpbk Chan Mode 2"})
        Me.ComboWOPCHANType.Location = New System.Drawing.Point(16, 112)
        Me.ComboWOPCHANType.Name = "ComboWOPCHANType"
        Me.ComboWOPCHANType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANType.Size = New System.Drawing.Size(121, 21)
        Me.ComboWOPCHANType.TabIndex = 105
        '
        'ComboWOPCHANAction
        '
        Me.ComboWOPCHANAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWOPCHANAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWOPCHANAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWOPCHANAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWOPCHANAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWOPCHANAction.Items.AddRange(New Object() {"00 - Open 12.2K Chan", "01 - Open 64K Chan", "02 - Open 144K Chan", "03 - Open 384K Chan", "FF - Close Active Chan"})
        Me.ComboWOPCHANAction.Location = New System.Drawing.Point(16, 72)
        Me.ComboWOPCHANAction.Name = "ComboWOPCHANAction"
        Me.ComboWOPCHANAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWOPCHANAction.Size = New System.Drawing.Size(121, 21)
        Me.ComboWOPCHANAction.TabIndex = 103
        '
        'txtWOPCHANChannel
        '
        Me.txtWOPCHANChannel.AcceptsReturn = True
        Me.txtWOPCHANChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtWOPCHANChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWOPCHANChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWOPCHANChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWOPCHANChannel.Location = New System.Drawing.Point(16, 32)
        Me.txtWOPCHANChannel.MaxLength = 0
        Me.txtWOPCHANChannel.Name = "txtWOPCHANChannel"
        Me.txtWOPCHANChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWOPCHANChannel.Size = New System.Drawing.Size(41, 20)
        Me.txtWOPCHANChannel.TabIndex = 102
        '
        'lblWOPCHANCompression
        '
        Me.lblWOPCHANCompression.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANCompression.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANCompression.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANCompression.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANCompression.Location = New System.Drawing.Point(144, 136)
        Me.lblWOPCHANCompression.Name = "lblWOPCHANCompression"
        Me.lblWOPCHANCompression.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANCompression.Size = New System.Drawing.Size(105, 17)
        Me.lblWOPCHANCompression.TabIndex = 130
        Me.lblWOPCHANCompression.Text = "Compressed Mode"
        '
        'lblWOPCHANL1Stats
        '
        Me.lblWOPCHANL1Stats.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANL1Stats.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANL1Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANL1Stats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANL1Stats.Location = New System.Drawing.Point(16, 136)
        Me.lblWOPCHANL1Stats.Name = "lblWOPCHANL1Stats"
        Me.lblWOPCHANL1Stats.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANL1Stats.Size = New System.Drawing.Size(81, 17)
        Me.lblWOPCHANL1Stats.TabIndex = 128
        Me.lblWOPCHANL1Stats.Text = "L1 Stats Type"
        '
        'lblWOPCHANAFC_DAC
        '
        Me.lblWOPCHANAFC_DAC.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANAFC_DAC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANAFC_DAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANAFC_DAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANAFC_DAC.Location = New System.Drawing.Point(168, 187)
        Me.lblWOPCHANAFC_DAC.Name = "lblWOPCHANAFC_DAC"
        Me.lblWOPCHANAFC_DAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANAFC_DAC.Size = New System.Drawing.Size(56, 13)
        Me.lblWOPCHANAFC_DAC.TabIndex = 115
        Me.lblWOPCHANAFC_DAC.Text = "AFC_DAC"
        '
        'lblWOPCHANStatus
        '
        Me.lblWOPCHANStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANStatus.Location = New System.Drawing.Point(100, 187)
        Me.lblWOPCHANStatus.Name = "lblWOPCHANStatus"
        Me.lblWOPCHANStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANStatus.Size = New System.Drawing.Size(40, 17)
        Me.lblWOPCHANStatus.TabIndex = 114
        Me.lblWOPCHANStatus.Text = "Status"
        '
        'lblWOPCHANCoding
        '
        Me.lblWOPCHANCoding.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANCoding.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANCoding.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANCoding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANCoding.Location = New System.Drawing.Point(144, 96)
        Me.lblWOPCHANCoding.Name = "lblWOPCHANCoding"
        Me.lblWOPCHANCoding.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANCoding.Size = New System.Drawing.Size(89, 17)
        Me.lblWOPCHANCoding.TabIndex = 110
        Me.lblWOPCHANCoding.Text = "Coding Method"
        '
        'lblWOPCHANTFCI
        '
        Me.lblWOPCHANTFCI.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANTFCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANTFCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANTFCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANTFCI.Location = New System.Drawing.Point(144, 56)
        Me.lblWOPCHANTFCI.Name = "lblWOPCHANTFCI"
        Me.lblWOPCHANTFCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANTFCI.Size = New System.Drawing.Size(81, 17)
        Me.lblWOPCHANTFCI.TabIndex = 108
        Me.lblWOPCHANTFCI.Text = "TFCI Type"
        '
        'lblWOPCHANChannelType
        '
        Me.lblWOPCHANChannelType.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANChannelType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANChannelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANChannelType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANChannelType.Location = New System.Drawing.Point(16, 96)
        Me.lblWOPCHANChannelType.Name = "lblWOPCHANChannelType"
        Me.lblWOPCHANChannelType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANChannelType.Size = New System.Drawing.Size(81, 17)
        Me.lblWOPCHANChannelType.TabIndex = 106
        Me.lblWOPCHANChannelType.Text = "Channel Type"
        '
        'lblWOPCHANAction
        '
        Me.lblWOPCHANAction.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANAction.Location = New System.Drawing.Point(16, 56)
        Me.lblWOPCHANAction.Name = "lblWOPCHANAction"
        Me.lblWOPCHANAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANAction.Size = New System.Drawing.Size(89, 17)
        Me.lblWOPCHANAction.TabIndex = 104
        Me.lblWOPCHANAction.Text = "Action"
        '
        'lblWOPCHANFreq
        '
        Me.lblWOPCHANFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblWOPCHANFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWOPCHANFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWOPCHANFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWOPCHANFreq.Location = New System.Drawing.Point(8, 16)
        Me.lblWOPCHANFreq.Name = "lblWOPCHANFreq"
        Me.lblWOPCHANFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWOPCHANFreq.Size = New System.Drawing.Size(70, 17)
        Me.lblWOPCHANFreq.TabIndex = 101
        Me.lblWOPCHANFreq.Text = "Freq ID (Dec)"
        '
        'frmW_PHASE
        '
        Me.frmW_PHASE.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_PHASE.Controls.Add(Me.cmdWPhaseExecute)
        Me.frmW_PHASE.Controls.Add(Me.txtWPhaseData)
        Me.frmW_PHASE.Controls.Add(Me.txtLength)
        Me.frmW_PHASE.Controls.Add(Me.txtNumRecords)
        Me.frmW_PHASE.Controls.Add(Me.txtRecordNum)
        Me.frmW_PHASE.Controls.Add(Me.txtElementID)
        Me.frmW_PHASE.Controls.Add(Me.comboElement)
        Me.frmW_PHASE.Controls.Add(Me.frmWPhaseAction)
        Me.frmW_PHASE.Controls.Add(Me.lblLength)
        Me.frmW_PHASE.Controls.Add(Me.lblNumRecords)
        Me.frmW_PHASE.Controls.Add(Me.lblRecordNum)
        Me.frmW_PHASE.Controls.Add(Me.lblElementID)
        Me.frmW_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_PHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_PHASE.Location = New System.Drawing.Point(519, 0)
        Me.frmW_PHASE.Name = "frmW_PHASE"
        Me.frmW_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_PHASE.Size = New System.Drawing.Size(393, 190)
        Me.frmW_PHASE.TabIndex = 83
        Me.frmW_PHASE.TabStop = False
        Me.frmW_PHASE.Text = "W_PHASE"
        '
        'cmdWPhaseExecute
        '
        Me.cmdWPhaseExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWPhaseExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWPhaseExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWPhaseExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWPhaseExecute.Location = New System.Drawing.Point(16, 96)
        Me.cmdWPhaseExecute.Name = "cmdWPhaseExecute"
        Me.cmdWPhaseExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWPhaseExecute.Size = New System.Drawing.Size(73, 25)
        Me.cmdWPhaseExecute.TabIndex = 98
        Me.cmdWPhaseExecute.Text = "Execute"
        Me.cmdWPhaseExecute.UseVisualStyleBackColor = False
        '
        'txtWPhaseData
        '
        Me.txtWPhaseData.AcceptsReturn = True
        Me.txtWPhaseData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPhaseData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPhaseData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPhaseData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPhaseData.Location = New System.Drawing.Point(104, 96)
        Me.txtWPhaseData.MaxLength = 0
        Me.txtWPhaseData.Multiline = True
        Me.txtWPhaseData.Name = "txtWPhaseData"
        Me.txtWPhaseData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPhaseData.Size = New System.Drawing.Size(281, 81)
        Me.txtWPhaseData.TabIndex = 97
        '
        'txtLength
        '
        Me.txtLength.AcceptsReturn = True
        Me.txtLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLength.Enabled = False
        Me.txtLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLength.Location = New System.Drawing.Point(363, 65)
        Me.txtLength.MaxLength = 0
        Me.txtLength.Name = "txtLength"
        Me.txtLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLength.Size = New System.Drawing.Size(25, 20)
        Me.txtLength.TabIndex = 95
        Me.txtLength.Text = "0"
        Me.txtLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNumRecords
        '
        Me.txtNumRecords.AcceptsReturn = True
        Me.txtNumRecords.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumRecords.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNumRecords.Enabled = False
        Me.txtNumRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumRecords.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumRecords.Location = New System.Drawing.Point(363, 44)
        Me.txtNumRecords.MaxLength = 0
        Me.txtNumRecords.Name = "txtNumRecords"
        Me.txtNumRecords.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNumRecords.Size = New System.Drawing.Size(25, 20)
        Me.txtNumRecords.TabIndex = 93
        Me.txtNumRecords.Text = "0"
        Me.txtNumRecords.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecordNum
        '
        Me.txtRecordNum.AcceptsReturn = True
        Me.txtRecordNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecordNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecordNum.Enabled = False
        Me.txtRecordNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecordNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecordNum.Location = New System.Drawing.Point(232, 65)
        Me.txtRecordNum.MaxLength = 0
        Me.txtRecordNum.Name = "txtRecordNum"
        Me.txtRecordNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecordNum.Size = New System.Drawing.Size(25, 20)
        Me.txtRecordNum.TabIndex = 91
        Me.txtRecordNum.Text = "0"
        Me.txtRecordNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElementID
        '
        Me.txtElementID.AcceptsReturn = True
        Me.txtElementID.BackColor = System.Drawing.SystemColors.Window
        Me.txtElementID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElementID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElementID.Location = New System.Drawing.Point(232, 44)
        Me.txtElementID.MaxLength = 0
        Me.txtElementID.Name = "txtElementID"
        Me.txtElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElementID.Size = New System.Drawing.Size(25, 20)
        Me.txtElementID.TabIndex = 89
        Me.txtElementID.Text = "0"
        Me.txtElementID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboElement
        '
        Me.comboElement.BackColor = System.Drawing.SystemColors.Window
        Me.comboElement.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboElement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboElement.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboElement.Items.AddRange(New Object() {"00 - AOC/Power Control", "01 - AFC", "02 - AGC", "03 - DCOC"})
        Me.comboElement.Location = New System.Drawing.Point(136, 19)
        Me.comboElement.Name = "comboElement"
        Me.comboElement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboElement.Size = New System.Drawing.Size(121, 21)
        Me.comboElement.TabIndex = 88
        '
        'frmWPhaseAction
        '
        Me.frmWPhaseAction.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPhaseAction.Controls.Add(Me.optReadNVM)
        Me.frmWPhaseAction.Controls.Add(Me.optWriteNVM)
        Me.frmWPhaseAction.Controls.Add(Me.optWriteTableDSP)
        Me.frmWPhaseAction.Controls.Add(Me.optWriteDSP)
        Me.frmWPhaseAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPhaseAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPhaseAction.Location = New System.Drawing.Point(4, 14)
        Me.frmWPhaseAction.Name = "frmWPhaseAction"
        Me.frmWPhaseAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPhaseAction.Size = New System.Drawing.Size(128, 75)
        Me.frmWPhaseAction.TabIndex = 84
        Me.frmWPhaseAction.TabStop = False
        '
        'optReadNVM
        '
        Me.optReadNVM.BackColor = System.Drawing.SystemColors.Control
        Me.optReadNVM.Checked = True
        Me.optReadNVM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReadNVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optReadNVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optReadNVM.Location = New System.Drawing.Point(8, 10)
        Me.optReadNVM.Name = "optReadNVM"
        Me.optReadNVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optReadNVM.Size = New System.Drawing.Size(102, 17)
        Me.optReadNVM.TabIndex = 99
        Me.optReadNVM.TabStop = True
        Me.optReadNVM.Text = "Read from NVM"
        Me.optReadNVM.UseVisualStyleBackColor = False
        '
        'optWriteNVM
        '
        Me.optWriteNVM.BackColor = System.Drawing.SystemColors.Control
        Me.optWriteNVM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWriteNVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWriteNVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWriteNVM.Location = New System.Drawing.Point(8, 40)
        Me.optWriteNVM.Name = "optWriteNVM"
        Me.optWriteNVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWriteNVM.Size = New System.Drawing.Size(97, 17)
        Me.optWriteNVM.TabIndex = 87
        Me.optWriteNVM.TabStop = True
        Me.optWriteNVM.Text = "Write to NVM"
        Me.optWriteNVM.UseVisualStyleBackColor = False
        '
        'optWriteTableDSP
        '
        Me.optWriteTableDSP.BackColor = System.Drawing.SystemColors.Control
        Me.optWriteTableDSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWriteTableDSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWriteTableDSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWriteTableDSP.Location = New System.Drawing.Point(8, 55)
        Me.optWriteTableDSP.Name = "optWriteTableDSP"
        Me.optWriteTableDSP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWriteTableDSP.Size = New System.Drawing.Size(113, 17)
        Me.optWriteTableDSP.TabIndex = 86
        Me.optWriteTableDSP.TabStop = True
        Me.optWriteTableDSP.Text = "Write Table to DSP"
        Me.optWriteTableDSP.UseVisualStyleBackColor = False
        '
        'optWriteDSP
        '
        Me.optWriteDSP.BackColor = System.Drawing.SystemColors.Control
        Me.optWriteDSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWriteDSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWriteDSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWriteDSP.Location = New System.Drawing.Point(8, 25)
        Me.optWriteDSP.Name = "optWriteDSP"
        Me.optWriteDSP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWriteDSP.Size = New System.Drawing.Size(97, 17)
        Me.optWriteDSP.TabIndex = 85
        Me.optWriteDSP.TabStop = True
        Me.optWriteDSP.Text = "Write to DSP"
        Me.optWriteDSP.UseVisualStyleBackColor = False
        '
        'lblLength
        '
        Me.lblLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLength.Enabled = False
        Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLength.Location = New System.Drawing.Point(264, 68)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLength.Size = New System.Drawing.Size(95, 17)
        Me.lblLength.TabIndex = 96
        Me.lblLength.Text = "Length (Dec)"
        Me.lblLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumRecords
        '
        Me.lblNumRecords.BackColor = System.Drawing.SystemColors.Control
        Me.lblNumRecords.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumRecords.Enabled = False
        Me.lblNumRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumRecords.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumRecords.Location = New System.Drawing.Point(264, 46)
        Me.lblNumRecords.Name = "lblNumRecords"
        Me.lblNumRecords.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumRecords.Size = New System.Drawing.Size(97, 17)
        Me.lblNumRecords.TabIndex = 94
        Me.lblNumRecords.Text = "# of Records (Dec):"
        Me.lblNumRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRecordNum
        '
        Me.lblRecordNum.BackColor = System.Drawing.SystemColors.Control
        Me.lblRecordNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRecordNum.Enabled = False
        Me.lblRecordNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecordNum.Location = New System.Drawing.Point(134, 68)
        Me.lblRecordNum.Name = "lblRecordNum"
        Me.lblRecordNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRecordNum.Size = New System.Drawing.Size(97, 17)
        Me.lblRecordNum.TabIndex = 92
        Me.lblRecordNum.Text = "Record Num (Dec):"
        Me.lblRecordNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElementID
        '
        Me.lblElementID.BackColor = System.Drawing.SystemColors.Control
        Me.lblElementID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElementID.Location = New System.Drawing.Point(134, 46)
        Me.lblElementID.Name = "lblElementID"
        Me.lblElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElementID.Size = New System.Drawing.Size(94, 17)
        Me.lblElementID.TabIndex = 90
        Me.lblElementID.Text = "Element ID (Dec):"
        Me.lblElementID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmWPC_DTAR
        '
        Me.frmWPC_DTAR.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPC_DTAR.Controls.Add(Me.txtWPC_DTAR)
        Me.frmWPC_DTAR.Controls.Add(Me.ComboWPC_DTAR)
        Me.frmWPC_DTAR.Controls.Add(Me.cmdWPC_DTAR)
        Me.frmWPC_DTAR.Controls.Add(Me.lblWPC_DTAR)
        Me.frmWPC_DTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPC_DTAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPC_DTAR.Location = New System.Drawing.Point(790, 192)
        Me.frmWPC_DTAR.Name = "frmWPC_DTAR"
        Me.frmWPC_DTAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPC_DTAR.Size = New System.Drawing.Size(121, 90)
        Me.frmWPC_DTAR.TabIndex = 78
        Me.frmWPC_DTAR.TabStop = False
        Me.frmWPC_DTAR.Text = "WPC_DTAR"
        '
        'txtWPC_DTAR
        '
        Me.txtWPC_DTAR.AcceptsReturn = True
        Me.txtWPC_DTAR.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_DTAR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_DTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_DTAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_DTAR.Location = New System.Drawing.Point(72, 40)
        Me.txtWPC_DTAR.MaxLength = 0
        Me.txtWPC_DTAR.Name = "txtWPC_DTAR"
        Me.txtWPC_DTAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_DTAR.Size = New System.Drawing.Size(41, 20)
        Me.txtWPC_DTAR.TabIndex = 81
        '
        'ComboWPC_DTAR
        '
        Me.ComboWPC_DTAR.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWPC_DTAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWPC_DTAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWPC_DTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWPC_DTAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWPC_DTAR.Items.AddRange(New Object() {"00 - Disable Force", "01 - Force Counts", "02 - Force Power"})
        Me.ComboWPC_DTAR.Location = New System.Drawing.Point(8, 16)
        Me.ComboWPC_DTAR.Name = "ComboWPC_DTAR"
        Me.ComboWPC_DTAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWPC_DTAR.Size = New System.Drawing.Size(105, 21)
        Me.ComboWPC_DTAR.TabIndex = 80
        '
        'cmdWPC_DTAR
        '
        Me.cmdWPC_DTAR.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWPC_DTAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWPC_DTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWPC_DTAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWPC_DTAR.Location = New System.Drawing.Point(48, 64)
        Me.cmdWPC_DTAR.Name = "cmdWPC_DTAR"
        Me.cmdWPC_DTAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWPC_DTAR.Size = New System.Drawing.Size(33, 21)
        Me.cmdWPC_DTAR.TabIndex = 79
        Me.cmdWPC_DTAR.Text = "Set"
        Me.cmdWPC_DTAR.UseVisualStyleBackColor = False
        '
        'lblWPC_DTAR
        '
        Me.lblWPC_DTAR.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_DTAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_DTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_DTAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_DTAR.Location = New System.Drawing.Point(40, 43)
        Me.lblWPC_DTAR.Name = "lblWPC_DTAR"
        Me.lblWPC_DTAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_DTAR.Size = New System.Drawing.Size(37, 17)
        Me.lblWPC_DTAR.TabIndex = 82
        Me.lblWPC_DTAR.Text = "Value"
        '
        'frmW_Carrier
        '
        Me.frmW_Carrier.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERMinPwr)
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERMaxPwr)
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERTransPwr)
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERScramCode)
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERChanCode)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERDPDCH)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERDPCCH)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERScranbling)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERChannelization)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERPattern)
        Me.frmW_Carrier.Controls.Add(Me.cmdW_CARRIER)
        Me.frmW_Carrier.Controls.Add(Me.frmW_CARRIERAction)
        Me.frmW_Carrier.Controls.Add(Me.txtW_CARRIERChannel)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERMinPwr)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERMaxPwr)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERTransPwr)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERScramCode)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERChanCode)
        Me.frmW_Carrier.Controls.Add(Me.lblW_CARRIERFreq)
        Me.frmW_Carrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_Carrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_Carrier.Location = New System.Drawing.Point(200, 0)
        Me.frmW_Carrier.Name = "frmW_Carrier"
        Me.frmW_Carrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_Carrier.Size = New System.Drawing.Size(313, 281)
        Me.frmW_Carrier.TabIndex = 41
        Me.frmW_Carrier.TabStop = False
        Me.frmW_Carrier.Text = "W_CARRIER"
        '
        'txtW_CARRIERMinPwr
        '
        Me.txtW_CARRIERMinPwr.AcceptsReturn = True
        Me.txtW_CARRIERMinPwr.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERMinPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERMinPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERMinPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERMinPwr.Location = New System.Drawing.Point(280, 88)
        Me.txtW_CARRIERMinPwr.MaxLength = 0
        Me.txtW_CARRIERMinPwr.Name = "txtW_CARRIERMinPwr"
        Me.txtW_CARRIERMinPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERMinPwr.Size = New System.Drawing.Size(25, 20)
        Me.txtW_CARRIERMinPwr.TabIndex = 76
        '
        'txtW_CARRIERMaxPwr
        '
        Me.txtW_CARRIERMaxPwr.AcceptsReturn = True
        Me.txtW_CARRIERMaxPwr.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERMaxPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERMaxPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERMaxPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERMaxPwr.Location = New System.Drawing.Point(280, 64)
        Me.txtW_CARRIERMaxPwr.MaxLength = 0
        Me.txtW_CARRIERMaxPwr.Name = "txtW_CARRIERMaxPwr"
        Me.txtW_CARRIERMaxPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERMaxPwr.Size = New System.Drawing.Size(25, 20)
        Me.txtW_CARRIERMaxPwr.TabIndex = 74
        '
        'txtW_CARRIERTransPwr
        '
        Me.txtW_CARRIERTransPwr.AcceptsReturn = True
        Me.txtW_CARRIERTransPwr.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERTransPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERTransPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERTransPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERTransPwr.Location = New System.Drawing.Point(280, 40)
        Me.txtW_CARRIERTransPwr.MaxLength = 0
        Me.txtW_CARRIERTransPwr.Name = "txtW_CARRIERTransPwr"
        Me.txtW_CARRIERTransPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERTransPwr.Size = New System.Drawing.Size(25, 20)
        Me.txtW_CARRIERTransPwr.TabIndex = 72
        '
        'txtW_CARRIERScramCode
        '
        Me.txtW_CARRIERScramCode.AcceptsReturn = True
        Me.txtW_CARRIERScramCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERScramCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERScramCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERScramCode.Location = New System.Drawing.Point(256, 112)
        Me.txtW_CARRIERScramCode.MaxLength = 6
        Me.txtW_CARRIERScramCode.Name = "txtW_CARRIERScramCode"
        Me.txtW_CARRIERScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERScramCode.Size = New System.Drawing.Size(49, 20)
        Me.txtW_CARRIERScramCode.TabIndex = 70
        '
        'txtW_CARRIERChanCode
        '
        Me.txtW_CARRIERChanCode.AcceptsReturn = True
        Me.txtW_CARRIERChanCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERChanCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERChanCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERChanCode.Location = New System.Drawing.Point(280, 14)
        Me.txtW_CARRIERChanCode.MaxLength = 2
        Me.txtW_CARRIERChanCode.Name = "txtW_CARRIERChanCode"
        Me.txtW_CARRIERChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERChanCode.Size = New System.Drawing.Size(25, 20)
        Me.txtW_CARRIERChanCode.TabIndex = 68
        '
        'frmW_CARRIERDPDCH
        '
        Me.frmW_CARRIERDPDCH.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERDPDCH.Controls.Add(Me.optW_CARRIERDPDCHSF6)
        Me.frmW_CARRIERDPDCH.Controls.Add(Me.optW_CARRIERDPDCHSF1)
        Me.frmW_CARRIERDPDCH.Controls.Add(Me.optW_CARRIERDPDCHSF0)
        Me.frmW_CARRIERDPDCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERDPDCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERDPDCH.Location = New System.Drawing.Point(96, 184)
        Me.frmW_CARRIERDPDCH.Name = "frmW_CARRIERDPDCH"
        Me.frmW_CARRIERDPDCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERDPDCH.Size = New System.Drawing.Size(89, 67)
        Me.frmW_CARRIERDPDCH.TabIndex = 61
        Me.frmW_CARRIERDPDCH.TabStop = False
        Me.frmW_CARRIERDPDCH.Text = "DPDCH"
        '
        'optW_CARRIERDPDCHSF6
        '
        Me.optW_CARRIERDPDCHSF6.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPDCHSF6.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPDCHSF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPDCHSF6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPDCHSF6.Location = New System.Drawing.Point(4, 48)
        Me.optW_CARRIERDPDCHSF6.Name = "optW_CARRIERDPDCHSF6"
        Me.optW_CARRIERDPDCHSF6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPDCHSF6.Size = New System.Drawing.Size(73, 17)
        Me.optW_CARRIERDPDCHSF6.TabIndex = 67
        Me.optW_CARRIERDPDCHSF6.TabStop = True
        Me.optW_CARRIERDPDCHSF6.Text = "SF4, SF6"
        Me.optW_CARRIERDPDCHSF6.UseVisualStyleBackColor = False
        '
        'optW_CARRIERDPDCHSF1
        '
        Me.optW_CARRIERDPDCHSF1.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPDCHSF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPDCHSF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPDCHSF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPDCHSF1.Location = New System.Drawing.Point(4, 32)
        Me.optW_CARRIERDPDCHSF1.Name = "optW_CARRIERDPDCHSF1"
        Me.optW_CARRIERDPDCHSF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPDCHSF1.Size = New System.Drawing.Size(81, 17)
        Me.optW_CARRIERDPDCHSF1.TabIndex = 66
        Me.optW_CARRIERDPDCHSF1.TabStop = True
        Me.optW_CARRIERDPDCHSF1.Text = "SF128, SF1"
        Me.optW_CARRIERDPDCHSF1.UseVisualStyleBackColor = False
        '
        'optW_CARRIERDPDCHSF0
        '
        Me.optW_CARRIERDPDCHSF0.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPDCHSF0.Checked = True
        Me.optW_CARRIERDPDCHSF0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPDCHSF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPDCHSF0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPDCHSF0.Location = New System.Drawing.Point(4, 16)
        Me.optW_CARRIERDPDCHSF0.Name = "optW_CARRIERDPDCHSF0"
        Me.optW_CARRIERDPDCHSF0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPDCHSF0.Size = New System.Drawing.Size(81, 17)
        Me.optW_CARRIERDPDCHSF0.TabIndex = 65
        Me.optW_CARRIERDPDCHSF0.TabStop = True
        Me.optW_CARRIERDPDCHSF0.Text = "SF256, SF0"
        Me.optW_CARRIERDPDCHSF0.UseVisualStyleBackColor = False
        '
        'frmW_CARRIERDPCCH
        '
        Me.frmW_CARRIERDPCCH.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERDPCCH.Controls.Add(Me.optW_CARRIERDPCCHSF5)
        Me.frmW_CARRIERDPCCH.Controls.Add(Me.optW_CARRIERDPCCHSF1)
        Me.frmW_CARRIERDPCCH.Controls.Add(Me.optW_CARRIERDPCCHSF0)
        Me.frmW_CARRIERDPCCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERDPCCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERDPCCH.Location = New System.Drawing.Point(8, 184)
        Me.frmW_CARRIERDPCCH.Name = "frmW_CARRIERDPCCH"
        Me.frmW_CARRIERDPCCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERDPCCH.Size = New System.Drawing.Size(89, 67)
        Me.frmW_CARRIERDPCCH.TabIndex = 60
        Me.frmW_CARRIERDPCCH.TabStop = False
        Me.frmW_CARRIERDPCCH.Text = "DPCCH"
        '
        'optW_CARRIERDPCCHSF5
        '
        Me.optW_CARRIERDPCCHSF5.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPCCHSF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPCCHSF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPCCHSF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPCCHSF5.Location = New System.Drawing.Point(4, 48)
        Me.optW_CARRIERDPCCHSF5.Name = "optW_CARRIERDPCCHSF5"
        Me.optW_CARRIERDPCCHSF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPCCHSF5.Size = New System.Drawing.Size(81, 17)
        Me.optW_CARRIERDPCCHSF5.TabIndex = 64
        Me.optW_CARRIERDPCCHSF5.TabStop = True
        Me.optW_CARRIERDPCCHSF5.Text = "SF256, SF5"
        Me.optW_CARRIERDPCCHSF5.UseVisualStyleBackColor = False
        '
        'optW_CARRIERDPCCHSF1
        '
        Me.optW_CARRIERDPCCHSF1.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPCCHSF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPCCHSF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPCCHSF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPCCHSF1.Location = New System.Drawing.Point(4, 32)
        Me.optW_CARRIERDPCCHSF1.Name = "optW_CARRIERDPCCHSF1"
        Me.optW_CARRIERDPCCHSF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPCCHSF1.Size = New System.Drawing.Size(81, 17)
        Me.optW_CARRIERDPCCHSF1.TabIndex = 63
        Me.optW_CARRIERDPCCHSF1.TabStop = True
        Me.optW_CARRIERDPCCHSF1.Text = "SF256, SF1"
        Me.optW_CARRIERDPCCHSF1.UseVisualStyleBackColor = False
        '
        'optW_CARRIERDPCCHSF0
        '
        Me.optW_CARRIERDPCCHSF0.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDPCCHSF0.Checked = True
        Me.optW_CARRIERDPCCHSF0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDPCCHSF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDPCCHSF0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDPCCHSF0.Location = New System.Drawing.Point(4, 16)
        Me.optW_CARRIERDPCCHSF0.Name = "optW_CARRIERDPCCHSF0"
        Me.optW_CARRIERDPCCHSF0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDPCCHSF0.Size = New System.Drawing.Size(81, 17)
        Me.optW_CARRIERDPCCHSF0.TabIndex = 62
        Me.optW_CARRIERDPCCHSF0.TabStop = True
        Me.optW_CARRIERDPCCHSF0.Text = "SF256, SF0"
        Me.optW_CARRIERDPCCHSF0.UseVisualStyleBackColor = False
        '
        'frmW_CARRIERScranbling
        '
        Me.frmW_CARRIERScranbling.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERScranbling.Controls.Add(Me.optW_CARRIERScramShort)
        Me.frmW_CARRIERScranbling.Controls.Add(Me.optW_CARRIERScramLong)
        Me.frmW_CARRIERScranbling.Controls.Add(Me.optW_CARRIERScramDisable)
        Me.frmW_CARRIERScranbling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERScranbling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERScranbling.Location = New System.Drawing.Point(88, 96)
        Me.frmW_CARRIERScranbling.Name = "frmW_CARRIERScranbling"
        Me.frmW_CARRIERScranbling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERScranbling.Size = New System.Drawing.Size(73, 67)
        Me.frmW_CARRIERScranbling.TabIndex = 56
        Me.frmW_CARRIERScranbling.TabStop = False
        Me.frmW_CARRIERScranbling.Text = "Scrambling"
        '
        'optW_CARRIERScramShort
        '
        Me.optW_CARRIERScramShort.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERScramShort.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERScramShort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERScramShort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERScramShort.Location = New System.Drawing.Point(8, 48)
        Me.optW_CARRIERScramShort.Name = "optW_CARRIERScramShort"
        Me.optW_CARRIERScramShort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERScramShort.Size = New System.Drawing.Size(57, 17)
        Me.optW_CARRIERScramShort.TabIndex = 59
        Me.optW_CARRIERScramShort.TabStop = True
        Me.optW_CARRIERScramShort.Text = "Short"
        Me.optW_CARRIERScramShort.UseVisualStyleBackColor = False
        '
        'optW_CARRIERScramLong
        '
        Me.optW_CARRIERScramLong.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERScramLong.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERScramLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERScramLong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERScramLong.Location = New System.Drawing.Point(8, 32)
        Me.optW_CARRIERScramLong.Name = "optW_CARRIERScramLong"
        Me.optW_CARRIERScramLong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERScramLong.Size = New System.Drawing.Size(57, 17)
        Me.optW_CARRIERScramLong.TabIndex = 58
        Me.optW_CARRIERScramLong.TabStop = True
        Me.optW_CARRIERScramLong.Text = "Long"
        Me.optW_CARRIERScramLong.UseVisualStyleBackColor = False
        '
        'optW_CARRIERScramDisable
        '
        Me.optW_CARRIERScramDisable.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERScramDisable.Checked = True
        Me.optW_CARRIERScramDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERScramDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERScramDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERScramDisable.Location = New System.Drawing.Point(8, 16)
        Me.optW_CARRIERScramDisable.Name = "optW_CARRIERScramDisable"
        Me.optW_CARRIERScramDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERScramDisable.Size = New System.Drawing.Size(60, 17)
        Me.optW_CARRIERScramDisable.TabIndex = 57
        Me.optW_CARRIERScramDisable.TabStop = True
        Me.optW_CARRIERScramDisable.Text = "Disable"
        Me.optW_CARRIERScramDisable.UseVisualStyleBackColor = False
        '
        'frmW_CARRIERChannelization
        '
        Me.frmW_CARRIERChannelization.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERChannelization.Controls.Add(Me.optW_CARRIERChannelizationEnable)
        Me.frmW_CARRIERChannelization.Controls.Add(Me.optW_CARRIERChannelizationDisable)
        Me.frmW_CARRIERChannelization.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERChannelization.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERChannelization.Location = New System.Drawing.Point(80, 40)
        Me.frmW_CARRIERChannelization.Name = "frmW_CARRIERChannelization"
        Me.frmW_CARRIERChannelization.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERChannelization.Size = New System.Drawing.Size(92, 54)
        Me.frmW_CARRIERChannelization.TabIndex = 53
        Me.frmW_CARRIERChannelization.TabStop = False
        Me.frmW_CARRIERChannelization.Text = "Channelization"
        '
        'optW_CARRIERChannelizationEnable
        '
        Me.optW_CARRIERChannelizationEnable.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERChannelizationEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERChannelizationEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERChannelizationEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERChannelizationEnable.Location = New System.Drawing.Point(16, 32)
        Me.optW_CARRIERChannelizationEnable.Name = "optW_CARRIERChannelizationEnable"
        Me.optW_CARRIERChannelizationEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERChannelizationEnable.Size = New System.Drawing.Size(65, 17)
        Me.optW_CARRIERChannelizationEnable.TabIndex = 55
        Me.optW_CARRIERChannelizationEnable.TabStop = True
        Me.optW_CARRIERChannelizationEnable.Text = "Enable"
        Me.optW_CARRIERChannelizationEnable.UseVisualStyleBackColor = False
        '
        'optW_CARRIERChannelizationDisable
        '
        Me.optW_CARRIERChannelizationDisable.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERChannelizationDisable.Checked = True
        Me.optW_CARRIERChannelizationDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERChannelizationDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERChannelizationDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERChannelizationDisable.Location = New System.Drawing.Point(16, 14)
        Me.optW_CARRIERChannelizationDisable.Name = "optW_CARRIERChannelizationDisable"
        Me.optW_CARRIERChannelizationDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERChannelizationDisable.Size = New System.Drawing.Size(65, 17)
        Me.optW_CARRIERChannelizationDisable.TabIndex = 54
        Me.optW_CARRIERChannelizationDisable.TabStop = True
        Me.optW_CARRIERChannelizationDisable.Text = "Disable"
        Me.optW_CARRIERChannelizationDisable.UseVisualStyleBackColor = False
        '
        'frmW_CARRIERPattern
        '
        Me.frmW_CARRIERPattern.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERPattern.Controls.Add(Me.optW_CARRIERDataPN15)
        Me.frmW_CARRIERPattern.Controls.Add(Me.optW_CARRIERDataPN9)
        Me.frmW_CARRIERPattern.Controls.Add(Me.optW_CARRIERData1)
        Me.frmW_CARRIERPattern.Controls.Add(Me.optW_CARRIERData0)
        Me.frmW_CARRIERPattern.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERPattern.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERPattern.Location = New System.Drawing.Point(8, 96)
        Me.frmW_CARRIERPattern.Name = "frmW_CARRIERPattern"
        Me.frmW_CARRIERPattern.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERPattern.Size = New System.Drawing.Size(81, 86)
        Me.frmW_CARRIERPattern.TabIndex = 48
        Me.frmW_CARRIERPattern.TabStop = False
        Me.frmW_CARRIERPattern.Text = "Data Pattern"
        '
        'optW_CARRIERDataPN15
        '
        Me.optW_CARRIERDataPN15.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDataPN15.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDataPN15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDataPN15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDataPN15.Location = New System.Drawing.Point(8, 64)
        Me.optW_CARRIERDataPN15.Name = "optW_CARRIERDataPN15"
        Me.optW_CARRIERDataPN15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDataPN15.Size = New System.Drawing.Size(65, 17)
        Me.optW_CARRIERDataPN15.TabIndex = 52
        Me.optW_CARRIERDataPN15.TabStop = True
        Me.optW_CARRIERDataPN15.Text = "PN 15"
        Me.optW_CARRIERDataPN15.UseVisualStyleBackColor = False
        '
        'optW_CARRIERDataPN9
        '
        Me.optW_CARRIERDataPN9.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERDataPN9.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERDataPN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERDataPN9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERDataPN9.Location = New System.Drawing.Point(8, 48)
        Me.optW_CARRIERDataPN9.Name = "optW_CARRIERDataPN9"
        Me.optW_CARRIERDataPN9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERDataPN9.Size = New System.Drawing.Size(65, 17)
        Me.optW_CARRIERDataPN9.TabIndex = 51
        Me.optW_CARRIERDataPN9.TabStop = True
        Me.optW_CARRIERDataPN9.Text = "PN 9"
        Me.optW_CARRIERDataPN9.UseVisualStyleBackColor = False
        '
        'optW_CARRIERData1
        '
        Me.optW_CARRIERData1.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERData1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERData1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERData1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERData1.Location = New System.Drawing.Point(8, 31)
        Me.optW_CARRIERData1.Name = "optW_CARRIERData1"
        Me.optW_CARRIERData1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERData1.Size = New System.Drawing.Size(65, 20)
        Me.optW_CARRIERData1.TabIndex = 50
        Me.optW_CARRIERData1.TabStop = True
        Me.optW_CARRIERData1.Text = "All 1's"
        Me.optW_CARRIERData1.UseVisualStyleBackColor = False
        '
        'optW_CARRIERData0
        '
        Me.optW_CARRIERData0.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERData0.Checked = True
        Me.optW_CARRIERData0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERData0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERData0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERData0.Location = New System.Drawing.Point(8, 16)
        Me.optW_CARRIERData0.Name = "optW_CARRIERData0"
        Me.optW_CARRIERData0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERData0.Size = New System.Drawing.Size(65, 17)
        Me.optW_CARRIERData0.TabIndex = 49
        Me.optW_CARRIERData0.TabStop = True
        Me.optW_CARRIERData0.Text = "All 0's"
        Me.optW_CARRIERData0.UseVisualStyleBackColor = False
        '
        'cmdW_CARRIER
        '
        Me.cmdW_CARRIER.BackColor = System.Drawing.SystemColors.Control
        Me.cmdW_CARRIER.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdW_CARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdW_CARRIER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdW_CARRIER.Location = New System.Drawing.Point(216, 152)
        Me.cmdW_CARRIER.Name = "cmdW_CARRIER"
        Me.cmdW_CARRIER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdW_CARRIER.Size = New System.Drawing.Size(33, 21)
        Me.cmdW_CARRIER.TabIndex = 47
        Me.cmdW_CARRIER.Text = "Set "
        Me.cmdW_CARRIER.UseVisualStyleBackColor = False
        '
        'frmW_CARRIERAction
        '
        Me.frmW_CARRIERAction.BackColor = System.Drawing.SystemColors.Control
        Me.frmW_CARRIERAction.Controls.Add(Me.optW_CARRIERActionDisable)
        Me.frmW_CARRIERAction.Controls.Add(Me.optW_CARRIERActionEnable)
        Me.frmW_CARRIERAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmW_CARRIERAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmW_CARRIERAction.Location = New System.Drawing.Point(8, 40)
        Me.frmW_CARRIERAction.Name = "frmW_CARRIERAction"
        Me.frmW_CARRIERAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmW_CARRIERAction.Size = New System.Drawing.Size(73, 54)
        Me.frmW_CARRIERAction.TabIndex = 44
        Me.frmW_CARRIERAction.TabStop = False
        Me.frmW_CARRIERAction.Text = "Action"
        '
        'optW_CARRIERActionDisable
        '
        Me.optW_CARRIERActionDisable.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERActionDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERActionDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERActionDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERActionDisable.Location = New System.Drawing.Point(8, 32)
        Me.optW_CARRIERActionDisable.Name = "optW_CARRIERActionDisable"
        Me.optW_CARRIERActionDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERActionDisable.Size = New System.Drawing.Size(60, 17)
        Me.optW_CARRIERActionDisable.TabIndex = 46
        Me.optW_CARRIERActionDisable.TabStop = True
        Me.optW_CARRIERActionDisable.Text = "Disable"
        Me.optW_CARRIERActionDisable.UseVisualStyleBackColor = False
        '
        'optW_CARRIERActionEnable
        '
        Me.optW_CARRIERActionEnable.BackColor = System.Drawing.SystemColors.Control
        Me.optW_CARRIERActionEnable.Checked = True
        Me.optW_CARRIERActionEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW_CARRIERActionEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW_CARRIERActionEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW_CARRIERActionEnable.Location = New System.Drawing.Point(8, 16)
        Me.optW_CARRIERActionEnable.Name = "optW_CARRIERActionEnable"
        Me.optW_CARRIERActionEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW_CARRIERActionEnable.Size = New System.Drawing.Size(60, 17)
        Me.optW_CARRIERActionEnable.TabIndex = 45
        Me.optW_CARRIERActionEnable.TabStop = True
        Me.optW_CARRIERActionEnable.Text = "Enable"
        Me.optW_CARRIERActionEnable.UseVisualStyleBackColor = False
        '
        'txtW_CARRIERChannel
        '
        Me.txtW_CARRIERChannel.AcceptsReturn = True
        Me.txtW_CARRIERChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtW_CARRIERChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtW_CARRIERChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW_CARRIERChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtW_CARRIERChannel.Location = New System.Drawing.Point(80, 16)
        Me.txtW_CARRIERChannel.MaxLength = 0
        Me.txtW_CARRIERChannel.Name = "txtW_CARRIERChannel"
        Me.txtW_CARRIERChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtW_CARRIERChannel.Size = New System.Drawing.Size(41, 20)
        Me.txtW_CARRIERChannel.TabIndex = 42
        '
        'lblW_CARRIERMinPwr
        '
        Me.lblW_CARRIERMinPwr.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERMinPwr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERMinPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERMinPwr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERMinPwr.Location = New System.Drawing.Point(195, 90)
        Me.lblW_CARRIERMinPwr.Name = "lblW_CARRIERMinPwr"
        Me.lblW_CARRIERMinPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERMinPwr.Size = New System.Drawing.Size(90, 17)
        Me.lblW_CARRIERMinPwr.TabIndex = 77
        Me.lblW_CARRIERMinPwr.Text = "Min Power (dBm)"
        '
        'lblW_CARRIERMaxPwr
        '
        Me.lblW_CARRIERMaxPwr.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERMaxPwr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERMaxPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERMaxPwr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERMaxPwr.Location = New System.Drawing.Point(192, 66)
        Me.lblW_CARRIERMaxPwr.Name = "lblW_CARRIERMaxPwr"
        Me.lblW_CARRIERMaxPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERMaxPwr.Size = New System.Drawing.Size(90, 17)
        Me.lblW_CARRIERMaxPwr.TabIndex = 75
        Me.lblW_CARRIERMaxPwr.Text = "Max Power (dBm)"
        '
        'lblW_CARRIERTransPwr
        '
        Me.lblW_CARRIERTransPwr.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERTransPwr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERTransPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERTransPwr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERTransPwr.Location = New System.Drawing.Point(173, 42)
        Me.lblW_CARRIERTransPwr.Name = "lblW_CARRIERTransPwr"
        Me.lblW_CARRIERTransPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERTransPwr.Size = New System.Drawing.Size(111, 17)
        Me.lblW_CARRIERTransPwr.TabIndex = 73
        Me.lblW_CARRIERTransPwr.Text = "Transmit Power (dBm)"
        '
        'lblW_CARRIERScramCode
        '
        Me.lblW_CARRIERScramCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERScramCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERScramCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERScramCode.Location = New System.Drawing.Point(167, 114)
        Me.lblW_CARRIERScramCode.Name = "lblW_CARRIERScramCode"
        Me.lblW_CARRIERScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERScramCode.Size = New System.Drawing.Size(92, 17)
        Me.lblW_CARRIERScramCode.TabIndex = 71
        Me.lblW_CARRIERScramCode.Text = "Scram Code (Hex)"
        '
        'lblW_CARRIERChanCode
        '
        Me.lblW_CARRIERChanCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERChanCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERChanCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERChanCode.Location = New System.Drawing.Point(152, 16)
        Me.lblW_CARRIERChanCode.Name = "lblW_CARRIERChanCode"
        Me.lblW_CARRIERChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERChanCode.Size = New System.Drawing.Size(132, 17)
        Me.lblW_CARRIERChanCode.TabIndex = 69
        Me.lblW_CARRIERChanCode.Text = "Channelization Code (Hex)"
        '
        'lblW_CARRIERFreq
        '
        Me.lblW_CARRIERFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblW_CARRIERFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_CARRIERFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_CARRIERFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_CARRIERFreq.Location = New System.Drawing.Point(8, 16)
        Me.lblW_CARRIERFreq.Name = "lblW_CARRIERFreq"
        Me.lblW_CARRIERFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_CARRIERFreq.Size = New System.Drawing.Size(70, 17)
        Me.lblW_CARRIERFreq.TabIndex = 43
        Me.lblW_CARRIERFreq.Text = "Freq ID (Dec)"
        '
        'frmWSCMP
        '
        Me.frmWSCMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmWSCMP.Controls.Add(Me.cmdWSCMPStop)
        Me.frmWSCMP.Controls.Add(Me.txtWSCMPAFCDAC)
        Me.frmWSCMP.Controls.Add(Me.txtWSCMPResponse)
        Me.frmWSCMP.Controls.Add(Me.cmdWSCMPStart)
        Me.frmWSCMP.Controls.Add(Me.txtWSCMPFreq)
        Me.frmWSCMP.Controls.Add(Me.lblWSCMPAFCDAC)
        Me.frmWSCMP.Controls.Add(Me.lblWSCMPResponse)
        Me.frmWSCMP.Controls.Add(Me.lblWSCMPFreq)
        Me.frmWSCMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWSCMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWSCMP.Location = New System.Drawing.Point(8, 0)
        Me.frmWSCMP.Name = "frmWSCMP"
        Me.frmWSCMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWSCMP.Size = New System.Drawing.Size(185, 145)
        Me.frmWSCMP.TabIndex = 35
        Me.frmWSCMP.TabStop = False
        Me.frmWSCMP.Text = "WSCMP"
        '
        'cmdWSCMPStop
        '
        Me.cmdWSCMPStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWSCMPStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWSCMPStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWSCMPStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWSCMPStop.Location = New System.Drawing.Point(72, 40)
        Me.cmdWSCMPStop.Name = "cmdWSCMPStop"
        Me.cmdWSCMPStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWSCMPStop.Size = New System.Drawing.Size(41, 21)
        Me.cmdWSCMPStop.TabIndex = 136
        Me.cmdWSCMPStop.Text = "Stop"
        Me.cmdWSCMPStop.UseVisualStyleBackColor = False
        '
        'txtWSCMPAFCDAC
        '
        Me.txtWSCMPAFCDAC.AcceptsReturn = True
        Me.txtWSCMPAFCDAC.BackColor = System.Drawing.SystemColors.Window
        Me.txtWSCMPAFCDAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWSCMPAFCDAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWSCMPAFCDAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWSCMPAFCDAC.Location = New System.Drawing.Point(96, 104)
        Me.txtWSCMPAFCDAC.MaxLength = 0
        Me.txtWSCMPAFCDAC.Name = "txtWSCMPAFCDAC"
        Me.txtWSCMPAFCDAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWSCMPAFCDAC.Size = New System.Drawing.Size(41, 20)
        Me.txtWSCMPAFCDAC.TabIndex = 134
        '
        'txtWSCMPResponse
        '
        Me.txtWSCMPResponse.AcceptsReturn = True
        Me.txtWSCMPResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtWSCMPResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWSCMPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWSCMPResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWSCMPResponse.Location = New System.Drawing.Point(112, 80)
        Me.txtWSCMPResponse.MaxLength = 0
        Me.txtWSCMPResponse.Name = "txtWSCMPResponse"
        Me.txtWSCMPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWSCMPResponse.Size = New System.Drawing.Size(25, 20)
        Me.txtWSCMPResponse.TabIndex = 39
        '
        'cmdWSCMPStart
        '
        Me.cmdWSCMPStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWSCMPStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWSCMPStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWSCMPStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWSCMPStart.Location = New System.Drawing.Point(24, 40)
        Me.cmdWSCMPStart.Name = "cmdWSCMPStart"
        Me.cmdWSCMPStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWSCMPStart.Size = New System.Drawing.Size(41, 21)
        Me.cmdWSCMPStart.TabIndex = 38
        Me.cmdWSCMPStart.Text = "Start"
        Me.cmdWSCMPStart.UseVisualStyleBackColor = False
        '
        'txtWSCMPFreq
        '
        Me.txtWSCMPFreq.AcceptsReturn = True
        Me.txtWSCMPFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtWSCMPFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWSCMPFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWSCMPFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWSCMPFreq.Location = New System.Drawing.Point(77, 14)
        Me.txtWSCMPFreq.MaxLength = 0
        Me.txtWSCMPFreq.Name = "txtWSCMPFreq"
        Me.txtWSCMPFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWSCMPFreq.Size = New System.Drawing.Size(41, 20)
        Me.txtWSCMPFreq.TabIndex = 36
        '
        'lblWSCMPAFCDAC
        '
        Me.lblWSCMPAFCDAC.BackColor = System.Drawing.SystemColors.Control
        Me.lblWSCMPAFCDAC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWSCMPAFCDAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWSCMPAFCDAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWSCMPAFCDAC.Location = New System.Drawing.Point(40, 104)
        Me.lblWSCMPAFCDAC.Name = "lblWSCMPAFCDAC"
        Me.lblWSCMPAFCDAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWSCMPAFCDAC.Size = New System.Drawing.Size(55, 17)
        Me.lblWSCMPAFCDAC.TabIndex = 135
        Me.lblWSCMPAFCDAC.Text = "AFC DAC:"
        '
        'lblWSCMPResponse
        '
        Me.lblWSCMPResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblWSCMPResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWSCMPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWSCMPResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWSCMPResponse.Location = New System.Drawing.Point(56, 80)
        Me.lblWSCMPResponse.Name = "lblWSCMPResponse"
        Me.lblWSCMPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWSCMPResponse.Size = New System.Drawing.Size(60, 17)
        Me.lblWSCMPResponse.TabIndex = 40
        Me.lblWSCMPResponse.Text = "Response:"
        '
        'lblWSCMPFreq
        '
        Me.lblWSCMPFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblWSCMPFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWSCMPFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWSCMPFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWSCMPFreq.Location = New System.Drawing.Point(8, 17)
        Me.lblWSCMPFreq.Name = "lblWSCMPFreq"
        Me.lblWSCMPFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWSCMPFreq.Size = New System.Drawing.Size(70, 17)
        Me.lblWSCMPFreq.TabIndex = 37
        Me.lblWSCMPFreq.Text = "Freq ID (Dec)"
        '
        'frmRQBER
        '
        Me.frmRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.frmRQBER.Controls.Add(Me.txtRQBERBitsInErrorPercent)
        Me.frmRQBER.Controls.Add(Me.txtRQBERBitsCollected)
        Me.frmRQBER.Controls.Add(Me.txtRQBERFramesInErrorPercent)
        Me.frmRQBER.Controls.Add(Me.cmdRQBERPollOff)
        Me.frmRQBER.Controls.Add(Me.cmdRQBERPollOn)
        Me.frmRQBER.Controls.Add(Me.cmdRQBER)
        Me.frmRQBER.Controls.Add(Me.txtRQBERBits)
        Me.frmRQBER.Controls.Add(Me.txtRQBERFramesError)
        Me.frmRQBER.Controls.Add(Me.txtRQBERFramesCollected)
        Me.frmRQBER.Controls.Add(Me.lblRQBERBitsInErrorPercent)
        Me.frmRQBER.Controls.Add(Me.lblRQBERBitsCollected)
        Me.frmRQBER.Controls.Add(Me.lblRQBERFramesInErrorPercent)
        Me.frmRQBER.Controls.Add(Me.lblRQBERBits)
        Me.frmRQBER.Controls.Add(Me.lblRQBERFramesError)
        Me.frmRQBER.Controls.Add(Me.lblRQBERFramesCollected)
        Me.frmRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRQBER.Location = New System.Drawing.Point(368, 288)
        Me.frmRQBER.Name = "frmRQBER"
        Me.frmRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQBER.Size = New System.Drawing.Size(177, 216)
        Me.frmRQBER.TabIndex = 27
        Me.frmRQBER.TabStop = False
        Me.frmRQBER.Text = "RQBER"
        '
        'txtRQBERBitsInErrorPercent
        '
        Me.txtRQBERBitsInErrorPercent.AcceptsReturn = True
        Me.txtRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 136)
        Me.txtRQBERBitsInErrorPercent.MaxLength = 0
        Me.txtRQBERBitsInErrorPercent.Name = "txtRQBERBitsInErrorPercent"
        Me.txtRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERBitsInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERBitsInErrorPercent.TabIndex = 143
        Me.txtRQBERBitsInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRQBERBitsCollected
        '
        Me.txtRQBERBitsCollected.AcceptsReturn = True
        Me.txtRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERBitsCollected.Location = New System.Drawing.Point(8, 112)
        Me.txtRQBERBitsCollected.MaxLength = 0
        Me.txtRQBERBitsCollected.Name = "txtRQBERBitsCollected"
        Me.txtRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERBitsCollected.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERBitsCollected.TabIndex = 141
        Me.txtRQBERBitsCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRQBERFramesInErrorPercent
        '
        Me.txtRQBERFramesInErrorPercent.AcceptsReturn = True
        Me.txtRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERFramesInErrorPercent.Location = New System.Drawing.Point(88, 56)
        Me.txtRQBERFramesInErrorPercent.MaxLength = 0
        Me.txtRQBERFramesInErrorPercent.Name = "txtRQBERFramesInErrorPercent"
        Me.txtRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERFramesInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERFramesInErrorPercent.TabIndex = 139
        Me.txtRQBERFramesInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdRQBERPollOff
        '
        Me.cmdRQBERPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQBERPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQBERPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQBERPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQBERPollOff.Location = New System.Drawing.Point(80, 192)
        Me.cmdRQBERPollOff.Name = "cmdRQBERPollOff"
        Me.cmdRQBERPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQBERPollOff.Size = New System.Drawing.Size(57, 21)
        Me.cmdRQBERPollOff.TabIndex = 138
        Me.cmdRQBERPollOff.Text = "Stop Poll "
        Me.cmdRQBERPollOff.UseVisualStyleBackColor = False
        '
        'cmdRQBERPollOn
        '
        Me.cmdRQBERPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQBERPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQBERPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQBERPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQBERPollOn.Location = New System.Drawing.Point(80, 172)
        Me.cmdRQBERPollOn.Name = "cmdRQBERPollOn"
        Me.cmdRQBERPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQBERPollOn.Size = New System.Drawing.Size(57, 21)
        Me.cmdRQBERPollOn.TabIndex = 137
        Me.cmdRQBERPollOn.Text = "Start Poll "
        Me.cmdRQBERPollOn.UseVisualStyleBackColor = False
        '
        'cmdRQBER
        '
        Me.cmdRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQBER.Location = New System.Drawing.Point(8, 184)
        Me.cmdRQBER.Name = "cmdRQBER"
        Me.cmdRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQBER.Size = New System.Drawing.Size(64, 21)
        Me.cmdRQBER.TabIndex = 31
        Me.cmdRQBER.Text = "Get Single "
        Me.cmdRQBER.UseVisualStyleBackColor = False
        '
        'txtRQBERBits
        '
        Me.txtRQBERBits.AcceptsReturn = True
        Me.txtRQBERBits.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERBits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERBits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERBits.Location = New System.Drawing.Point(8, 149)
        Me.txtRQBERBits.MaxLength = 0
        Me.txtRQBERBits.Name = "txtRQBERBits"
        Me.txtRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERBits.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERBits.TabIndex = 30
        Me.txtRQBERBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRQBERFramesError
        '
        Me.txtRQBERFramesError.AcceptsReturn = True
        Me.txtRQBERFramesError.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERFramesError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERFramesError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERFramesError.Location = New System.Drawing.Point(8, 70)
        Me.txtRQBERFramesError.MaxLength = 0
        Me.txtRQBERFramesError.Name = "txtRQBERFramesError"
        Me.txtRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERFramesError.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERFramesError.TabIndex = 29
        Me.txtRQBERFramesError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRQBERFramesCollected
        '
        Me.txtRQBERFramesCollected.AcceptsReturn = True
        Me.txtRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQBERFramesCollected.Location = New System.Drawing.Point(8, 32)
        Me.txtRQBERFramesCollected.MaxLength = 0
        Me.txtRQBERFramesCollected.Name = "txtRQBERFramesCollected"
        Me.txtRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQBERFramesCollected.Size = New System.Drawing.Size(57, 20)
        Me.txtRQBERFramesCollected.TabIndex = 28
        Me.txtRQBERFramesCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRQBERBitsInErrorPercent
        '
        Me.lblRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 120)
        Me.lblRQBERBitsInErrorPercent.Name = "lblRQBERBitsInErrorPercent"
        Me.lblRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERBitsInErrorPercent.Size = New System.Drawing.Size(72, 17)
        Me.lblRQBERBitsInErrorPercent.TabIndex = 144
        Me.lblRQBERBitsInErrorPercent.Text = "Bits in Error %"
        '
        'lblRQBERBitsCollected
        '
        Me.lblRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERBitsCollected.Location = New System.Drawing.Point(8, 96)
        Me.lblRQBERBitsCollected.Name = "lblRQBERBitsCollected"
        Me.lblRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERBitsCollected.Size = New System.Drawing.Size(72, 17)
        Me.lblRQBERBitsCollected.TabIndex = 142
        Me.lblRQBERBitsCollected.Text = "Bits Collected"
        '
        'lblRQBERFramesInErrorPercent
        '
        Me.lblRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERFramesInErrorPercent.Location = New System.Drawing.Point(82, 40)
        Me.lblRQBERFramesInErrorPercent.Name = "lblRQBERFramesInErrorPercent"
        Me.lblRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERFramesInErrorPercent.Size = New System.Drawing.Size(90, 17)
        Me.lblRQBERFramesInErrorPercent.TabIndex = 140
        Me.lblRQBERFramesInErrorPercent.Text = "Frames in Error %"
        '
        'lblRQBERBits
        '
        Me.lblRQBERBits.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERBits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERBits.Location = New System.Drawing.Point(8, 133)
        Me.lblRQBERBits.Name = "lblRQBERBits"
        Me.lblRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERBits.Size = New System.Drawing.Size(64, 17)
        Me.lblRQBERBits.TabIndex = 34
        Me.lblRQBERBits.Text = "Bits in Error"
        '
        'lblRQBERFramesError
        '
        Me.lblRQBERFramesError.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERFramesError.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERFramesError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERFramesError.Location = New System.Drawing.Point(8, 54)
        Me.lblRQBERFramesError.Name = "lblRQBERFramesError"
        Me.lblRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERFramesError.Size = New System.Drawing.Size(80, 17)
        Me.lblRQBERFramesError.TabIndex = 33
        Me.lblRQBERFramesError.Text = "Frames in Error"
        '
        'lblRQBERFramesCollected
        '
        Me.lblRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQBERFramesCollected.Location = New System.Drawing.Point(8, 16)
        Me.lblRQBERFramesCollected.Name = "lblRQBERFramesCollected"
        Me.lblRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQBERFramesCollected.Size = New System.Drawing.Size(88, 17)
        Me.lblRQBERFramesCollected.TabIndex = 32
        Me.lblRQBERFramesCollected.Text = "Frames Collected"
        '
        'frmWLOAD_SYN
        '
        Me.frmWLOAD_SYN.BackColor = System.Drawing.SystemColors.Control
        Me.frmWLOAD_SYN.Controls.Add(Me.txtTxFreq)
        Me.frmWLOAD_SYN.Controls.Add(Me.txtRxFreq)
        Me.frmWLOAD_SYN.Controls.Add(Me.lblTxFreq)
        Me.frmWLOAD_SYN.Controls.Add(Me.lblRxFreq)
        Me.frmWLOAD_SYN.Controls.Add(Me.cmdWLOAD_SYN)
        Me.frmWLOAD_SYN.Controls.Add(Me.txtWLOAD_SYNTX)
        Me.frmWLOAD_SYN.Controls.Add(Me.txtWLOAD_SYNRX)
        Me.frmWLOAD_SYN.Controls.Add(Me.lblWLOAD_SYNTX)
        Me.frmWLOAD_SYN.Controls.Add(Me.lblWLOAD_SYNRX)
        Me.frmWLOAD_SYN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWLOAD_SYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWLOAD_SYN.Location = New System.Drawing.Point(8, 336)
        Me.frmWLOAD_SYN.Name = "frmWLOAD_SYN"
        Me.frmWLOAD_SYN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWLOAD_SYN.Size = New System.Drawing.Size(185, 136)
        Me.frmWLOAD_SYN.TabIndex = 21
        Me.frmWLOAD_SYN.TabStop = False
        Me.frmWLOAD_SYN.Text = "WLOAD_SYN"
        '
        'txtTxFreq
        '
        Me.txtTxFreq.AcceptsReturn = True
        Me.txtTxFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtTxFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTxFreq.Enabled = False
        Me.txtTxFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTxFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTxFreq.Location = New System.Drawing.Point(104, 112)
        Me.txtTxFreq.MaxLength = 0
        Me.txtTxFreq.Name = "txtTxFreq"
        Me.txtTxFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTxFreq.Size = New System.Drawing.Size(65, 20)
        Me.txtTxFreq.TabIndex = 28
        '
        'txtRxFreq
        '
        Me.txtRxFreq.AcceptsReturn = True
        Me.txtRxFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxFreq.Enabled = False
        Me.txtRxFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxFreq.Location = New System.Drawing.Point(104, 88)
        Me.txtRxFreq.MaxLength = 0
        Me.txtRxFreq.Name = "txtRxFreq"
        Me.txtRxFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxFreq.Size = New System.Drawing.Size(65, 20)
        Me.txtRxFreq.TabIndex = 27
        '
        'lblTxFreq
        '
        Me.lblTxFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxFreq.Enabled = False
        Me.lblTxFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxFreq.Location = New System.Drawing.Point(24, 112)
        Me.lblTxFreq.Name = "lblTxFreq"
        Me.lblTxFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxFreq.Size = New System.Drawing.Size(72, 17)
        Me.lblTxFreq.TabIndex = 30
        Me.lblTxFreq.Text = "Tx Freq"
        Me.lblTxFreq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRxFreq
        '
        Me.lblRxFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxFreq.Enabled = False
        Me.lblRxFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxFreq.Location = New System.Drawing.Point(24, 88)
        Me.lblRxFreq.Name = "lblRxFreq"
        Me.lblRxFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxFreq.Size = New System.Drawing.Size(72, 17)
        Me.lblRxFreq.TabIndex = 29
        Me.lblRxFreq.Text = "Rx Freq"
        Me.lblRxFreq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdWLOAD_SYN
        '
        Me.cmdWLOAD_SYN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWLOAD_SYN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWLOAD_SYN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWLOAD_SYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWLOAD_SYN.Location = New System.Drawing.Point(48, 64)
        Me.cmdWLOAD_SYN.Name = "cmdWLOAD_SYN"
        Me.cmdWLOAD_SYN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWLOAD_SYN.Size = New System.Drawing.Size(33, 21)
        Me.cmdWLOAD_SYN.TabIndex = 24
        Me.cmdWLOAD_SYN.Text = "Set "
        Me.cmdWLOAD_SYN.UseVisualStyleBackColor = False
        '
        'txtWLOAD_SYNTX
        '
        Me.txtWLOAD_SYNTX.AcceptsReturn = True
        Me.txtWLOAD_SYNTX.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLOAD_SYNTX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLOAD_SYNTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLOAD_SYNTX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLOAD_SYNTX.Location = New System.Drawing.Point(96, 40)
        Me.txtWLOAD_SYNTX.MaxLength = 0
        Me.txtWLOAD_SYNTX.Name = "txtWLOAD_SYNTX"
        Me.txtWLOAD_SYNTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLOAD_SYNTX.Size = New System.Drawing.Size(65, 20)
        Me.txtWLOAD_SYNTX.TabIndex = 23
        '
        'txtWLOAD_SYNRX
        '
        Me.txtWLOAD_SYNRX.AcceptsReturn = True
        Me.txtWLOAD_SYNRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLOAD_SYNRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLOAD_SYNRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLOAD_SYNRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLOAD_SYNRX.Location = New System.Drawing.Point(96, 16)
        Me.txtWLOAD_SYNRX.MaxLength = 0
        Me.txtWLOAD_SYNRX.Name = "txtWLOAD_SYNRX"
        Me.txtWLOAD_SYNRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLOAD_SYNRX.Size = New System.Drawing.Size(65, 20)
        Me.txtWLOAD_SYNRX.TabIndex = 22
        '
        'lblWLOAD_SYNTX
        '
        Me.lblWLOAD_SYNTX.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLOAD_SYNTX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLOAD_SYNTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLOAD_SYNTX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLOAD_SYNTX.Location = New System.Drawing.Point(8, 40)
        Me.lblWLOAD_SYNTX.Name = "lblWLOAD_SYNTX"
        Me.lblWLOAD_SYNTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLOAD_SYNTX.Size = New System.Drawing.Size(89, 17)
        Me.lblWLOAD_SYNTX.TabIndex = 26
        Me.lblWLOAD_SYNTX.Text = "Tx Freq ID (Dec)"
        '
        'lblWLOAD_SYNRX
        '
        Me.lblWLOAD_SYNRX.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLOAD_SYNRX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLOAD_SYNRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLOAD_SYNRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLOAD_SYNRX.Location = New System.Drawing.Point(8, 18)
        Me.lblWLOAD_SYNRX.Name = "lblWLOAD_SYNRX"
        Me.lblWLOAD_SYNRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLOAD_SYNRX.Size = New System.Drawing.Size(89, 17)
        Me.lblWLOAD_SYNRX.TabIndex = 25
        Me.lblWLOAD_SYNRX.Text = "Rx Freq ID (Dec)"
        '
        'frmWPC_VAR
        '
        Me.frmWPC_VAR.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPC_VAR.Controls.Add(Me.optWPC_VARWrite)
        Me.frmWPC_VAR.Controls.Add(Me.optWPC_VARRead)
        Me.frmWPC_VAR.Controls.Add(Me.ComboWPC_VAR)
        Me.frmWPC_VAR.Controls.Add(Me.txtWPC_VARReadValues)
        Me.frmWPC_VAR.Controls.Add(Me.cmdWPC_VAR)
        Me.frmWPC_VAR.Controls.Add(Me.txtWPC_VARForce)
        Me.frmWPC_VAR.Controls.Add(Me.txtWPC_VARWrite)
        Me.frmWPC_VAR.Controls.Add(Me.txtWPC_VARRead)
        Me.frmWPC_VAR.Controls.Add(Me.lblWPC_VARReadValues)
        Me.frmWPC_VAR.Controls.Add(Me.lblWPC_VARForce)
        Me.frmWPC_VAR.Controls.Add(Me.lblWPC_VARWrite)
        Me.frmWPC_VAR.Controls.Add(Me.lblWPC_VARRead)
        Me.frmWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPC_VAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPC_VAR.Location = New System.Drawing.Point(200, 288)
        Me.frmWPC_VAR.Name = "frmWPC_VAR"
        Me.frmWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPC_VAR.Size = New System.Drawing.Size(161, 185)
        Me.frmWPC_VAR.TabIndex = 11
        Me.frmWPC_VAR.TabStop = False
        Me.frmWPC_VAR.Text = "WPC_VAR"
        '
        'optWPC_VARWrite
        '
        Me.optWPC_VARWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optWPC_VARWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWPC_VARWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWPC_VARWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWPC_VARWrite.Location = New System.Drawing.Point(72, 40)
        Me.optWPC_VARWrite.Name = "optWPC_VARWrite"
        Me.optWPC_VARWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWPC_VARWrite.Size = New System.Drawing.Size(49, 17)
        Me.optWPC_VARWrite.TabIndex = 118
        Me.optWPC_VARWrite.TabStop = True
        Me.optWPC_VARWrite.Text = "Write"
        Me.optWPC_VARWrite.UseVisualStyleBackColor = False
        '
        'optWPC_VARRead
        '
        Me.optWPC_VARRead.BackColor = System.Drawing.SystemColors.Control
        Me.optWPC_VARRead.Checked = True
        Me.optWPC_VARRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWPC_VARRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWPC_VARRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWPC_VARRead.Location = New System.Drawing.Point(16, 40)
        Me.optWPC_VARRead.Name = "optWPC_VARRead"
        Me.optWPC_VARRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWPC_VARRead.Size = New System.Drawing.Size(52, 17)
        Me.optWPC_VARRead.TabIndex = 117
        Me.optWPC_VARRead.TabStop = True
        Me.optWPC_VARRead.Text = "Read"
        Me.optWPC_VARRead.UseVisualStyleBackColor = False
        '
        'ComboWPC_VAR
        '
        Me.ComboWPC_VAR.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWPC_VAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWPC_VAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWPC_VAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWPC_VAR.Items.AddRange(New Object() {"05 - Tx Power Initial", "06 - Tx Power Step", "07 - Comp RF Detect", "08 - Tx Power Err", "09 - Tx Power Meas", "10 - Tx Power", "11 - VGC1", "12 - VGC2", "13 - Tx Index", "17 - PA Bias 1", "18 - PA Bias 2", "20 - LS High Pwr Flag", "22 - Raw RF Detect", "23 - Temp Comp"})
        Me.ComboWPC_VAR.Location = New System.Drawing.Point(8, 16)
        Me.ComboWPC_VAR.Name = "ComboWPC_VAR"
        Me.ComboWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWPC_VAR.Size = New System.Drawing.Size(145, 21)
        Me.ComboWPC_VAR.TabIndex = 116
        '
        'txtWPC_VARReadValues
        '
        Me.txtWPC_VARReadValues.AcceptsReturn = True
        Me.txtWPC_VARReadValues.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_VARReadValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_VARReadValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_VARReadValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_VARReadValues.Location = New System.Drawing.Point(96, 160)
        Me.txtWPC_VARReadValues.MaxLength = 0
        Me.txtWPC_VARReadValues.Name = "txtWPC_VARReadValues"
        Me.txtWPC_VARReadValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_VARReadValues.Size = New System.Drawing.Size(57, 20)
        Me.txtWPC_VARReadValues.TabIndex = 19
        '
        'cmdWPC_VAR
        '
        Me.cmdWPC_VAR.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWPC_VAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWPC_VAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWPC_VAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWPC_VAR.Location = New System.Drawing.Point(32, 136)
        Me.cmdWPC_VAR.Name = "cmdWPC_VAR"
        Me.cmdWPC_VAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWPC_VAR.Size = New System.Drawing.Size(33, 21)
        Me.cmdWPC_VAR.TabIndex = 18
        Me.cmdWPC_VAR.Text = "Set "
        Me.cmdWPC_VAR.UseVisualStyleBackColor = False
        '
        'txtWPC_VARForce
        '
        Me.txtWPC_VARForce.AcceptsReturn = True
        Me.txtWPC_VARForce.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_VARForce.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_VARForce.Enabled = False
        Me.txtWPC_VARForce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_VARForce.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_VARForce.Location = New System.Drawing.Point(96, 109)
        Me.txtWPC_VARForce.MaxLength = 0
        Me.txtWPC_VARForce.Name = "txtWPC_VARForce"
        Me.txtWPC_VARForce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_VARForce.Size = New System.Drawing.Size(57, 20)
        Me.txtWPC_VARForce.TabIndex = 14
        '
        'txtWPC_VARWrite
        '
        Me.txtWPC_VARWrite.AcceptsReturn = True
        Me.txtWPC_VARWrite.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_VARWrite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_VARWrite.Enabled = False
        Me.txtWPC_VARWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_VARWrite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_VARWrite.Location = New System.Drawing.Point(96, 85)
        Me.txtWPC_VARWrite.MaxLength = 8
        Me.txtWPC_VARWrite.Name = "txtWPC_VARWrite"
        Me.txtWPC_VARWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_VARWrite.Size = New System.Drawing.Size(57, 20)
        Me.txtWPC_VARWrite.TabIndex = 13
        '
        'txtWPC_VARRead
        '
        Me.txtWPC_VARRead.AcceptsReturn = True
        Me.txtWPC_VARRead.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_VARRead.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_VARRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_VARRead.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_VARRead.Location = New System.Drawing.Point(96, 61)
        Me.txtWPC_VARRead.MaxLength = 8
        Me.txtWPC_VARRead.Name = "txtWPC_VARRead"
        Me.txtWPC_VARRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_VARRead.Size = New System.Drawing.Size(57, 20)
        Me.txtWPC_VARRead.TabIndex = 12
        '
        'lblWPC_VARReadValues
        '
        Me.lblWPC_VARReadValues.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_VARReadValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_VARReadValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_VARReadValues.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_VARReadValues.Location = New System.Drawing.Point(5, 160)
        Me.lblWPC_VARReadValues.Name = "lblWPC_VARReadValues"
        Me.lblWPC_VARReadValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_VARReadValues.Size = New System.Drawing.Size(94, 17)
        Me.lblWPC_VARReadValues.TabIndex = 20
        Me.lblWPC_VARReadValues.Text = "Read Values (Hex)"
        '
        'lblWPC_VARForce
        '
        Me.lblWPC_VARForce.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_VARForce.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_VARForce.Enabled = False
        Me.lblWPC_VARForce.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_VARForce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_VARForce.Location = New System.Drawing.Point(8, 111)
        Me.lblWPC_VARForce.Name = "lblWPC_VARForce"
        Me.lblWPC_VARForce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_VARForce.Size = New System.Drawing.Size(92, 17)
        Me.lblWPC_VARForce.TabIndex = 17
        Me.lblWPC_VARForce.Text = "Force Value (Hex)"
        '
        'lblWPC_VARWrite
        '
        Me.lblWPC_VARWrite.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_VARWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_VARWrite.Enabled = False
        Me.lblWPC_VARWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_VARWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_VARWrite.Location = New System.Drawing.Point(8, 87)
        Me.lblWPC_VARWrite.Name = "lblWPC_VARWrite"
        Me.lblWPC_VARWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_VARWrite.Size = New System.Drawing.Size(89, 17)
        Me.lblWPC_VARWrite.TabIndex = 16
        Me.lblWPC_VARWrite.Text = "Write Mask (Hex)"
        '
        'lblWPC_VARRead
        '
        Me.lblWPC_VARRead.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_VARRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_VARRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_VARRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_VARRead.Location = New System.Drawing.Point(8, 63)
        Me.lblWPC_VARRead.Name = "lblWPC_VARRead"
        Me.lblWPC_VARRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_VARRead.Size = New System.Drawing.Size(89, 17)
        Me.lblWPC_VARRead.TabIndex = 15
        Me.lblWPC_VARRead.Text = "Read Mask (Hex)"
        '
        'frmWPC_TPC
        '
        Me.frmWPC_TPC.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPC_TPC.Controls.Add(Me.frmWPC_TPCAlgorithm)
        Me.frmWPC_TPC.Controls.Add(Me.cmdWPC_TPC)
        Me.frmWPC_TPC.Controls.Add(Me.txtWPC_TPC)
        Me.frmWPC_TPC.Controls.Add(Me.ComboWPC_TPC)
        Me.frmWPC_TPC.Controls.Add(Me.frmWPC_TPCLI)
        Me.frmWPC_TPC.Controls.Add(Me.frmwpctpcMode)
        Me.frmWPC_TPC.Controls.Add(Me.lblWPC_TPCStepSize)
        Me.frmWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPC_TPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPC_TPC.Location = New System.Drawing.Point(8, 152)
        Me.frmWPC_TPC.Name = "frmWPC_TPC"
        Me.frmWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPC_TPC.Size = New System.Drawing.Size(185, 176)
        Me.frmWPC_TPC.TabIndex = 0
        Me.frmWPC_TPC.TabStop = False
        Me.frmWPC_TPC.Text = "WPC_TPC"
        '
        'frmWPC_TPCAlgorithm
        '
        Me.frmWPC_TPCAlgorithm.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPC_TPCAlgorithm.Controls.Add(Me.optWPC_TPCAlgorithm1)
        Me.frmWPC_TPCAlgorithm.Controls.Add(Me.optWPC_TPCAlgorithm2)
        Me.frmWPC_TPCAlgorithm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPC_TPCAlgorithm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPC_TPCAlgorithm.Location = New System.Drawing.Point(8, 60)
        Me.frmWPC_TPCAlgorithm.Name = "frmWPC_TPCAlgorithm"
        Me.frmWPC_TPCAlgorithm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPC_TPCAlgorithm.Size = New System.Drawing.Size(169, 33)
        Me.frmWPC_TPCAlgorithm.TabIndex = 131
        Me.frmWPC_TPCAlgorithm.TabStop = False
        Me.frmWPC_TPCAlgorithm.Text = "Algorithm"
        '
        'optWPC_TPCAlgorithm1
        '
        Me.optWPC_TPCAlgorithm1.BackColor = System.Drawing.SystemColors.Control
        Me.optWPC_TPCAlgorithm1.Checked = True
        Me.optWPC_TPCAlgorithm1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWPC_TPCAlgorithm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWPC_TPCAlgorithm1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWPC_TPCAlgorithm1.Location = New System.Drawing.Point(4, 12)
        Me.optWPC_TPCAlgorithm1.Name = "optWPC_TPCAlgorithm1"
        Me.optWPC_TPCAlgorithm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWPC_TPCAlgorithm1.Size = New System.Drawing.Size(73, 17)
        Me.optWPC_TPCAlgorithm1.TabIndex = 133
        Me.optWPC_TPCAlgorithm1.TabStop = True
        Me.optWPC_TPCAlgorithm1.Text = "Algorithm 1"
        Me.optWPC_TPCAlgorithm1.UseVisualStyleBackColor = False
        '
        'optWPC_TPCAlgorithm2
        '
        Me.optWPC_TPCAlgorithm2.BackColor = System.Drawing.SystemColors.Control
        Me.optWPC_TPCAlgorithm2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWPC_TPCAlgorithm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWPC_TPCAlgorithm2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWPC_TPCAlgorithm2.Location = New System.Drawing.Point(80, 12)
        Me.optWPC_TPCAlgorithm2.Name = "optWPC_TPCAlgorithm2"
        Me.optWPC_TPCAlgorithm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWPC_TPCAlgorithm2.Size = New System.Drawing.Size(81, 17)
        Me.optWPC_TPCAlgorithm2.TabIndex = 132
        Me.optWPC_TPCAlgorithm2.TabStop = True
        Me.optWPC_TPCAlgorithm2.Text = "Algorithm 2"
        Me.optWPC_TPCAlgorithm2.UseVisualStyleBackColor = False
        '
        'cmdWPC_TPC
        '
        Me.cmdWPC_TPC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWPC_TPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWPC_TPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWPC_TPC.Location = New System.Drawing.Point(72, 152)
        Me.cmdWPC_TPC.Name = "cmdWPC_TPC"
        Me.cmdWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWPC_TPC.Size = New System.Drawing.Size(33, 21)
        Me.cmdWPC_TPC.TabIndex = 10
        Me.cmdWPC_TPC.Text = "Set "
        Me.cmdWPC_TPC.UseVisualStyleBackColor = False
        '
        'txtWPC_TPC
        '
        Me.txtWPC_TPC.AcceptsReturn = True
        Me.txtWPC_TPC.BackColor = System.Drawing.SystemColors.Window
        Me.txtWPC_TPC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWPC_TPC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWPC_TPC.Location = New System.Drawing.Point(120, 131)
        Me.txtWPC_TPC.MaxLength = 0
        Me.txtWPC_TPC.Name = "txtWPC_TPC"
        Me.txtWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWPC_TPC.Size = New System.Drawing.Size(41, 20)
        Me.txtWPC_TPC.TabIndex = 8
        '
        'ComboWPC_TPC
        '
        Me.ComboWPC_TPC.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWPC_TPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWPC_TPC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWPC_TPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWPC_TPC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWPC_TPC.Items.AddRange(New Object() {"00 - All zeros", "01 - Repeat 1 one, 1 zero", "02 - Repeat 2 ones, 2 zeros", "03 - Repeat 3 ones, 3 zeros", "04 - Repeat 4 ones, 4 zeros", "05 - Repeat 5 ones, 5 zeros", "06 - Repeat 6 ones, 6 zeros", "07 - Repeat 7 ones, 7 zeros", "08 - Repeat 8 ones, 8 zeros", "09 - Repeat 9 ones, 9 zeros", "10 - Repeat 10 ones, 10 zeros", "11 - Repeat 11 ones, 11 zeros", "12 - Repeat 12 ones, 12 zeros", "13 - Repeat 13 ones, 13 zeros", "14 - Repeat 14 ones, 14 zeros", "15 - Repeat 15 ones, 15 zeros", "16 - All ones"})
        Me.ComboWPC_TPC.Location = New System.Drawing.Point(8, 107)
        Me.ComboWPC_TPC.Name = "ComboWPC_TPC"
        Me.ComboWPC_TPC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWPC_TPC.Size = New System.Drawing.Size(169, 21)
        Me.ComboWPC_TPC.TabIndex = 7
        '
        'frmWPC_TPCLI
        '
        Me.frmWPC_TPCLI.BackColor = System.Drawing.SystemColors.Control
        Me.frmWPC_TPCLI.Controls.Add(Me.OptWPC_TPCLIDownlink)
        Me.frmWPC_TPCLI.Controls.Add(Me.OptWPC_TPCLIUplink)
        Me.frmWPC_TPCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWPC_TPCLI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWPC_TPCLI.Location = New System.Drawing.Point(96, 12)
        Me.frmWPC_TPCLI.Name = "frmWPC_TPCLI"
        Me.frmWPC_TPCLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWPC_TPCLI.Size = New System.Drawing.Size(81, 49)
        Me.frmWPC_TPCLI.TabIndex = 4
        Me.frmWPC_TPCLI.TabStop = False
        Me.frmWPC_TPCLI.Text = "Link Indc."
        '
        'OptWPC_TPCLIDownlink
        '
        Me.OptWPC_TPCLIDownlink.BackColor = System.Drawing.SystemColors.Control
        Me.OptWPC_TPCLIDownlink.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWPC_TPCLIDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptWPC_TPCLIDownlink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptWPC_TPCLIDownlink.Location = New System.Drawing.Point(8, 28)
        Me.OptWPC_TPCLIDownlink.Name = "OptWPC_TPCLIDownlink"
        Me.OptWPC_TPCLIDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWPC_TPCLIDownlink.Size = New System.Drawing.Size(68, 17)
        Me.OptWPC_TPCLIDownlink.TabIndex = 6
        Me.OptWPC_TPCLIDownlink.TabStop = True
        Me.OptWPC_TPCLIDownlink.Text = "Downlink"
        Me.OptWPC_TPCLIDownlink.UseVisualStyleBackColor = False
        '
        'OptWPC_TPCLIUplink
        '
        Me.OptWPC_TPCLIUplink.BackColor = System.Drawing.SystemColors.Control
        Me.OptWPC_TPCLIUplink.Checked = True
        Me.OptWPC_TPCLIUplink.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWPC_TPCLIUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptWPC_TPCLIUplink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptWPC_TPCLIUplink.Location = New System.Drawing.Point(8, 12)
        Me.OptWPC_TPCLIUplink.Name = "OptWPC_TPCLIUplink"
        Me.OptWPC_TPCLIUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWPC_TPCLIUplink.Size = New System.Drawing.Size(65, 17)
        Me.OptWPC_TPCLIUplink.TabIndex = 5
        Me.OptWPC_TPCLIUplink.TabStop = True
        Me.OptWPC_TPCLIUplink.Text = "Uplink"
        Me.OptWPC_TPCLIUplink.UseVisualStyleBackColor = False
        '
        'frmwpctpcMode
        '
        Me.frmwpctpcMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmwpctpcMode.Controls.Add(Me.OptWPC_TPCModeCont)
        Me.frmwpctpcMode.Controls.Add(Me.OptWPC_TPCModeSingle)
        Me.frmwpctpcMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmwpctpcMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmwpctpcMode.Location = New System.Drawing.Point(8, 12)
        Me.frmwpctpcMode.Name = "frmwpctpcMode"
        Me.frmwpctpcMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmwpctpcMode.Size = New System.Drawing.Size(89, 49)
        Me.frmwpctpcMode.TabIndex = 1
        Me.frmwpctpcMode.TabStop = False
        Me.frmwpctpcMode.Text = "Mode"
        '
        'OptWPC_TPCModeCont
        '
        Me.OptWPC_TPCModeCont.BackColor = System.Drawing.SystemColors.Control
        Me.OptWPC_TPCModeCont.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWPC_TPCModeCont.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptWPC_TPCModeCont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptWPC_TPCModeCont.Location = New System.Drawing.Point(4, 28)
        Me.OptWPC_TPCModeCont.Name = "OptWPC_TPCModeCont"
        Me.OptWPC_TPCModeCont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWPC_TPCModeCont.Size = New System.Drawing.Size(81, 17)
        Me.OptWPC_TPCModeCont.TabIndex = 3
        Me.OptWPC_TPCModeCont.TabStop = True
        Me.OptWPC_TPCModeCont.Text = "Continuous"
        Me.OptWPC_TPCModeCont.UseVisualStyleBackColor = False
        '
        'OptWPC_TPCModeSingle
        '
        Me.OptWPC_TPCModeSingle.BackColor = System.Drawing.SystemColors.Control
        Me.OptWPC_TPCModeSingle.Checked = True
        Me.OptWPC_TPCModeSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWPC_TPCModeSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptWPC_TPCModeSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptWPC_TPCModeSingle.Location = New System.Drawing.Point(4, 12)
        Me.OptWPC_TPCModeSingle.Name = "OptWPC_TPCModeSingle"
        Me.OptWPC_TPCModeSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWPC_TPCModeSingle.Size = New System.Drawing.Size(81, 17)
        Me.OptWPC_TPCModeSingle.TabIndex = 2
        Me.OptWPC_TPCModeSingle.TabStop = True
        Me.OptWPC_TPCModeSingle.Text = "Single Shot"
        Me.OptWPC_TPCModeSingle.UseVisualStyleBackColor = False
        '
        'lblWPC_TPCStepSize
        '
        Me.lblWPC_TPCStepSize.BackColor = System.Drawing.SystemColors.Control
        Me.lblWPC_TPCStepSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWPC_TPCStepSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPC_TPCStepSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWPC_TPCStepSize.Location = New System.Drawing.Point(8, 131)
        Me.lblWPC_TPCStepSize.Name = "lblWPC_TPCStepSize"
        Me.lblWPC_TPCStepSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWPC_TPCStepSize.Size = New System.Drawing.Size(100, 17)
        Me.lblWPC_TPCStepSize.TabIndex = 9
        Me.lblWPC_TPCStepSize.Text = "Step Size (Decimal)"
        Me.lblWPC_TPCStepSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form3G_3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmWUPD_COMP)
        Me.Controls.Add(Me.frmWOPCHAN)
        Me.Controls.Add(Me.frmW_PHASE)
        Me.Controls.Add(Me.frmWPC_DTAR)
        Me.Controls.Add(Me.frmW_Carrier)
        Me.Controls.Add(Me.frmWSCMP)
        Me.Controls.Add(Me.frmRQBER)
        Me.Controls.Add(Me.frmWLOAD_SYN)
        Me.Controls.Add(Me.frmWPC_VAR)
        Me.Controls.Add(Me.frmWPC_TPC)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "Form3G_3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmWUPD_COMP.ResumeLayout(False)
        Me.frmWUPD_COMP.PerformLayout()
        Me.frmWOPCHAN.ResumeLayout(False)
        Me.frmWOPCHAN.PerformLayout()
        Me.frmW_PHASE.ResumeLayout(False)
        Me.frmW_PHASE.PerformLayout()
        Me.frmWPhaseAction.ResumeLayout(False)
        Me.frmWPC_DTAR.ResumeLayout(False)
        Me.frmWPC_DTAR.PerformLayout()
        Me.frmW_Carrier.ResumeLayout(False)
        Me.frmW_Carrier.PerformLayout()
        Me.frmW_CARRIERDPDCH.ResumeLayout(False)
        Me.frmW_CARRIERDPCCH.ResumeLayout(False)
        Me.frmW_CARRIERScranbling.ResumeLayout(False)
        Me.frmW_CARRIERChannelization.ResumeLayout(False)
        Me.frmW_CARRIERPattern.ResumeLayout(False)
        Me.frmW_CARRIERAction.ResumeLayout(False)
        Me.frmWSCMP.ResumeLayout(False)
        Me.frmWSCMP.PerformLayout()
        Me.frmRQBER.ResumeLayout(False)
        Me.frmRQBER.PerformLayout()
        Me.frmWLOAD_SYN.ResumeLayout(False)
        Me.frmWLOAD_SYN.PerformLayout()
        Me.frmWPC_VAR.ResumeLayout(False)
        Me.frmWPC_VAR.PerformLayout()
        Me.frmWPC_TPC.ResumeLayout(False)
        Me.frmWPC_TPC.PerformLayout()
        Me.frmWPC_TPCAlgorithm.ResumeLayout(False)
        Me.frmWPC_TPCLI.ResumeLayout(False)
        Me.frmwpctpcMode.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
