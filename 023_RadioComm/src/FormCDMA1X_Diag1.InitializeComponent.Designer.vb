Partial Friend Class FormCDMA1X_Diag1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCDMA1X_Diag1))
        Me.frmPeek = New System.Windows.Forms.GroupBox
        Me.cmdPoke = New System.Windows.Forms.Button
        Me.cmdClearTxAccum = New System.Windows.Forms.Button
        Me.txtPeekAddress = New System.Windows.Forms.TextBox
        Me.txtPeekLen = New System.Windows.Forms.TextBox
        Me.txtPeekData = New System.Windows.Forms.TextBox
        Me.cmdPeek = New System.Windows.Forms.Button
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblPeekAddress = New System.Windows.Forms.Label
        Me.lblPeekLen = New System.Windows.Forms.Label
        Me.lblPeekData = New System.Windows.Forms.Label
        Me.frmSetDipSwitch = New System.Windows.Forms.GroupBox
        Me.cmdGetDipSwitch = New System.Windows.Forms.Button
        Me.txtSetDipSwitchData = New System.Windows.Forms.TextBox
        Me.cmdSetDipSwitch = New System.Windows.Forms.Button
        Me.lblSetDipSwitchData = New System.Windows.Forms.Label
        Me.frmStatus = New System.Windows.Forms.GroupBox
        Me.cmdPollOff = New System.Windows.Forms.Button
        Me.cmdClearStatus = New System.Windows.Forms.Button
        Me.cmdPollStatus = New System.Windows.Forms.Button
        Me.txtStatusReserved2 = New System.Windows.Forms.TextBox
        Me.txtStatusMin2CDMA = New System.Windows.Forms.TextBox
        Me.txtStatusMin2Anlg = New System.Windows.Forms.TextBox
        Me.txtStatusMin1CDMA = New System.Windows.Forms.TextBox
        Me.txtStatusMin1Anlg = New System.Windows.Forms.TextBox
        Me.txtStatusRFMode = New System.Windows.Forms.TextBox
        Me.txtStatusESN = New System.Windows.Forms.TextBox
        Me.txtStatusReserved = New System.Windows.Forms.TextBox
        Me.txtStatusData = New System.Windows.Forms.TextBox
        Me.cmdStatus = New System.Windows.Forms.Button
        Me.txtStatusCDMARxState = New System.Windows.Forms.TextBox
        Me.txtStatusCDMAGoodFrames = New System.Windows.Forms.TextBox
        Me.txtStatusAnlgCorrFrames = New System.Windows.Forms.TextBox
        Me.txtStatusAnlgBadFrames = New System.Windows.Forms.TextBox
        Me.txtStatusAnlgWordSyncs = New System.Windows.Forms.TextBox
        Me.txtStatusEntryReason = New System.Windows.Forms.TextBox
        Me.txtStatusCurrentChan = New System.Windows.Forms.TextBox
        Me.txtStatusCDMACodeChan = New System.Windows.Forms.TextBox
        Me.txtStatusPilotBase = New System.Windows.Forms.TextBox
        Me.txtStatusSid = New System.Windows.Forms.TextBox
        Me.txtStatusNid = New System.Windows.Forms.TextBox
        Me.txtStatusLOCAID = New System.Windows.Forms.TextBox
        Me.txtStatusRSSI = New System.Windows.Forms.TextBox
        Me.txtStatusPower = New System.Windows.Forms.TextBox
        Me.txtStatusPolling = New System.Windows.Forms.TextBox
        Me.lblStatusReserved2 = New System.Windows.Forms.Label
        Me.lblStatusReserved = New System.Windows.Forms.Label
        Me.lblStatusESN = New System.Windows.Forms.Label
        Me.lblStatusRFMode = New System.Windows.Forms.Label
        Me.lblStatusMin1Anlg = New System.Windows.Forms.Label
        Me.lblStatusMin1CDMA = New System.Windows.Forms.Label
        Me.lblStatusMin2Anlg = New System.Windows.Forms.Label
        Me.lblStatusMin2CDMA = New System.Windows.Forms.Label
        Me.lblStatusCurrentChan = New System.Windows.Forms.Label
        Me.lblStatusEntryReason = New System.Windows.Forms.Label
        Me.lblStatusAnlgWordSyncs = New System.Windows.Forms.Label
        Me.lblStatusAnlgBadFrames = New System.Windows.Forms.Label
        Me.lblStatusAnlgCorrFrames = New System.Windows.Forms.Label
        Me.lblStatusCDMAGoodFrames = New System.Windows.Forms.Label
        Me.lblStatusCDMARxState = New System.Windows.Forms.Label
        Me.lblStatusCDMACodeChan = New System.Windows.Forms.Label
        Me.lblStatusPower = New System.Windows.Forms.Label
        Me.lblStatusRSSI = New System.Windows.Forms.Label
        Me.lblStatusLOCAID = New System.Windows.Forms.Label
        Me.lblStatusNid = New System.Windows.Forms.Label
        Me.lblStatusSid = New System.Windows.Forms.Label
        Me.lblStatusPilotBase = New System.Windows.Forms.Label
        Me.lblStatusPolling = New System.Windows.Forms.Label
        Me.frmState = New System.Windows.Forms.GroupBox
        Me.cmdPhoneStatePollOff = New System.Windows.Forms.Button
        Me.cmdPhoneStatePollOn = New System.Windows.Forms.Button
        Me.cmdPhoneState = New System.Windows.Forms.Button
        Me.txtPhoneState = New System.Windows.Forms.TextBox
        Me.txtPhoneStateEventCount = New System.Windows.Forms.TextBox
        Me.txtPhoneStatePolling = New System.Windows.Forms.TextBox
        Me.lblPhoneStateEventCount = New System.Windows.Forms.Label
        Me.lblPhoneStatePolling = New System.Windows.Forms.Label
        Me.frmCallEnd = New System.Windows.Forms.GroupBox
        Me.cmdEndCall = New System.Windows.Forms.Button
        Me.frmCallOrig = New System.Windows.Forms.GroupBox
        Me.cmdDialCall = New System.Windows.Forms.Button
        Me.comboCallOrigServiceOption = New System.Windows.Forms.ComboBox
        Me.txtCallOrigDigits = New System.Windows.Forms.TextBox
        Me.lblCallOrigSO = New System.Windows.Forms.Label
        Me.lblCallOrigDigits = New System.Windows.Forms.Label
        Me.frmDirectedTest = New System.Windows.Forms.GroupBox
        Me.comboDirectedTestCode = New System.Windows.Forms.ComboBox
        Me.txtDirectedTestParameters = New System.Windows.Forms.TextBox
        Me.cmdDirectedTest = New System.Windows.Forms.Button
        Me.txtDirectedTestResults = New System.Windows.Forms.TextBox
        Me.lblDirectedTestCode = New System.Windows.Forms.Label
        Me.lblDirectedTestParameters = New System.Windows.Forms.Label
        Me.lblDirectedTestResults = New System.Windows.Forms.Label
        Me.frmTemporalAnalyzer = New System.Windows.Forms.GroupBox
        Me.txtRxAGCDBM = New System.Windows.Forms.TextBox
        Me.cmdTemporalAnalyzerPollOff = New System.Windows.Forms.Button
        Me.cmdTemporalAnalyzerPollOn = New System.Windows.Forms.Button
        Me.cmdTemporalAnalyzer = New System.Windows.Forms.Button
        Me.txtTemporalAnalyzerRXAGC = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerTXADJ = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerTXVoc = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerRXVoc = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerFERBadFrames = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerFERTotalFrames = New System.Windows.Forms.TextBox
        Me.txtTemporalAnalyzerPolling = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerRXAGC = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerTXADJ = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerTXVoc = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerRXVoc = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerFERBadFrames = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerFERTotalFrames = New System.Windows.Forms.Label
        Me.lblTemporalAnalyzerPolling = New System.Windows.Forms.Label
        Me.frmGPSSens = New System.Windows.Forms.GroupBox
        Me.prgGPSSens = New System.Windows.Forms.ProgressBar
        Me.cmdGPSSens = New System.Windows.Forms.Button
        Me.cmdAbort = New System.Windows.Forms.Button
        Me.txtNumLoops = New System.Windows.Forms.TextBox
        Me.lblGPSSens = New System.Windows.Forms.Label
        Me.lblGPSSense = New System.Windows.Forms.Label
        Me.lblRequests = New System.Windows.Forms.Label
        Me.lblPercentage = New System.Windows.Forms.Label
        Me.frmSwitchtoDataService = New System.Windows.Forms.GroupBox
        Me.cmdDataServiceSwitch = New System.Windows.Forms.Button
        Me.cmdDataServiceSendAT = New System.Windows.Forms.Button
        Me.txtDataServiceToRadio = New System.Windows.Forms.TextBox
        Me.txtDataServiceFromRadio = New System.Windows.Forms.TextBox
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblDataServiceToRadio = New System.Windows.Forms.Label
        Me.lblDataServiceFromRadio = New System.Windows.Forms.Label
        Me.frmGetTrakLoAdj = New System.Windows.Forms.GroupBox
        Me.txtTrakLoAdjValue = New System.Windows.Forms.TextBox
        Me.cmdGetTrakLoAdj = New System.Windows.Forms.Button
        Me.frmPeek.SuspendLayout()
        Me.frmSetDipSwitch.SuspendLayout()
        Me.frmStatus.SuspendLayout()
        Me.frmState.SuspendLayout()
        Me.frmCallEnd.SuspendLayout()
        Me.frmCallOrig.SuspendLayout()
        Me.frmDirectedTest.SuspendLayout()
        Me.frmTemporalAnalyzer.SuspendLayout()
        Me.frmGPSSens.SuspendLayout()
        Me.frmSwitchtoDataService.SuspendLayout()
        Me.frmGetTrakLoAdj.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmPeek
        '
        Me.frmPeek.BackColor = System.Drawing.SystemColors.Control
        Me.frmPeek.Controls.Add(Me.cmdPoke)
        Me.frmPeek.Controls.Add(Me.cmdClearTxAccum)
        Me.frmPeek.Controls.Add(Me.txtPeekAddress)
        Me.frmPeek.Controls.Add(Me.txtPeekLen)
        Me.frmPeek.Controls.Add(Me.txtPeekData)
        Me.frmPeek.Controls.Add(Me.cmdPeek)
        Me.frmPeek.Controls.Add(Me.Line1)
        Me.frmPeek.Controls.Add(Me.lblPeekAddress)
        Me.frmPeek.Controls.Add(Me.lblPeekLen)
        Me.frmPeek.Controls.Add(Me.lblPeekData)
        Me.frmPeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPeek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPeek.Location = New System.Drawing.Point(8, 8)
        Me.frmPeek.Name = "frmPeek"
        Me.frmPeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPeek.Size = New System.Drawing.Size(305, 89)
        Me.frmPeek.TabIndex = 116
        Me.frmPeek.TabStop = False
        Me.frmPeek.Text = "Peek/Poke"
        '
        'cmdPoke
        '
        Me.cmdPoke.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPoke.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPoke.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPoke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPoke.Location = New System.Drawing.Point(176, 34)
        Me.cmdPoke.Name = "cmdPoke"
        Me.cmdPoke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPoke.Size = New System.Drawing.Size(41, 19)
        Me.cmdPoke.TabIndex = 117
        Me.cmdPoke.Text = "Poke"
        Me.cmdPoke.UseVisualStyleBackColor = False
        '
        'cmdClearTxAccum
        '
        Me.cmdClearTxAccum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearTxAccum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearTxAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearTxAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearTxAccum.Location = New System.Drawing.Point(240, 32)
        Me.cmdClearTxAccum.Name = "cmdClearTxAccum"
        Me.cmdClearTxAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearTxAccum.Size = New System.Drawing.Size(57, 35)
        Me.cmdClearTxAccum.TabIndex = 122
        Me.cmdClearTxAccum.Text = "Clear TX Accum"
        Me.cmdClearTxAccum.UseVisualStyleBackColor = False
        '
        'txtPeekAddress
        '
        Me.txtPeekAddress.AcceptsReturn = True
        Me.txtPeekAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtPeekAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPeekAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeekAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPeekAddress.Location = New System.Drawing.Point(96, 16)
        Me.txtPeekAddress.MaxLength = 0
        Me.txtPeekAddress.Name = "txtPeekAddress"
        Me.txtPeekAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPeekAddress.Size = New System.Drawing.Size(65, 20)
        Me.txtPeekAddress.TabIndex = 121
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
        Me.txtPeekLen.Size = New System.Drawing.Size(25, 20)
        Me.txtPeekLen.TabIndex = 120
        Me.txtPeekLen.Text = "1"
        Me.txtPeekLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtPeekData.Size = New System.Drawing.Size(177, 20)
        Me.txtPeekData.TabIndex = 119
        '
        'cmdPeek
        '
        Me.cmdPeek.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPeek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPeek.Location = New System.Drawing.Point(176, 16)
        Me.cmdPeek.Name = "cmdPeek"
        Me.cmdPeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPeek.Size = New System.Drawing.Size(41, 19)
        Me.cmdPeek.TabIndex = 118
        Me.cmdPeek.Text = "Peek"
        Me.cmdPeek.UseVisualStyleBackColor = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(228, 14)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 70)
        Me.Line1.TabIndex = 124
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
        Me.lblPeekAddress.Size = New System.Drawing.Size(82, 17)
        Me.lblPeekAddress.TabIndex = 126
        Me.lblPeekAddress.Text = "Address (Hex) :"
        Me.lblPeekAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblPeekLen.Size = New System.Drawing.Size(45, 17)
        Me.lblPeekLen.TabIndex = 125
        Me.lblPeekLen.Text = "Length:"
        Me.lblPeekLen.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblPeekData.TabIndex = 124
        Me.lblPeekData.Text = "Data:"
        Me.lblPeekData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetDipSwitch
        '
        Me.frmSetDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetDipSwitch.Controls.Add(Me.cmdGetDipSwitch)
        Me.frmSetDipSwitch.Controls.Add(Me.txtSetDipSwitchData)
        Me.frmSetDipSwitch.Controls.Add(Me.cmdSetDipSwitch)
        Me.frmSetDipSwitch.Controls.Add(Me.lblSetDipSwitchData)
        Me.frmSetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetDipSwitch.Location = New System.Drawing.Point(320, 0)
        Me.frmSetDipSwitch.Name = "frmSetDipSwitch"
        Me.frmSetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetDipSwitch.Size = New System.Drawing.Size(145, 57)
        Me.frmSetDipSwitch.TabIndex = 111
        Me.frmSetDipSwitch.TabStop = False
        Me.frmSetDipSwitch.Text = "DipSwitch"
        '
        'cmdGetDipSwitch
        '
        Me.cmdGetDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetDipSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetDipSwitch.Location = New System.Drawing.Point(104, 32)
        Me.cmdGetDipSwitch.Name = "cmdGetDipSwitch"
        Me.cmdGetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetDipSwitch.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetDipSwitch.TabIndex = 112
        Me.cmdGetDipSwitch.Text = "Get"
        Me.cmdGetDipSwitch.UseVisualStyleBackColor = False
        '
        'txtSetDipSwitchData
        '
        Me.txtSetDipSwitchData.AcceptsReturn = True
        Me.txtSetDipSwitchData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetDipSwitchData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetDipSwitchData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetDipSwitchData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetDipSwitchData.Location = New System.Drawing.Point(40, 24)
        Me.txtSetDipSwitchData.MaxLength = 0
        Me.txtSetDipSwitchData.Name = "txtSetDipSwitchData"
        Me.txtSetDipSwitchData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetDipSwitchData.Size = New System.Drawing.Size(57, 20)
        Me.txtSetDipSwitchData.TabIndex = 114
        Me.txtSetDipSwitchData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetDipSwitch
        '
        Me.cmdSetDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDipSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDipSwitch.Location = New System.Drawing.Point(104, 14)
        Me.cmdSetDipSwitch.Name = "cmdSetDipSwitch"
        Me.cmdSetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDipSwitch.Size = New System.Drawing.Size(33, 19)
        Me.cmdSetDipSwitch.TabIndex = 113
        Me.cmdSetDipSwitch.Text = "Set"
        Me.cmdSetDipSwitch.UseVisualStyleBackColor = False
        '
        'lblSetDipSwitchData
        '
        Me.lblSetDipSwitchData.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetDipSwitchData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetDipSwitchData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetDipSwitchData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetDipSwitchData.Location = New System.Drawing.Point(8, 24)
        Me.lblSetDipSwitchData.Name = "lblSetDipSwitchData"
        Me.lblSetDipSwitchData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetDipSwitchData.Size = New System.Drawing.Size(35, 17)
        Me.lblSetDipSwitchData.TabIndex = 115
        Me.lblSetDipSwitchData.Text = "Data:"
        Me.lblSetDipSwitchData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmStatus
        '
        Me.frmStatus.BackColor = System.Drawing.SystemColors.Control
        Me.frmStatus.Controls.Add(Me.cmdPollOff)
        Me.frmStatus.Controls.Add(Me.cmdClearStatus)
        Me.frmStatus.Controls.Add(Me.cmdPollStatus)
        Me.frmStatus.Controls.Add(Me.txtStatusReserved2)
        Me.frmStatus.Controls.Add(Me.txtStatusMin2CDMA)
        Me.frmStatus.Controls.Add(Me.txtStatusMin2Anlg)
        Me.frmStatus.Controls.Add(Me.txtStatusMin1CDMA)
        Me.frmStatus.Controls.Add(Me.txtStatusMin1Anlg)
        Me.frmStatus.Controls.Add(Me.txtStatusRFMode)
        Me.frmStatus.Controls.Add(Me.txtStatusESN)
        Me.frmStatus.Controls.Add(Me.txtStatusReserved)
        Me.frmStatus.Controls.Add(Me.txtStatusData)
        Me.frmStatus.Controls.Add(Me.cmdStatus)
        Me.frmStatus.Controls.Add(Me.txtStatusCDMARxState)
        Me.frmStatus.Controls.Add(Me.txtStatusCDMAGoodFrames)
        Me.frmStatus.Controls.Add(Me.txtStatusAnlgCorrFrames)
        Me.frmStatus.Controls.Add(Me.txtStatusAnlgBadFrames)
        Me.frmStatus.Controls.Add(Me.txtStatusAnlgWordSyncs)
        Me.frmStatus.Controls.Add(Me.txtStatusEntryReason)
        Me.frmStatus.Controls.Add(Me.txtStatusCurrentChan)
        Me.frmStatus.Controls.Add(Me.txtStatusCDMACodeChan)
        Me.frmStatus.Controls.Add(Me.txtStatusPilotBase)
        Me.frmStatus.Controls.Add(Me.txtStatusSid)
        Me.frmStatus.Controls.Add(Me.txtStatusNid)
        Me.frmStatus.Controls.Add(Me.txtStatusLOCAID)
        Me.frmStatus.Controls.Add(Me.txtStatusRSSI)
        Me.frmStatus.Controls.Add(Me.txtStatusPower)
        Me.frmStatus.Controls.Add(Me.txtStatusPolling)
        Me.frmStatus.Controls.Add(Me.lblStatusReserved2)
        Me.frmStatus.Controls.Add(Me.lblStatusReserved)
        Me.frmStatus.Controls.Add(Me.lblStatusESN)
        Me.frmStatus.Controls.Add(Me.lblStatusRFMode)
        Me.frmStatus.Controls.Add(Me.lblStatusMin1Anlg)
        Me.frmStatus.Controls.Add(Me.lblStatusMin1CDMA)
        Me.frmStatus.Controls.Add(Me.lblStatusMin2Anlg)
        Me.frmStatus.Controls.Add(Me.lblStatusMin2CDMA)
        Me.frmStatus.Controls.Add(Me.lblStatusCurrentChan)
        Me.frmStatus.Controls.Add(Me.lblStatusEntryReason)
        Me.frmStatus.Controls.Add(Me.lblStatusAnlgWordSyncs)
        Me.frmStatus.Controls.Add(Me.lblStatusAnlgBadFrames)
        Me.frmStatus.Controls.Add(Me.lblStatusAnlgCorrFrames)
        Me.frmStatus.Controls.Add(Me.lblStatusCDMAGoodFrames)
        Me.frmStatus.Controls.Add(Me.lblStatusCDMARxState)
        Me.frmStatus.Controls.Add(Me.lblStatusCDMACodeChan)
        Me.frmStatus.Controls.Add(Me.lblStatusPower)
        Me.frmStatus.Controls.Add(Me.lblStatusRSSI)
        Me.frmStatus.Controls.Add(Me.lblStatusLOCAID)
        Me.frmStatus.Controls.Add(Me.lblStatusNid)
        Me.frmStatus.Controls.Add(Me.lblStatusSid)
        Me.frmStatus.Controls.Add(Me.lblStatusPilotBase)
        Me.frmStatus.Controls.Add(Me.lblStatusPolling)
        Me.frmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStatus.Location = New System.Drawing.Point(8, 104)
        Me.frmStatus.Name = "frmStatus"
        Me.frmStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStatus.Size = New System.Drawing.Size(457, 313)
        Me.frmStatus.TabIndex = 59
        Me.frmStatus.TabStop = False
        Me.frmStatus.Text = "Status"
        '
        'cmdPollOff
        '
        Me.cmdPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollOff.Location = New System.Drawing.Point(216, 34)
        Me.cmdPollOff.Name = "cmdPollOff"
        Me.cmdPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdPollOff.TabIndex = 60
        Me.cmdPollOff.Text = "Poll OFF"
        Me.cmdPollOff.UseVisualStyleBackColor = False
        '
        'cmdClearStatus
        '
        Me.cmdClearStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearStatus.Location = New System.Drawing.Point(160, 34)
        Me.cmdClearStatus.Name = "cmdClearStatus"
        Me.cmdClearStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearStatus.Size = New System.Drawing.Size(57, 19)
        Me.cmdClearStatus.TabIndex = 77
        Me.cmdClearStatus.Text = "Clear"
        Me.cmdClearStatus.UseVisualStyleBackColor = False
        '
        'cmdPollStatus
        '
        Me.cmdPollStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollStatus.Location = New System.Drawing.Point(216, 16)
        Me.cmdPollStatus.Name = "cmdPollStatus"
        Me.cmdPollStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollStatus.Size = New System.Drawing.Size(57, 19)
        Me.cmdPollStatus.TabIndex = 62
        Me.cmdPollStatus.Text = "Poll ON"
        Me.cmdPollStatus.UseVisualStyleBackColor = False
        '
        'txtStatusReserved2
        '
        Me.txtStatusReserved2.AcceptsReturn = True
        Me.txtStatusReserved2.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusReserved2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusReserved2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusReserved2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusReserved2.Location = New System.Drawing.Point(125, 217)
        Me.txtStatusReserved2.MaxLength = 0
        Me.txtStatusReserved2.Name = "txtStatusReserved2"
        Me.txtStatusReserved2.ReadOnly = True
        Me.txtStatusReserved2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusReserved2.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusReserved2.TabIndex = 87
        '
        'txtStatusMin2CDMA
        '
        Me.txtStatusMin2CDMA.AcceptsReturn = True
        Me.txtStatusMin2CDMA.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusMin2CDMA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusMin2CDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusMin2CDMA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusMin2CDMA.Location = New System.Drawing.Point(125, 196)
        Me.txtStatusMin2CDMA.MaxLength = 0
        Me.txtStatusMin2CDMA.Name = "txtStatusMin2CDMA"
        Me.txtStatusMin2CDMA.ReadOnly = True
        Me.txtStatusMin2CDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusMin2CDMA.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusMin2CDMA.TabIndex = 86
        '
        'txtStatusMin2Anlg
        '
        Me.txtStatusMin2Anlg.AcceptsReturn = True
        Me.txtStatusMin2Anlg.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusMin2Anlg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusMin2Anlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusMin2Anlg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusMin2Anlg.Location = New System.Drawing.Point(125, 175)
        Me.txtStatusMin2Anlg.MaxLength = 0
        Me.txtStatusMin2Anlg.Name = "txtStatusMin2Anlg"
        Me.txtStatusMin2Anlg.ReadOnly = True
        Me.txtStatusMin2Anlg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusMin2Anlg.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusMin2Anlg.TabIndex = 85
        '
        'txtStatusMin1CDMA
        '
        Me.txtStatusMin1CDMA.AcceptsReturn = True
        Me.txtStatusMin1CDMA.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusMin1CDMA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusMin1CDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusMin1CDMA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusMin1CDMA.Location = New System.Drawing.Point(125, 152)
        Me.txtStatusMin1CDMA.MaxLength = 0
        Me.txtStatusMin1CDMA.Name = "txtStatusMin1CDMA"
        Me.txtStatusMin1CDMA.ReadOnly = True
        Me.txtStatusMin1CDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusMin1CDMA.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusMin1CDMA.TabIndex = 84
        '
        'txtStatusMin1Anlg
        '
        Me.txtStatusMin1Anlg.AcceptsReturn = True
        Me.txtStatusMin1Anlg.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusMin1Anlg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusMin1Anlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusMin1Anlg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusMin1Anlg.Location = New System.Drawing.Point(125, 130)
        Me.txtStatusMin1Anlg.MaxLength = 0
        Me.txtStatusMin1Anlg.Name = "txtStatusMin1Anlg"
        Me.txtStatusMin1Anlg.ReadOnly = True
        Me.txtStatusMin1Anlg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusMin1Anlg.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusMin1Anlg.TabIndex = 83
        '
        'txtStatusRFMode
        '
        Me.txtStatusRFMode.AcceptsReturn = True
        Me.txtStatusRFMode.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusRFMode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusRFMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusRFMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusRFMode.Location = New System.Drawing.Point(125, 108)
        Me.txtStatusRFMode.MaxLength = 0
        Me.txtStatusRFMode.Name = "txtStatusRFMode"
        Me.txtStatusRFMode.ReadOnly = True
        Me.txtStatusRFMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusRFMode.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusRFMode.TabIndex = 82
        '
        'txtStatusESN
        '
        Me.txtStatusESN.AcceptsReturn = True
        Me.txtStatusESN.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusESN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusESN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusESN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusESN.Location = New System.Drawing.Point(125, 87)
        Me.txtStatusESN.MaxLength = 0
        Me.txtStatusESN.Name = "txtStatusESN"
        Me.txtStatusESN.ReadOnly = True
        Me.txtStatusESN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusESN.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusESN.TabIndex = 81
        '
        'txtStatusReserved
        '
        Me.txtStatusReserved.AcceptsReturn = True
        Me.txtStatusReserved.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusReserved.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusReserved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusReserved.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusReserved.Location = New System.Drawing.Point(125, 66)
        Me.txtStatusReserved.MaxLength = 0
        Me.txtStatusReserved.Name = "txtStatusReserved"
        Me.txtStatusReserved.ReadOnly = True
        Me.txtStatusReserved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusReserved.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusReserved.TabIndex = 80
        '
        'txtStatusData
        '
        Me.txtStatusData.AcceptsReturn = True
        Me.txtStatusData.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusData.Location = New System.Drawing.Point(8, 24)
        Me.txtStatusData.MaxLength = 0
        Me.txtStatusData.Name = "txtStatusData"
        Me.txtStatusData.ReadOnly = True
        Me.txtStatusData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusData.Size = New System.Drawing.Size(145, 20)
        Me.txtStatusData.TabIndex = 79
        '
        'cmdStatus
        '
        Me.cmdStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatus.Location = New System.Drawing.Point(160, 16)
        Me.cmdStatus.Name = "cmdStatus"
        Me.cmdStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatus.Size = New System.Drawing.Size(57, 19)
        Me.cmdStatus.TabIndex = 78
        Me.cmdStatus.Text = "Execute"
        Me.cmdStatus.UseVisualStyleBackColor = False
        '
        'txtStatusCDMARxState
        '
        Me.txtStatusCDMARxState.AcceptsReturn = True
        Me.txtStatusCDMARxState.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusCDMARxState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusCDMARxState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusCDMARxState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusCDMARxState.Location = New System.Drawing.Point(125, 240)
        Me.txtStatusCDMARxState.MaxLength = 0
        Me.txtStatusCDMARxState.Name = "txtStatusCDMARxState"
        Me.txtStatusCDMARxState.ReadOnly = True
        Me.txtStatusCDMARxState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusCDMARxState.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusCDMARxState.TabIndex = 76
        '
        'txtStatusCDMAGoodFrames
        '
        Me.txtStatusCDMAGoodFrames.AcceptsReturn = True
        Me.txtStatusCDMAGoodFrames.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusCDMAGoodFrames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusCDMAGoodFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusCDMAGoodFrames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusCDMAGoodFrames.Location = New System.Drawing.Point(125, 261)
        Me.txtStatusCDMAGoodFrames.MaxLength = 0
        Me.txtStatusCDMAGoodFrames.Name = "txtStatusCDMAGoodFrames"
        Me.txtStatusCDMAGoodFrames.ReadOnly = True
        Me.txtStatusCDMAGoodFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusCDMAGoodFrames.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusCDMAGoodFrames.TabIndex = 75
        '
        'txtStatusAnlgCorrFrames
        '
        Me.txtStatusAnlgCorrFrames.AcceptsReturn = True
        Me.txtStatusAnlgCorrFrames.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusAnlgCorrFrames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusAnlgCorrFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusAnlgCorrFrames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusAnlgCorrFrames.Location = New System.Drawing.Point(125, 282)
        Me.txtStatusAnlgCorrFrames.MaxLength = 0
        Me.txtStatusAnlgCorrFrames.Name = "txtStatusAnlgCorrFrames"
        Me.txtStatusAnlgCorrFrames.ReadOnly = True
        Me.txtStatusAnlgCorrFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusAnlgCorrFrames.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusAnlgCorrFrames.TabIndex = 74
        '
        'txtStatusAnlgBadFrames
        '
        Me.txtStatusAnlgBadFrames.AcceptsReturn = True
        Me.txtStatusAnlgBadFrames.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusAnlgBadFrames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusAnlgBadFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusAnlgBadFrames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusAnlgBadFrames.Location = New System.Drawing.Point(360, 63)
        Me.txtStatusAnlgBadFrames.MaxLength = 0
        Me.txtStatusAnlgBadFrames.Name = "txtStatusAnlgBadFrames"
        Me.txtStatusAnlgBadFrames.ReadOnly = True
        Me.txtStatusAnlgBadFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusAnlgBadFrames.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusAnlgBadFrames.TabIndex = 73
        '
        'txtStatusAnlgWordSyncs
        '
        Me.txtStatusAnlgWordSyncs.AcceptsReturn = True
        Me.txtStatusAnlgWordSyncs.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusAnlgWordSyncs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusAnlgWordSyncs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusAnlgWordSyncs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusAnlgWordSyncs.Location = New System.Drawing.Point(360, 88)
        Me.txtStatusAnlgWordSyncs.MaxLength = 0
        Me.txtStatusAnlgWordSyncs.Name = "txtStatusAnlgWordSyncs"
        Me.txtStatusAnlgWordSyncs.ReadOnly = True
        Me.txtStatusAnlgWordSyncs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusAnlgWordSyncs.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusAnlgWordSyncs.TabIndex = 72
        '
        'txtStatusEntryReason
        '
        Me.txtStatusEntryReason.AcceptsReturn = True
        Me.txtStatusEntryReason.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusEntryReason.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusEntryReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusEntryReason.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusEntryReason.Location = New System.Drawing.Point(360, 109)
        Me.txtStatusEntryReason.MaxLength = 0
        Me.txtStatusEntryReason.Name = "txtStatusEntryReason"
        Me.txtStatusEntryReason.ReadOnly = True
        Me.txtStatusEntryReason.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusEntryReason.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusEntryReason.TabIndex = 71
        '
        'txtStatusCurrentChan
        '
        Me.txtStatusCurrentChan.AcceptsReturn = True
        Me.txtStatusCurrentChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusCurrentChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusCurrentChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusCurrentChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusCurrentChan.Location = New System.Drawing.Point(360, 130)
        Me.txtStatusCurrentChan.MaxLength = 0
        Me.txtStatusCurrentChan.Name = "txtStatusCurrentChan"
        Me.txtStatusCurrentChan.ReadOnly = True
        Me.txtStatusCurrentChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusCurrentChan.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusCurrentChan.TabIndex = 70
        '
        'txtStatusCDMACodeChan
        '
        Me.txtStatusCDMACodeChan.AcceptsReturn = True
        Me.txtStatusCDMACodeChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusCDMACodeChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusCDMACodeChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusCDMACodeChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusCDMACodeChan.Location = New System.Drawing.Point(360, 151)
        Me.txtStatusCDMACodeChan.MaxLength = 0
        Me.txtStatusCDMACodeChan.Name = "txtStatusCDMACodeChan"
        Me.txtStatusCDMACodeChan.ReadOnly = True
        Me.txtStatusCDMACodeChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusCDMACodeChan.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusCDMACodeChan.TabIndex = 69
        '
        'txtStatusPilotBase
        '
        Me.txtStatusPilotBase.AcceptsReturn = True
        Me.txtStatusPilotBase.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusPilotBase.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusPilotBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusPilotBase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusPilotBase.Location = New System.Drawing.Point(360, 176)
        Me.txtStatusPilotBase.MaxLength = 0
        Me.txtStatusPilotBase.Name = "txtStatusPilotBase"
        Me.txtStatusPilotBase.ReadOnly = True
        Me.txtStatusPilotBase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusPilotBase.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusPilotBase.TabIndex = 68
        '
        'txtStatusSid
        '
        Me.txtStatusSid.AcceptsReturn = True
        Me.txtStatusSid.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusSid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusSid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusSid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusSid.Location = New System.Drawing.Point(360, 197)
        Me.txtStatusSid.MaxLength = 0
        Me.txtStatusSid.Name = "txtStatusSid"
        Me.txtStatusSid.ReadOnly = True
        Me.txtStatusSid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusSid.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusSid.TabIndex = 67
        '
        'txtStatusNid
        '
        Me.txtStatusNid.AcceptsReturn = True
        Me.txtStatusNid.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusNid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusNid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusNid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusNid.Location = New System.Drawing.Point(360, 218)
        Me.txtStatusNid.MaxLength = 0
        Me.txtStatusNid.Name = "txtStatusNid"
        Me.txtStatusNid.ReadOnly = True
        Me.txtStatusNid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusNid.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusNid.TabIndex = 66
        '
        'txtStatusLOCAID
        '
        Me.txtStatusLOCAID.AcceptsReturn = True
        Me.txtStatusLOCAID.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusLOCAID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusLOCAID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusLOCAID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusLOCAID.Location = New System.Drawing.Point(360, 239)
        Me.txtStatusLOCAID.MaxLength = 0
        Me.txtStatusLOCAID.Name = "txtStatusLOCAID"
        Me.txtStatusLOCAID.ReadOnly = True
        Me.txtStatusLOCAID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusLOCAID.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusLOCAID.TabIndex = 65
        '
        'txtStatusRSSI
        '
        Me.txtStatusRSSI.AcceptsReturn = True
        Me.txtStatusRSSI.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusRSSI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusRSSI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusRSSI.Location = New System.Drawing.Point(360, 262)
        Me.txtStatusRSSI.MaxLength = 0
        Me.txtStatusRSSI.Name = "txtStatusRSSI"
        Me.txtStatusRSSI.ReadOnly = True
        Me.txtStatusRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusRSSI.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusRSSI.TabIndex = 64
        '
        'txtStatusPower
        '
        Me.txtStatusPower.AcceptsReturn = True
        Me.txtStatusPower.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusPower.Location = New System.Drawing.Point(360, 285)
        Me.txtStatusPower.MaxLength = 0
        Me.txtStatusPower.Name = "txtStatusPower"
        Me.txtStatusPower.ReadOnly = True
        Me.txtStatusPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusPower.Size = New System.Drawing.Size(89, 20)
        Me.txtStatusPower.TabIndex = 63
        '
        'txtStatusPolling
        '
        Me.txtStatusPolling.AcceptsReturn = True
        Me.txtStatusPolling.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatusPolling.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatusPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatusPolling.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatusPolling.Location = New System.Drawing.Point(424, 24)
        Me.txtStatusPolling.MaxLength = 0
        Me.txtStatusPolling.Name = "txtStatusPolling"
        Me.txtStatusPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatusPolling.Size = New System.Drawing.Size(25, 20)
        Me.txtStatusPolling.TabIndex = 61
        Me.txtStatusPolling.Text = "1"
        Me.txtStatusPolling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStatusReserved2
        '
        Me.lblStatusReserved2.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusReserved2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusReserved2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusReserved2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusReserved2.Location = New System.Drawing.Point(69, 220)
        Me.lblStatusReserved2.Name = "lblStatusReserved2"
        Me.lblStatusReserved2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusReserved2.Size = New System.Drawing.Size(55, 13)
        Me.lblStatusReserved2.TabIndex = 110
        Me.lblStatusReserved2.Text = "Reserved:"
        Me.lblStatusReserved2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusReserved
        '
        Me.lblStatusReserved.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusReserved.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusReserved.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusReserved.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusReserved.Location = New System.Drawing.Point(69, 69)
        Me.lblStatusReserved.Name = "lblStatusReserved"
        Me.lblStatusReserved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusReserved.Size = New System.Drawing.Size(55, 13)
        Me.lblStatusReserved.TabIndex = 109
        Me.lblStatusReserved.Text = "Reserved:"
        Me.lblStatusReserved.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusESN
        '
        Me.lblStatusESN.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusESN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusESN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusESN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusESN.Location = New System.Drawing.Point(77, 90)
        Me.lblStatusESN.Name = "lblStatusESN"
        Me.lblStatusESN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusESN.Size = New System.Drawing.Size(40, 13)
        Me.lblStatusESN.TabIndex = 108
        Me.lblStatusESN.Text = "ESN:"
        Me.lblStatusESN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusRFMode
        '
        Me.lblStatusRFMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusRFMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusRFMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusRFMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusRFMode.Location = New System.Drawing.Point(61, 111)
        Me.lblStatusRFMode.Name = "lblStatusRFMode"
        Me.lblStatusRFMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusRFMode.Size = New System.Drawing.Size(56, 13)
        Me.lblStatusRFMode.TabIndex = 107
        Me.lblStatusRFMode.Text = "RF Mode:"
        Me.lblStatusRFMode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusMin1Anlg
        '
        Me.lblStatusMin1Anlg.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusMin1Anlg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusMin1Anlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusMin1Anlg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusMin1Anlg.Location = New System.Drawing.Point(61, 132)
        Me.lblStatusMin1Anlg.Name = "lblStatusMin1Anlg"
        Me.lblStatusMin1Anlg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusMin1Anlg.Size = New System.Drawing.Size(60, 13)
        Me.lblStatusMin1Anlg.TabIndex = 106
        Me.lblStatusMin1Anlg.Text = "Min 1 Anlg:"
        Me.lblStatusMin1Anlg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusMin1CDMA
        '
        Me.lblStatusMin1CDMA.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusMin1CDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusMin1CDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusMin1CDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusMin1CDMA.Location = New System.Drawing.Point(53, 157)
        Me.lblStatusMin1CDMA.Name = "lblStatusMin1CDMA"
        Me.lblStatusMin1CDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusMin1CDMA.Size = New System.Drawing.Size(70, 13)
        Me.lblStatusMin1CDMA.TabIndex = 105
        Me.lblStatusMin1CDMA.Text = "Min 1 CDMA:"
        Me.lblStatusMin1CDMA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusMin2Anlg
        '
        Me.lblStatusMin2Anlg.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusMin2Anlg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusMin2Anlg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusMin2Anlg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusMin2Anlg.Location = New System.Drawing.Point(61, 178)
        Me.lblStatusMin2Anlg.Name = "lblStatusMin2Anlg"
        Me.lblStatusMin2Anlg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusMin2Anlg.Size = New System.Drawing.Size(60, 13)
        Me.lblStatusMin2Anlg.TabIndex = 104
        Me.lblStatusMin2Anlg.Text = "Min 2 Anlg:"
        Me.lblStatusMin2Anlg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusMin2CDMA
        '
        Me.lblStatusMin2CDMA.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusMin2CDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusMin2CDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusMin2CDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusMin2CDMA.Location = New System.Drawing.Point(53, 199)
        Me.lblStatusMin2CDMA.Name = "lblStatusMin2CDMA"
        Me.lblStatusMin2CDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusMin2CDMA.Size = New System.Drawing.Size(70, 13)
        Me.lblStatusMin2CDMA.TabIndex = 103
        Me.lblStatusMin2CDMA.Text = "Min 2 CDMA:"
        Me.lblStatusMin2CDMA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusCurrentChan
        '
        Me.lblStatusCurrentChan.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusCurrentChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusCurrentChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusCurrentChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusCurrentChan.Location = New System.Drawing.Point(264, 133)
        Me.lblStatusCurrentChan.Name = "lblStatusCurrentChan"
        Me.lblStatusCurrentChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusCurrentChan.Size = New System.Drawing.Size(88, 13)
        Me.lblStatusCurrentChan.TabIndex = 102
        Me.lblStatusCurrentChan.Text = "Current Chan:"
        Me.lblStatusCurrentChan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusEntryReason
        '
        Me.lblStatusEntryReason.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusEntryReason.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusEntryReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusEntryReason.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusEntryReason.Location = New System.Drawing.Point(264, 112)
        Me.lblStatusEntryReason.Name = "lblStatusEntryReason"
        Me.lblStatusEntryReason.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusEntryReason.Size = New System.Drawing.Size(88, 13)
        Me.lblStatusEntryReason.TabIndex = 101
        Me.lblStatusEntryReason.Text = "Entry Reason:"
        Me.lblStatusEntryReason.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusAnlgWordSyncs
        '
        Me.lblStatusAnlgWordSyncs.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusAnlgWordSyncs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusAnlgWordSyncs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusAnlgWordSyncs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusAnlgWordSyncs.Location = New System.Drawing.Point(256, 91)
        Me.lblStatusAnlgWordSyncs.Name = "lblStatusAnlgWordSyncs"
        Me.lblStatusAnlgWordSyncs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusAnlgWordSyncs.Size = New System.Drawing.Size(96, 13)
        Me.lblStatusAnlgWordSyncs.TabIndex = 100
        Me.lblStatusAnlgWordSyncs.Text = "Anlg Word Syncs:"
        Me.lblStatusAnlgWordSyncs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusAnlgBadFrames
        '
        Me.lblStatusAnlgBadFrames.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusAnlgBadFrames.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusAnlgBadFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusAnlgBadFrames.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusAnlgBadFrames.Location = New System.Drawing.Point(264, 66)
        Me.lblStatusAnlgBadFrames.Name = "lblStatusAnlgBadFrames"
        Me.lblStatusAnlgBadFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusAnlgBadFrames.Size = New System.Drawing.Size(95, 13)
        Me.lblStatusAnlgBadFrames.TabIndex = 99
        Me.lblStatusAnlgBadFrames.Text = "Anlg Bad Frames:"
        Me.lblStatusAnlgBadFrames.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusAnlgCorrFrames
        '
        Me.lblStatusAnlgCorrFrames.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusAnlgCorrFrames.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusAnlgCorrFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusAnlgCorrFrames.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusAnlgCorrFrames.Location = New System.Drawing.Point(22, 285)
        Me.lblStatusAnlgCorrFrames.Name = "lblStatusAnlgCorrFrames"
        Me.lblStatusAnlgCorrFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusAnlgCorrFrames.Size = New System.Drawing.Size(96, 13)
        Me.lblStatusAnlgCorrFrames.TabIndex = 98
        Me.lblStatusAnlgCorrFrames.Text = "Anlg Corr Frames:"
        Me.lblStatusAnlgCorrFrames.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusCDMAGoodFrames
        '
        Me.lblStatusCDMAGoodFrames.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusCDMAGoodFrames.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusCDMAGoodFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusCDMAGoodFrames.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusCDMAGoodFrames.Location = New System.Drawing.Point(14, 264)
        Me.lblStatusCDMAGoodFrames.Name = "lblStatusCDMAGoodFrames"
        Me.lblStatusCDMAGoodFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusCDMAGoodFrames.Size = New System.Drawing.Size(110, 13)
        Me.lblStatusCDMAGoodFrames.TabIndex = 97
        Me.lblStatusCDMAGoodFrames.Text = "CDMA Good Frames:"
        Me.lblStatusCDMAGoodFrames.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusCDMARxState
        '
        Me.lblStatusCDMARxState.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusCDMARxState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusCDMARxState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusCDMARxState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusCDMARxState.Location = New System.Drawing.Point(30, 243)
        Me.lblStatusCDMARxState.Name = "lblStatusCDMARxState"
        Me.lblStatusCDMARxState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusCDMARxState.Size = New System.Drawing.Size(88, 13)
        Me.lblStatusCDMARxState.TabIndex = 96
        Me.lblStatusCDMARxState.Text = "CDMA Rx State:"
        Me.lblStatusCDMARxState.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusCDMACodeChan
        '
        Me.lblStatusCDMACodeChan.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusCDMACodeChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusCDMACodeChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusCDMACodeChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusCDMACodeChan.Location = New System.Drawing.Point(248, 154)
        Me.lblStatusCDMACodeChan.Name = "lblStatusCDMACodeChan"
        Me.lblStatusCDMACodeChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusCDMACodeChan.Size = New System.Drawing.Size(104, 13)
        Me.lblStatusCDMACodeChan.TabIndex = 95
        Me.lblStatusCDMACodeChan.Text = "CDMA Code Chan:"
        Me.lblStatusCDMACodeChan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusPower
        '
        Me.lblStatusPower.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusPower.Location = New System.Drawing.Point(296, 288)
        Me.lblStatusPower.Name = "lblStatusPower"
        Me.lblStatusPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusPower.Size = New System.Drawing.Size(56, 13)
        Me.lblStatusPower.TabIndex = 94
        Me.lblStatusPower.Text = "Power:"
        Me.lblStatusPower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusRSSI
        '
        Me.lblStatusRSSI.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusRSSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusRSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusRSSI.Location = New System.Drawing.Point(251, 267)
        Me.lblStatusRSSI.Name = "lblStatusRSSI"
        Me.lblStatusRSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusRSSI.Size = New System.Drawing.Size(101, 13)
        Me.lblStatusRSSI.TabIndex = 93
        Me.lblStatusRSSI.Text = "AMPS RSSI:"
        Me.lblStatusRSSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusLOCAID
        '
        Me.lblStatusLOCAID.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusLOCAID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusLOCAID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusLOCAID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusLOCAID.Location = New System.Drawing.Point(296, 242)
        Me.lblStatusLOCAID.Name = "lblStatusLOCAID"
        Me.lblStatusLOCAID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusLOCAID.Size = New System.Drawing.Size(56, 13)
        Me.lblStatusLOCAID.TabIndex = 92
        Me.lblStatusLOCAID.Text = "LOCAID:"
        Me.lblStatusLOCAID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusNid
        '
        Me.lblStatusNid.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusNid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusNid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusNid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusNid.Location = New System.Drawing.Point(296, 221)
        Me.lblStatusNid.Name = "lblStatusNid"
        Me.lblStatusNid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusNid.Size = New System.Drawing.Size(56, 13)
        Me.lblStatusNid.TabIndex = 91
        Me.lblStatusNid.Text = "NID:"
        Me.lblStatusNid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusSid
        '
        Me.lblStatusSid.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusSid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusSid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusSid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusSid.Location = New System.Drawing.Point(312, 200)
        Me.lblStatusSid.Name = "lblStatusSid"
        Me.lblStatusSid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusSid.Size = New System.Drawing.Size(40, 13)
        Me.lblStatusSid.TabIndex = 90
        Me.lblStatusSid.Text = "SID:"
        Me.lblStatusSid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusPilotBase
        '
        Me.lblStatusPilotBase.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusPilotBase.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusPilotBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPilotBase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusPilotBase.Location = New System.Drawing.Point(280, 179)
        Me.lblStatusPilotBase.Name = "lblStatusPilotBase"
        Me.lblStatusPilotBase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusPilotBase.Size = New System.Drawing.Size(72, 13)
        Me.lblStatusPilotBase.TabIndex = 89
        Me.lblStatusPilotBase.Text = "Pilot Base:"
        Me.lblStatusPilotBase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatusPolling
        '
        Me.lblStatusPolling.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatusPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatusPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatusPolling.Location = New System.Drawing.Point(280, 24)
        Me.lblStatusPolling.Name = "lblStatusPolling"
        Me.lblStatusPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatusPolling.Size = New System.Drawing.Size(137, 17)
        Me.lblStatusPolling.TabIndex = 88
        Me.lblStatusPolling.Text = "Sec. Between polling loops:"
        Me.lblStatusPolling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmState
        '
        Me.frmState.BackColor = System.Drawing.SystemColors.Control
        Me.frmState.Controls.Add(Me.cmdPhoneStatePollOff)
        Me.frmState.Controls.Add(Me.cmdPhoneStatePollOn)
        Me.frmState.Controls.Add(Me.cmdPhoneState)
        Me.frmState.Controls.Add(Me.txtPhoneState)
        Me.frmState.Controls.Add(Me.txtPhoneStateEventCount)
        Me.frmState.Controls.Add(Me.txtPhoneStatePolling)
        Me.frmState.Controls.Add(Me.lblPhoneStateEventCount)
        Me.frmState.Controls.Add(Me.lblPhoneStatePolling)
        Me.frmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmState.Location = New System.Drawing.Point(472, 112)
        Me.frmState.Name = "frmState"
        Me.frmState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmState.Size = New System.Drawing.Size(201, 121)
        Me.frmState.TabIndex = 50
        Me.frmState.TabStop = False
        Me.frmState.Text = "State"
        '
        'cmdPhoneStatePollOff
        '
        Me.cmdPhoneStatePollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneStatePollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneStatePollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneStatePollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneStatePollOff.Location = New System.Drawing.Point(128, 16)
        Me.cmdPhoneStatePollOff.Name = "cmdPhoneStatePollOff"
        Me.cmdPhoneStatePollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneStatePollOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdPhoneStatePollOff.TabIndex = 51
        Me.cmdPhoneStatePollOff.Text = "Poll OFF"
        Me.cmdPhoneStatePollOff.UseVisualStyleBackColor = False
        '
        'cmdPhoneStatePollOn
        '
        Me.cmdPhoneStatePollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneStatePollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneStatePollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneStatePollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneStatePollOn.Location = New System.Drawing.Point(72, 16)
        Me.cmdPhoneStatePollOn.Name = "cmdPhoneStatePollOn"
        Me.cmdPhoneStatePollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneStatePollOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdPhoneStatePollOn.TabIndex = 53
        Me.cmdPhoneStatePollOn.Text = "Poll ON"
        Me.cmdPhoneStatePollOn.UseVisualStyleBackColor = False
        '
        'cmdPhoneState
        '
        Me.cmdPhoneState.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneState.Location = New System.Drawing.Point(32, 16)
        Me.cmdPhoneState.Name = "cmdPhoneState"
        Me.cmdPhoneState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneState.Size = New System.Drawing.Size(41, 19)
        Me.cmdPhoneState.TabIndex = 56
        Me.cmdPhoneState.Text = "Get"
        Me.cmdPhoneState.UseVisualStyleBackColor = False
        '
        'txtPhoneState
        '
        Me.txtPhoneState.AcceptsReturn = True
        Me.txtPhoneState.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhoneState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhoneState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneState.Location = New System.Drawing.Point(8, 72)
        Me.txtPhoneState.MaxLength = 0
        Me.txtPhoneState.Name = "txtPhoneState"
        Me.txtPhoneState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneState.Size = New System.Drawing.Size(185, 20)
        Me.txtPhoneState.TabIndex = 55
        Me.txtPhoneState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPhoneStateEventCount
        '
        Me.txtPhoneStateEventCount.AcceptsReturn = True
        Me.txtPhoneStateEventCount.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhoneStateEventCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneStateEventCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhoneStateEventCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneStateEventCount.Location = New System.Drawing.Point(120, 96)
        Me.txtPhoneStateEventCount.MaxLength = 0
        Me.txtPhoneStateEventCount.Name = "txtPhoneStateEventCount"
        Me.txtPhoneStateEventCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneStateEventCount.Size = New System.Drawing.Size(73, 20)
        Me.txtPhoneStateEventCount.TabIndex = 54
        Me.txtPhoneStateEventCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPhoneStatePolling
        '
        Me.txtPhoneStatePolling.AcceptsReturn = True
        Me.txtPhoneStatePolling.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhoneStatePolling.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneStatePolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhoneStatePolling.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneStatePolling.Location = New System.Drawing.Point(168, 40)
        Me.txtPhoneStatePolling.MaxLength = 0
        Me.txtPhoneStatePolling.Name = "txtPhoneStatePolling"
        Me.txtPhoneStatePolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneStatePolling.Size = New System.Drawing.Size(25, 20)
        Me.txtPhoneStatePolling.TabIndex = 52
        Me.txtPhoneStatePolling.Text = "1"
        Me.txtPhoneStatePolling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPhoneStateEventCount
        '
        Me.lblPhoneStateEventCount.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhoneStateEventCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhoneStateEventCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneStateEventCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhoneStateEventCount.Location = New System.Drawing.Point(40, 96)
        Me.lblPhoneStateEventCount.Name = "lblPhoneStateEventCount"
        Me.lblPhoneStateEventCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhoneStateEventCount.Size = New System.Drawing.Size(73, 17)
        Me.lblPhoneStateEventCount.TabIndex = 58
        Me.lblPhoneStateEventCount.Text = "Event Count:"
        Me.lblPhoneStateEventCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPhoneStatePolling
        '
        Me.lblPhoneStatePolling.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhoneStatePolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhoneStatePolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneStatePolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhoneStatePolling.Location = New System.Drawing.Point(24, 40)
        Me.lblPhoneStatePolling.Name = "lblPhoneStatePolling"
        Me.lblPhoneStatePolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhoneStatePolling.Size = New System.Drawing.Size(137, 17)
        Me.lblPhoneStatePolling.TabIndex = 57
        Me.lblPhoneStatePolling.Text = "Sec. Between polling loops:"
        Me.lblPhoneStatePolling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmCallEnd
        '
        Me.frmCallEnd.BackColor = System.Drawing.SystemColors.Control
        Me.frmCallEnd.Controls.Add(Me.cmdEndCall)
        Me.frmCallEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCallEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCallEnd.Location = New System.Drawing.Point(336, 64)
        Me.frmCallEnd.Name = "frmCallEnd"
        Me.frmCallEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCallEnd.Size = New System.Drawing.Size(97, 41)
        Me.frmCallEnd.TabIndex = 48
        Me.frmCallEnd.TabStop = False
        Me.frmCallEnd.Text = "Call End"
        '
        'cmdEndCall
        '
        Me.cmdEndCall.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEndCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEndCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEndCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEndCall.Location = New System.Drawing.Point(24, 16)
        Me.cmdEndCall.Name = "cmdEndCall"
        Me.cmdEndCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEndCall.Size = New System.Drawing.Size(54, 19)
        Me.cmdEndCall.TabIndex = 49
        Me.cmdEndCall.Text = "Execute"
        Me.cmdEndCall.UseVisualStyleBackColor = False
        '
        'frmCallOrig
        '
        Me.frmCallOrig.BackColor = System.Drawing.SystemColors.Control
        Me.frmCallOrig.Controls.Add(Me.cmdDialCall)
        Me.frmCallOrig.Controls.Add(Me.comboCallOrigServiceOption)
        Me.frmCallOrig.Controls.Add(Me.txtCallOrigDigits)
        Me.frmCallOrig.Controls.Add(Me.lblCallOrigSO)
        Me.frmCallOrig.Controls.Add(Me.lblCallOrigDigits)
        Me.frmCallOrig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCallOrig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCallOrig.Location = New System.Drawing.Point(472, 0)
        Me.frmCallOrig.Name = "frmCallOrig"
        Me.frmCallOrig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCallOrig.Size = New System.Drawing.Size(201, 112)
        Me.frmCallOrig.TabIndex = 42
        Me.frmCallOrig.TabStop = False
        Me.frmCallOrig.Text = "Call Orig"
        '
        'cmdDialCall
        '
        Me.cmdDialCall.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDialCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDialCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDialCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDialCall.Location = New System.Drawing.Point(136, 64)
        Me.cmdDialCall.Name = "cmdDialCall"
        Me.cmdDialCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDialCall.Size = New System.Drawing.Size(54, 19)
        Me.cmdDialCall.TabIndex = 45
        Me.cmdDialCall.Text = "Execute"
        Me.cmdDialCall.UseVisualStyleBackColor = False
        '
        'comboCallOrigServiceOption
        '
        Me.comboCallOrigServiceOption.BackColor = System.Drawing.SystemColors.Window
        Me.comboCallOrigServiceOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboCallOrigServiceOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboCallOrigServiceOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCallOrigServiceOption.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboCallOrigServiceOption.Items.AddRange(New Object() {"01 - Voice (IS-96)", "02 - 8K Loopback", "03 - Markov (old 8K)", "05 - Voice (IS-96-A)", "06 - Voice (13K)", "07 - RS2 Markov (new 13K)", "08 - RS1 Markov (new 8K)", "09 - 13K Loopback", "0A - 13K Markov (old 13K)", "0B - EVRC"})
        Me.comboCallOrigServiceOption.Location = New System.Drawing.Point(8, 32)
        Me.comboCallOrigServiceOption.Name = "comboCallOrigServiceOption"
        Me.comboCallOrigServiceOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboCallOrigServiceOption.Size = New System.Drawing.Size(177, 21)
        Me.comboCallOrigServiceOption.TabIndex = 44
        '
        'txtCallOrigDigits
        '
        Me.txtCallOrigDigits.AcceptsReturn = True
        Me.txtCallOrigDigits.BackColor = System.Drawing.SystemColors.Window
        Me.txtCallOrigDigits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCallOrigDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCallOrigDigits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCallOrigDigits.Location = New System.Drawing.Point(16, 88)
        Me.txtCallOrigDigits.MaxLength = 32
        Me.txtCallOrigDigits.Name = "txtCallOrigDigits"
        Me.txtCallOrigDigits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCallOrigDigits.Size = New System.Drawing.Size(97, 20)
        Me.txtCallOrigDigits.TabIndex = 43
        Me.txtCallOrigDigits.Text = "555"
        '
        'lblCallOrigSO
        '
        Me.lblCallOrigSO.BackColor = System.Drawing.SystemColors.Control
        Me.lblCallOrigSO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCallOrigSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallOrigSO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCallOrigSO.Location = New System.Drawing.Point(16, 16)
        Me.lblCallOrigSO.Name = "lblCallOrigSO"
        Me.lblCallOrigSO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCallOrigSO.Size = New System.Drawing.Size(89, 17)
        Me.lblCallOrigSO.TabIndex = 47
        Me.lblCallOrigSO.Text = "Service Option"
        '
        'lblCallOrigDigits
        '
        Me.lblCallOrigDigits.BackColor = System.Drawing.SystemColors.Control
        Me.lblCallOrigDigits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCallOrigDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallOrigDigits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCallOrigDigits.Location = New System.Drawing.Point(16, 56)
        Me.lblCallOrigDigits.Name = "lblCallOrigDigits"
        Me.lblCallOrigDigits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCallOrigDigits.Size = New System.Drawing.Size(89, 25)
        Me.lblCallOrigDigits.TabIndex = 46
        Me.lblCallOrigDigits.Text = "Digits to dial with: 32 max"
        '
        'frmDirectedTest
        '
        Me.frmDirectedTest.BackColor = System.Drawing.SystemColors.Control
        Me.frmDirectedTest.Controls.Add(Me.comboDirectedTestCode)
        Me.frmDirectedTest.Controls.Add(Me.txtDirectedTestParameters)
        Me.frmDirectedTest.Controls.Add(Me.cmdDirectedTest)
        Me.frmDirectedTest.Controls.Add(Me.txtDirectedTestResults)
        Me.frmDirectedTest.Controls.Add(Me.lblDirectedTestCode)
        Me.frmDirectedTest.Controls.Add(Me.lblDirectedTestParameters)
        Me.frmDirectedTest.Controls.Add(Me.lblDirectedTestResults)
        Me.frmDirectedTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDirectedTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDirectedTest.Location = New System.Drawing.Point(472, 232)
        Me.frmDirectedTest.Name = "frmDirectedTest"
        Me.frmDirectedTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDirectedTest.Size = New System.Drawing.Size(201, 201)
        Me.frmDirectedTest.TabIndex = 34
        Me.frmDirectedTest.TabStop = False
        Me.frmDirectedTest.Text = "Directed Test"
        '
        'comboDirectedTestCode
        '
        Me.comboDirectedTestCode.BackColor = System.Drawing.SystemColors.Window
        Me.comboDirectedTestCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboDirectedTestCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboDirectedTestCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboDirectedTestCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboDirectedTestCode.Items.AddRange(New Object() {"00 - Carrier On", "01 - Carrier Off", "02 - Load Synth", "03 - Set ATTN", "04 - Rx Mute", "05 - Rx Unmute", "06 - Tx Mute", "07 - Tx Unmute", "08 - ST On", "09 - ST Off", "0F - RCVS1 Test", "10 - WSTS Test", "11 - SAT On", "12 - SAT Off", "13 - Terminate Test", "14 - CDATA Test", "15 - DTMF On", "16 - DTMF Off", "17 - Compandor On", "18 - Compandor Off", "19 - RSSI Test"})
        Me.comboDirectedTestCode.Location = New System.Drawing.Point(8, 32)
        Me.comboDirectedTestCode.Name = "comboDirectedTestCode"
        Me.comboDirectedTestCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboDirectedTestCode.Size = New System.Drawing.Size(185, 21)
        Me.comboDirectedTestCode.TabIndex = 38
        '
        'txtDirectedTestParameters
        '
        Me.txtDirectedTestParameters.AcceptsReturn = True
        Me.txtDirectedTestParameters.BackColor = System.Drawing.SystemColors.Window
        Me.txtDirectedTestParameters.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDirectedTestParameters.Enabled = False
        Me.txtDirectedTestParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirectedTestParameters.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDirectedTestParameters.Location = New System.Drawing.Point(56, 112)
        Me.txtDirectedTestParameters.MaxLength = 0
        Me.txtDirectedTestParameters.Name = "txtDirectedTestParameters"
        Me.txtDirectedTestParameters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDirectedTestParameters.Size = New System.Drawing.Size(89, 20)
        Me.txtDirectedTestParameters.TabIndex = 37
        Me.txtDirectedTestParameters.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDirectedTest
        '
        Me.cmdDirectedTest.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDirectedTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDirectedTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDirectedTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDirectedTest.Location = New System.Drawing.Point(64, 136)
        Me.cmdDirectedTest.Name = "cmdDirectedTest"
        Me.cmdDirectedTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDirectedTest.Size = New System.Drawing.Size(73, 21)
        Me.cmdDirectedTest.TabIndex = 36
        Me.cmdDirectedTest.Text = "Execute"
        Me.cmdDirectedTest.UseVisualStyleBackColor = False
        '
        'txtDirectedTestResults
        '
        Me.txtDirectedTestResults.AcceptsReturn = True
        Me.txtDirectedTestResults.BackColor = System.Drawing.SystemColors.Window
        Me.txtDirectedTestResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDirectedTestResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirectedTestResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDirectedTestResults.Location = New System.Drawing.Point(56, 176)
        Me.txtDirectedTestResults.MaxLength = 0
        Me.txtDirectedTestResults.Name = "txtDirectedTestResults"
        Me.txtDirectedTestResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDirectedTestResults.Size = New System.Drawing.Size(89, 20)
        Me.txtDirectedTestResults.TabIndex = 35
        Me.txtDirectedTestResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDirectedTestCode
        '
        Me.lblDirectedTestCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblDirectedTestCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDirectedTestCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectedTestCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDirectedTestCode.Location = New System.Drawing.Point(16, 16)
        Me.lblDirectedTestCode.Name = "lblDirectedTestCode"
        Me.lblDirectedTestCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDirectedTestCode.Size = New System.Drawing.Size(105, 17)
        Me.lblDirectedTestCode.TabIndex = 41
        Me.lblDirectedTestCode.Text = "Test Code"
        '
        'lblDirectedTestParameters
        '
        Me.lblDirectedTestParameters.BackColor = System.Drawing.SystemColors.Control
        Me.lblDirectedTestParameters.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDirectedTestParameters.Enabled = False
        Me.lblDirectedTestParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectedTestParameters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDirectedTestParameters.Location = New System.Drawing.Point(24, 56)
        Me.lblDirectedTestParameters.Name = "lblDirectedTestParameters"
        Me.lblDirectedTestParameters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDirectedTestParameters.Size = New System.Drawing.Size(153, 57)
        Me.lblDirectedTestParameters.TabIndex = 40
        Me.lblDirectedTestParameters.Text = "Test Parameters: If applicable.  Enter data in Decimal, except for CDATA test.  E" & _
            "nter 6 bytes hex for CDATA test ."
        '
        'lblDirectedTestResults
        '
        Me.lblDirectedTestResults.BackColor = System.Drawing.SystemColors.Control
        Me.lblDirectedTestResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDirectedTestResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectedTestResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDirectedTestResults.Location = New System.Drawing.Point(48, 160)
        Me.lblDirectedTestResults.Name = "lblDirectedTestResults"
        Me.lblDirectedTestResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDirectedTestResults.Size = New System.Drawing.Size(113, 17)
        Me.lblDirectedTestResults.TabIndex = 39
        Me.lblDirectedTestResults.Text = "Results: If applicable"
        '
        'frmTemporalAnalyzer
        '
        Me.frmTemporalAnalyzer.BackColor = System.Drawing.SystemColors.Control
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtRxAGCDBM)
        Me.frmTemporalAnalyzer.Controls.Add(Me.cmdTemporalAnalyzerPollOff)
        Me.frmTemporalAnalyzer.Controls.Add(Me.cmdTemporalAnalyzerPollOn)
        Me.frmTemporalAnalyzer.Controls.Add(Me.cmdTemporalAnalyzer)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerRXAGC)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerTXADJ)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerTXVoc)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerRXVoc)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerFERBadFrames)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerFERTotalFrames)
        Me.frmTemporalAnalyzer.Controls.Add(Me.txtTemporalAnalyzerPolling)
        Me.frmTemporalAnalyzer.Controls.Add(Me.Label1)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerRXAGC)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerTXADJ)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerTXVoc)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerRXVoc)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerFERBadFrames)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerFERTotalFrames)
        Me.frmTemporalAnalyzer.Controls.Add(Me.lblTemporalAnalyzerPolling)
        Me.frmTemporalAnalyzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTemporalAnalyzer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTemporalAnalyzer.Location = New System.Drawing.Point(680, 0)
        Me.frmTemporalAnalyzer.Name = "frmTemporalAnalyzer"
        Me.frmTemporalAnalyzer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTemporalAnalyzer.Size = New System.Drawing.Size(225, 209)
        Me.frmTemporalAnalyzer.TabIndex = 16
        Me.frmTemporalAnalyzer.TabStop = False
        Me.frmTemporalAnalyzer.Text = "Temporal Analyzer"
        '
        'txtRxAGCDBM
        '
        Me.txtRxAGCDBM.AcceptsReturn = True
        Me.txtRxAGCDBM.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGCDBM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGCDBM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGCDBM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGCDBM.Location = New System.Drawing.Point(184, 64)
        Me.txtRxAGCDBM.MaxLength = 0
        Me.txtRxAGCDBM.Name = "txtRxAGCDBM"
        Me.txtRxAGCDBM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGCDBM.Size = New System.Drawing.Size(33, 20)
        Me.txtRxAGCDBM.TabIndex = 127
        Me.txtRxAGCDBM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTemporalAnalyzerPollOff
        '
        Me.cmdTemporalAnalyzerPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTemporalAnalyzerPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTemporalAnalyzerPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTemporalAnalyzerPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTemporalAnalyzerPollOff.Location = New System.Drawing.Point(120, 16)
        Me.cmdTemporalAnalyzerPollOff.Name = "cmdTemporalAnalyzerPollOff"
        Me.cmdTemporalAnalyzerPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTemporalAnalyzerPollOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTemporalAnalyzerPollOff.TabIndex = 17
        Me.cmdTemporalAnalyzerPollOff.Text = "Poll OFF"
        Me.cmdTemporalAnalyzerPollOff.UseVisualStyleBackColor = False
        '
        'cmdTemporalAnalyzerPollOn
        '
        Me.cmdTemporalAnalyzerPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTemporalAnalyzerPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTemporalAnalyzerPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTemporalAnalyzerPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTemporalAnalyzerPollOn.Location = New System.Drawing.Point(64, 16)
        Me.cmdTemporalAnalyzerPollOn.Name = "cmdTemporalAnalyzerPollOn"
        Me.cmdTemporalAnalyzerPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTemporalAnalyzerPollOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTemporalAnalyzerPollOn.TabIndex = 18
        Me.cmdTemporalAnalyzerPollOn.Text = "Poll ON"
        Me.cmdTemporalAnalyzerPollOn.UseVisualStyleBackColor = False
        '
        'cmdTemporalAnalyzer
        '
        Me.cmdTemporalAnalyzer.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTemporalAnalyzer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTemporalAnalyzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTemporalAnalyzer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTemporalAnalyzer.Location = New System.Drawing.Point(16, 16)
        Me.cmdTemporalAnalyzer.Name = "cmdTemporalAnalyzer"
        Me.cmdTemporalAnalyzer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTemporalAnalyzer.Size = New System.Drawing.Size(49, 19)
        Me.cmdTemporalAnalyzer.TabIndex = 26
        Me.cmdTemporalAnalyzer.Text = "Get"
        Me.cmdTemporalAnalyzer.UseVisualStyleBackColor = False
        '
        'txtTemporalAnalyzerRXAGC
        '
        Me.txtTemporalAnalyzerRXAGC.AcceptsReturn = True
        Me.txtTemporalAnalyzerRXAGC.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerRXAGC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerRXAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerRXAGC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerRXAGC.Location = New System.Drawing.Point(128, 64)
        Me.txtTemporalAnalyzerRXAGC.MaxLength = 0
        Me.txtTemporalAnalyzerRXAGC.Name = "txtTemporalAnalyzerRXAGC"
        Me.txtTemporalAnalyzerRXAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerRXAGC.Size = New System.Drawing.Size(49, 20)
        Me.txtTemporalAnalyzerRXAGC.TabIndex = 25
        Me.txtTemporalAnalyzerRXAGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerTXADJ
        '
        Me.txtTemporalAnalyzerTXADJ.AcceptsReturn = True
        Me.txtTemporalAnalyzerTXADJ.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerTXADJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerTXADJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerTXADJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerTXADJ.Location = New System.Drawing.Point(128, 88)
        Me.txtTemporalAnalyzerTXADJ.MaxLength = 0
        Me.txtTemporalAnalyzerTXADJ.Name = "txtTemporalAnalyzerTXADJ"
        Me.txtTemporalAnalyzerTXADJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerTXADJ.Size = New System.Drawing.Size(49, 20)
        Me.txtTemporalAnalyzerTXADJ.TabIndex = 24
        Me.txtTemporalAnalyzerTXADJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerTXVoc
        '
        Me.txtTemporalAnalyzerTXVoc.AcceptsReturn = True
        Me.txtTemporalAnalyzerTXVoc.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerTXVoc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerTXVoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerTXVoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerTXVoc.Location = New System.Drawing.Point(88, 112)
        Me.txtTemporalAnalyzerTXVoc.MaxLength = 0
        Me.txtTemporalAnalyzerTXVoc.Name = "txtTemporalAnalyzerTXVoc"
        Me.txtTemporalAnalyzerTXVoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerTXVoc.Size = New System.Drawing.Size(89, 20)
        Me.txtTemporalAnalyzerTXVoc.TabIndex = 23
        Me.txtTemporalAnalyzerTXVoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerRXVoc
        '
        Me.txtTemporalAnalyzerRXVoc.AcceptsReturn = True
        Me.txtTemporalAnalyzerRXVoc.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerRXVoc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerRXVoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerRXVoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerRXVoc.Location = New System.Drawing.Point(88, 136)
        Me.txtTemporalAnalyzerRXVoc.MaxLength = 0
        Me.txtTemporalAnalyzerRXVoc.Name = "txtTemporalAnalyzerRXVoc"
        Me.txtTemporalAnalyzerRXVoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerRXVoc.Size = New System.Drawing.Size(89, 20)
        Me.txtTemporalAnalyzerRXVoc.TabIndex = 22
        Me.txtTemporalAnalyzerRXVoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerFERBadFrames
        '
        Me.txtTemporalAnalyzerFERBadFrames.AcceptsReturn = True
        Me.txtTemporalAnalyzerFERBadFrames.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerFERBadFrames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerFERBadFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerFERBadFrames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerFERBadFrames.Location = New System.Drawing.Point(112, 160)
        Me.txtTemporalAnalyzerFERBadFrames.MaxLength = 0
        Me.txtTemporalAnalyzerFERBadFrames.Name = "txtTemporalAnalyzerFERBadFrames"
        Me.txtTemporalAnalyzerFERBadFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerFERBadFrames.Size = New System.Drawing.Size(65, 20)
        Me.txtTemporalAnalyzerFERBadFrames.TabIndex = 21
        Me.txtTemporalAnalyzerFERBadFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerFERTotalFrames
        '
        Me.txtTemporalAnalyzerFERTotalFrames.AcceptsReturn = True
        Me.txtTemporalAnalyzerFERTotalFrames.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerFERTotalFrames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerFERTotalFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerFERTotalFrames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerFERTotalFrames.Location = New System.Drawing.Point(112, 184)
        Me.txtTemporalAnalyzerFERTotalFrames.MaxLength = 0
        Me.txtTemporalAnalyzerFERTotalFrames.Name = "txtTemporalAnalyzerFERTotalFrames"
        Me.txtTemporalAnalyzerFERTotalFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerFERTotalFrames.Size = New System.Drawing.Size(65, 20)
        Me.txtTemporalAnalyzerFERTotalFrames.TabIndex = 20
        Me.txtTemporalAnalyzerFERTotalFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTemporalAnalyzerPolling
        '
        Me.txtTemporalAnalyzerPolling.AcceptsReturn = True
        Me.txtTemporalAnalyzerPolling.BackColor = System.Drawing.SystemColors.Window
        Me.txtTemporalAnalyzerPolling.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTemporalAnalyzerPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemporalAnalyzerPolling.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemporalAnalyzerPolling.Location = New System.Drawing.Point(152, 40)
        Me.txtTemporalAnalyzerPolling.MaxLength = 0
        Me.txtTemporalAnalyzerPolling.Name = "txtTemporalAnalyzerPolling"
        Me.txtTemporalAnalyzerPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTemporalAnalyzerPolling.Size = New System.Drawing.Size(25, 20)
        Me.txtTemporalAnalyzerPolling.TabIndex = 19
        Me.txtTemporalAnalyzerPolling.Text = "1"
        Me.txtTemporalAnalyzerPolling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(184, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "dBm"
        '
        'lblTemporalAnalyzerRXAGC
        '
        Me.lblTemporalAnalyzerRXAGC.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerRXAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerRXAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerRXAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerRXAGC.Location = New System.Drawing.Point(56, 64)
        Me.lblTemporalAnalyzerRXAGC.Name = "lblTemporalAnalyzerRXAGC"
        Me.lblTemporalAnalyzerRXAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerRXAGC.Size = New System.Drawing.Size(65, 17)
        Me.lblTemporalAnalyzerRXAGC.TabIndex = 33
        Me.lblTemporalAnalyzerRXAGC.Text = "RX AGC:"
        Me.lblTemporalAnalyzerRXAGC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerTXADJ
        '
        Me.lblTemporalAnalyzerTXADJ.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerTXADJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerTXADJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerTXADJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerTXADJ.Location = New System.Drawing.Point(56, 88)
        Me.lblTemporalAnalyzerTXADJ.Name = "lblTemporalAnalyzerTXADJ"
        Me.lblTemporalAnalyzerTXADJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerTXADJ.Size = New System.Drawing.Size(65, 17)
        Me.lblTemporalAnalyzerTXADJ.TabIndex = 32
        Me.lblTemporalAnalyzerTXADJ.Text = "TX ADJ:"
        Me.lblTemporalAnalyzerTXADJ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerTXVoc
        '
        Me.lblTemporalAnalyzerTXVoc.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerTXVoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerTXVoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerTXVoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerTXVoc.Location = New System.Drawing.Point(16, 112)
        Me.lblTemporalAnalyzerTXVoc.Name = "lblTemporalAnalyzerTXVoc"
        Me.lblTemporalAnalyzerTXVoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerTXVoc.Size = New System.Drawing.Size(70, 17)
        Me.lblTemporalAnalyzerTXVoc.TabIndex = 31
        Me.lblTemporalAnalyzerTXVoc.Text = "TX Voc Rate:"
        Me.lblTemporalAnalyzerTXVoc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerRXVoc
        '
        Me.lblTemporalAnalyzerRXVoc.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerRXVoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerRXVoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerRXVoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerRXVoc.Location = New System.Drawing.Point(8, 136)
        Me.lblTemporalAnalyzerRXVoc.Name = "lblTemporalAnalyzerRXVoc"
        Me.lblTemporalAnalyzerRXVoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerRXVoc.Size = New System.Drawing.Size(73, 17)
        Me.lblTemporalAnalyzerRXVoc.TabIndex = 30
        Me.lblTemporalAnalyzerRXVoc.Text = "RX Voc Rate:"
        Me.lblTemporalAnalyzerRXVoc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerFERBadFrames
        '
        Me.lblTemporalAnalyzerFERBadFrames.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerFERBadFrames.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerFERBadFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerFERBadFrames.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerFERBadFrames.Location = New System.Drawing.Point(16, 160)
        Me.lblTemporalAnalyzerFERBadFrames.Name = "lblTemporalAnalyzerFERBadFrames"
        Me.lblTemporalAnalyzerFERBadFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerFERBadFrames.Size = New System.Drawing.Size(89, 17)
        Me.lblTemporalAnalyzerFERBadFrames.TabIndex = 29
        Me.lblTemporalAnalyzerFERBadFrames.Text = "FER Bad Frames:"
        Me.lblTemporalAnalyzerFERBadFrames.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerFERTotalFrames
        '
        Me.lblTemporalAnalyzerFERTotalFrames.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerFERTotalFrames.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerFERTotalFrames.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerFERTotalFrames.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerFERTotalFrames.Location = New System.Drawing.Point(16, 184)
        Me.lblTemporalAnalyzerFERTotalFrames.Name = "lblTemporalAnalyzerFERTotalFrames"
        Me.lblTemporalAnalyzerFERTotalFrames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerFERTotalFrames.Size = New System.Drawing.Size(92, 17)
        Me.lblTemporalAnalyzerFERTotalFrames.TabIndex = 28
        Me.lblTemporalAnalyzerFERTotalFrames.Text = "FER Total Frames:"
        Me.lblTemporalAnalyzerFERTotalFrames.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTemporalAnalyzerPolling
        '
        Me.lblTemporalAnalyzerPolling.BackColor = System.Drawing.SystemColors.Control
        Me.lblTemporalAnalyzerPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTemporalAnalyzerPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemporalAnalyzerPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemporalAnalyzerPolling.Location = New System.Drawing.Point(8, 40)
        Me.lblTemporalAnalyzerPolling.Name = "lblTemporalAnalyzerPolling"
        Me.lblTemporalAnalyzerPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTemporalAnalyzerPolling.Size = New System.Drawing.Size(137, 17)
        Me.lblTemporalAnalyzerPolling.TabIndex = 27
        Me.lblTemporalAnalyzerPolling.Text = "Sec. Between polling loops:"
        Me.lblTemporalAnalyzerPolling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGPSSens
        '
        Me.frmGPSSens.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSSens.Controls.Add(Me.prgGPSSens)
        Me.frmGPSSens.Controls.Add(Me.cmdGPSSens)
        Me.frmGPSSens.Controls.Add(Me.cmdAbort)
        Me.frmGPSSens.Controls.Add(Me.txtNumLoops)
        Me.frmGPSSens.Controls.Add(Me.lblGPSSens)
        Me.frmGPSSens.Controls.Add(Me.lblGPSSense)
        Me.frmGPSSens.Controls.Add(Me.lblRequests)
        Me.frmGPSSens.Controls.Add(Me.lblPercentage)
        Me.frmGPSSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSSens.Location = New System.Drawing.Point(680, 216)
        Me.frmGPSSens.Name = "frmGPSSens"
        Me.frmGPSSens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSSens.Size = New System.Drawing.Size(225, 257)
        Me.frmGPSSens.TabIndex = 7
        Me.frmGPSSens.TabStop = False
        Me.frmGPSSens.Text = "aGPS Sensitivity Test"
        '
        'prgGPSSens
        '
        Me.prgGPSSens.Location = New System.Drawing.Point(32, 192)
        Me.prgGPSSens.Name = "prgGPSSens"
        Me.prgGPSSens.Size = New System.Drawing.Size(145, 17)
        Me.prgGPSSens.TabIndex = 16
        '
        'cmdGPSSens
        '
        Me.cmdGPSSens.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSSens.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSSens.Location = New System.Drawing.Point(24, 152)
        Me.cmdGPSSens.Name = "cmdGPSSens"
        Me.cmdGPSSens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSSens.Size = New System.Drawing.Size(73, 21)
        Me.cmdGPSSens.TabIndex = 10
        Me.cmdGPSSens.Text = "Execute"
        Me.cmdGPSSens.UseVisualStyleBackColor = False
        '
        'cmdAbort
        '
        Me.cmdAbort.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAbort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAbort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAbort.Location = New System.Drawing.Point(112, 152)
        Me.cmdAbort.Name = "cmdAbort"
        Me.cmdAbort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAbort.Size = New System.Drawing.Size(73, 21)
        Me.cmdAbort.TabIndex = 9
        Me.cmdAbort.Text = "Abort"
        Me.cmdAbort.UseVisualStyleBackColor = False
        Me.cmdAbort.Visible = False
        '
        'txtNumLoops
        '
        Me.txtNumLoops.AcceptsReturn = True
        Me.txtNumLoops.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumLoops.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNumLoops.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumLoops.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumLoops.Location = New System.Drawing.Point(24, 128)
        Me.txtNumLoops.MaxLength = 0
        Me.txtNumLoops.Name = "txtNumLoops"
        Me.txtNumLoops.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNumLoops.Size = New System.Drawing.Size(33, 20)
        Me.txtNumLoops.TabIndex = 8
        Me.txtNumLoops.Text = "100"
        Me.txtNumLoops.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGPSSens
        '
        Me.lblGPSSens.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSSens.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSSens.Location = New System.Drawing.Point(8, 16)
        Me.lblGPSSens.Name = "lblGPSSens"
        Me.lblGPSSens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSSens.Size = New System.Drawing.Size(209, 80)
        Me.lblGPSSens.TabIndex = 15
        Me.lblGPSSens.Text = resources.GetString("lblGPSSens.Text")
        '
        'lblGPSSense
        '
        Me.lblGPSSense.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSSense.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSSense.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSSense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSSense.Location = New System.Drawing.Point(32, 176)
        Me.lblGPSSense.Name = "lblGPSSense"
        Me.lblGPSSense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSSense.Size = New System.Drawing.Size(137, 17)
        Me.lblGPSSense.TabIndex = 14
        Me.lblGPSSense.Text = "Done in code"
        Me.lblGPSSense.Visible = False
        '
        'lblRequests
        '
        Me.lblRequests.BackColor = System.Drawing.SystemColors.Control
        Me.lblRequests.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRequests.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRequests.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRequests.Location = New System.Drawing.Point(64, 128)
        Me.lblRequests.Name = "lblRequests"
        Me.lblRequests.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRequests.Size = New System.Drawing.Size(129, 17)
        Me.lblRequests.TabIndex = 13
        Me.lblRequests.Text = "Number of Requests"
        '
        'lblPercentage
        '
        Me.lblPercentage.BackColor = System.Drawing.SystemColors.Control
        Me.lblPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentage.Location = New System.Drawing.Point(8, 216)
        Me.lblPercentage.Name = "lblPercentage"
        Me.lblPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentage.Size = New System.Drawing.Size(209, 25)
        Me.lblPercentage.TabIndex = 12
        Me.lblPercentage.Text = "done in code"
        Me.lblPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPercentage.Visible = False
        '
        'frmSwitchtoDataService
        '
        Me.frmSwitchtoDataService.BackColor = System.Drawing.SystemColors.Control
        Me.frmSwitchtoDataService.Controls.Add(Me.cmdDataServiceSwitch)
        Me.frmSwitchtoDataService.Controls.Add(Me.cmdDataServiceSendAT)
        Me.frmSwitchtoDataService.Controls.Add(Me.txtDataServiceToRadio)
        Me.frmSwitchtoDataService.Controls.Add(Me.txtDataServiceFromRadio)
        Me.frmSwitchtoDataService.Controls.Add(Me.Line2)
        Me.frmSwitchtoDataService.Controls.Add(Me.lblDataServiceToRadio)
        Me.frmSwitchtoDataService.Controls.Add(Me.lblDataServiceFromRadio)
        Me.frmSwitchtoDataService.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSwitchtoDataService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSwitchtoDataService.Location = New System.Drawing.Point(8, 418)
        Me.frmSwitchtoDataService.Name = "frmSwitchtoDataService"
        Me.frmSwitchtoDataService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSwitchtoDataService.Size = New System.Drawing.Size(449, 57)
        Me.frmSwitchtoDataService.TabIndex = 0
        Me.frmSwitchtoDataService.TabStop = False
        Me.frmSwitchtoDataService.Text = "Data Service Switch"
        '
        'cmdDataServiceSwitch
        '
        Me.cmdDataServiceSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataServiceSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataServiceSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataServiceSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataServiceSwitch.Location = New System.Drawing.Point(16, 24)
        Me.cmdDataServiceSwitch.Name = "cmdDataServiceSwitch"
        Me.cmdDataServiceSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataServiceSwitch.Size = New System.Drawing.Size(54, 19)
        Me.cmdDataServiceSwitch.TabIndex = 4
        Me.cmdDataServiceSwitch.Text = "Execute"
        Me.cmdDataServiceSwitch.UseVisualStyleBackColor = False
        '
        'cmdDataServiceSendAT
        '
        Me.cmdDataServiceSendAT.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataServiceSendAT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataServiceSendAT.Enabled = False
        Me.cmdDataServiceSendAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataServiceSendAT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataServiceSendAT.Location = New System.Drawing.Point(80, 24)
        Me.cmdDataServiceSendAT.Name = "cmdDataServiceSendAT"
        Me.cmdDataServiceSendAT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataServiceSendAT.Size = New System.Drawing.Size(89, 19)
        Me.cmdDataServiceSendAT.TabIndex = 3
        Me.cmdDataServiceSendAT.Text = "Send AT Cmnd "
        Me.cmdDataServiceSendAT.UseVisualStyleBackColor = False
        '
        'txtDataServiceToRadio
        '
        Me.txtDataServiceToRadio.AcceptsReturn = True
        Me.txtDataServiceToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataServiceToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDataServiceToRadio.Enabled = False
        Me.txtDataServiceToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataServiceToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDataServiceToRadio.Location = New System.Drawing.Point(264, 11)
        Me.txtDataServiceToRadio.MaxLength = 0
        Me.txtDataServiceToRadio.Name = "txtDataServiceToRadio"
        Me.txtDataServiceToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDataServiceToRadio.Size = New System.Drawing.Size(177, 20)
        Me.txtDataServiceToRadio.TabIndex = 2
        '
        'txtDataServiceFromRadio
        '
        Me.txtDataServiceFromRadio.AcceptsReturn = True
        Me.txtDataServiceFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataServiceFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDataServiceFromRadio.Enabled = False
        Me.txtDataServiceFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataServiceFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDataServiceFromRadio.Location = New System.Drawing.Point(264, 32)
        Me.txtDataServiceFromRadio.MaxLength = 0
        Me.txtDataServiceFromRadio.Name = "txtDataServiceFromRadio"
        Me.txtDataServiceFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDataServiceFromRadio.Size = New System.Drawing.Size(177, 20)
        Me.txtDataServiceFromRadio.TabIndex = 1
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(72, 16)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 32)
        Me.Line2.TabIndex = 5
        '
        'lblDataServiceToRadio
        '
        Me.lblDataServiceToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataServiceToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataServiceToRadio.Enabled = False
        Me.lblDataServiceToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataServiceToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataServiceToRadio.Location = New System.Drawing.Point(176, 14)
        Me.lblDataServiceToRadio.Name = "lblDataServiceToRadio"
        Me.lblDataServiceToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataServiceToRadio.Size = New System.Drawing.Size(81, 17)
        Me.lblDataServiceToRadio.TabIndex = 6
        Me.lblDataServiceToRadio.Text = "Data To Radio:"
        Me.lblDataServiceToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDataServiceFromRadio
        '
        Me.lblDataServiceFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataServiceFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataServiceFromRadio.Enabled = False
        Me.lblDataServiceFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataServiceFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataServiceFromRadio.Location = New System.Drawing.Point(168, 32)
        Me.lblDataServiceFromRadio.Name = "lblDataServiceFromRadio"
        Me.lblDataServiceFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataServiceFromRadio.Size = New System.Drawing.Size(89, 17)
        Me.lblDataServiceFromRadio.TabIndex = 5
        Me.lblDataServiceFromRadio.Text = "Data From Radio:"
        Me.lblDataServiceFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGetTrakLoAdj
        '
        Me.frmGetTrakLoAdj.BackColor = System.Drawing.SystemColors.Control
        Me.frmGetTrakLoAdj.Controls.Add(Me.txtTrakLoAdjValue)
        Me.frmGetTrakLoAdj.Controls.Add(Me.cmdGetTrakLoAdj)
        Me.frmGetTrakLoAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGetTrakLoAdj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGetTrakLoAdj.Location = New System.Drawing.Point(472, 440)
        Me.frmGetTrakLoAdj.Name = "frmGetTrakLoAdj"
        Me.frmGetTrakLoAdj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGetTrakLoAdj.Size = New System.Drawing.Size(200, 41)
        Me.frmGetTrakLoAdj.TabIndex = 117
        Me.frmGetTrakLoAdj.TabStop = False
        Me.frmGetTrakLoAdj.Text = "Get Trak Lo Adj Value"
        '
        'txtTrakLoAdjValue
        '
        Me.txtTrakLoAdjValue.AcceptsReturn = True
        Me.txtTrakLoAdjValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtTrakLoAdjValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTrakLoAdjValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrakLoAdjValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTrakLoAdjValue.Location = New System.Drawing.Point(80, 16)
        Me.txtTrakLoAdjValue.MaxLength = 0
        Me.txtTrakLoAdjValue.Name = "txtTrakLoAdjValue"
        Me.txtTrakLoAdjValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTrakLoAdjValue.Size = New System.Drawing.Size(89, 20)
        Me.txtTrakLoAdjValue.TabIndex = 50
        Me.txtTrakLoAdjValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGetTrakLoAdj
        '
        Me.cmdGetTrakLoAdj.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetTrakLoAdj.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetTrakLoAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetTrakLoAdj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetTrakLoAdj.Location = New System.Drawing.Point(16, 16)
        Me.cmdGetTrakLoAdj.Name = "cmdGetTrakLoAdj"
        Me.cmdGetTrakLoAdj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetTrakLoAdj.Size = New System.Drawing.Size(40, 21)
        Me.cmdGetTrakLoAdj.TabIndex = 49
        Me.cmdGetTrakLoAdj.Text = "Get"
        Me.cmdGetTrakLoAdj.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_Diag1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frmGetTrakLoAdj)
        Me.Controls.Add(Me.frmPeek)
        Me.Controls.Add(Me.frmSetDipSwitch)
        Me.Controls.Add(Me.frmStatus)
        Me.Controls.Add(Me.frmState)
        Me.Controls.Add(Me.frmCallEnd)
        Me.Controls.Add(Me.frmCallOrig)
        Me.Controls.Add(Me.frmDirectedTest)
        Me.Controls.Add(Me.frmTemporalAnalyzer)
        Me.Controls.Add(Me.frmGPSSens)
        Me.Controls.Add(Me.frmSwitchtoDataService)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_Diag1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmPeek.ResumeLayout(False)
        Me.frmPeek.PerformLayout()
        Me.frmSetDipSwitch.ResumeLayout(False)
        Me.frmSetDipSwitch.PerformLayout()
        Me.frmStatus.ResumeLayout(False)
        Me.frmStatus.PerformLayout()
        Me.frmState.ResumeLayout(False)
        Me.frmState.PerformLayout()
        Me.frmCallEnd.ResumeLayout(False)
        Me.frmCallOrig.ResumeLayout(False)
        Me.frmCallOrig.PerformLayout()
        Me.frmDirectedTest.ResumeLayout(False)
        Me.frmDirectedTest.PerformLayout()
        Me.frmTemporalAnalyzer.ResumeLayout(False)
        Me.frmTemporalAnalyzer.PerformLayout()
        Me.frmGPSSens.ResumeLayout(False)
        Me.frmGPSSens.PerformLayout()
        Me.frmSwitchtoDataService.ResumeLayout(False)
        Me.frmSwitchtoDataService.PerformLayout()
        Me.frmGetTrakLoAdj.ResumeLayout(False)
        Me.frmGetTrakLoAdj.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
