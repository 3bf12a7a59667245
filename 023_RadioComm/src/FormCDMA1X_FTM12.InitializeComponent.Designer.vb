Partial Class FormCDMA1X_FTM12
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdGetHDETFromSweep As System.Windows.Forms.Button
    Public WithEvents frmHDETTracking As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableHDETTracking As System.Windows.Forms.Button
    Public WithEvents txtHDETTracking As System.Windows.Forms.TextBox
    Public WithEvents cmdSetHDETTracking As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAIN As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDisabled As System.Windows.Forms.Button
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDiversity As System.Windows.Forms.Button
    Public WithEvents txtTestGetCDMAIM2S As System.Windows.Forms.TextBox
    Public WithEvents lblTestGetCDMAIM2S As System.Windows.Forms.Label
    Public WithEvents cmdTestGetCDMAIM2WSupp As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAINCallMode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDoDCCal As System.Windows.Forms.Button
    Public WithEvents ButtonTxSweepCalSetStepSize As System.Windows.Forms.Button
    Public WithEvents txtPDMStep As System.Windows.Forms.TextBox
    Public WithEvents lblPDMStep As System.Windows.Forms.Label
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmGetSynthLockState = New System.Windows.Forms.GroupBox
        Me.cmdGetSynthLockState = New System.Windows.Forms.Button
        Me.txtGetSynthLockState = New System.Windows.Forms.TextBox
        Me.frmCAGCRX = New System.Windows.Forms.GroupBox
        Me.txtRxAGC2sCompliment = New System.Windows.Forms.TextBox
        Me.lblRxAgc2sCompliment = New System.Windows.Forms.Label
        Me.txtRxAGCNrmlzd = New System.Windows.Forms.TextBox
        Me.txtCAGCRX = New System.Windows.Forms.TextBox
        Me.cmdGetCAGCRX = New System.Windows.Forms.Button
        Me.lblRxAGCNrmlized = New System.Windows.Forms.Label
        Me.lblRxAGCRaw = New System.Windows.Forms.Label
        Me.frmtestgetdvgaoffset = New System.Windows.Forms.GroupBox
        Me.txtDVGARFLevel = New System.Windows.Forms.TextBox
        Me.lblDVGARFLevel = New System.Windows.Forms.Label
        Me.cmdTestGetDVGAOffset = New System.Windows.Forms.Button
        Me.txtTestGetDVGAOffset = New System.Windows.Forms.TextBox
        Me.frmtestsetdvgaoffset = New System.Windows.Forms.GroupBox
        Me.txtTestSetDVGAOffset = New System.Windows.Forms.TextBox
        Me.cmdTestSetDVGAOffset = New System.Windows.Forms.Button
        Me.frmTestGetCDMAIM2 = New System.Windows.Forms.GroupBox
        Me.cmdTestGetCDMAIM2WSupp = New System.Windows.Forms.Button
        Me.txtTestGetCDMAIM2S = New System.Windows.Forms.TextBox
        Me.lblTestGetCDMAIM2S = New System.Windows.Forms.Label
        Me.txtTestGetCDMAIM2G = New System.Windows.Forms.TextBox
        Me.txtTestGetCDMAIM2I = New System.Windows.Forms.TextBox
        Me.cmdTestGetCDMAIM2 = New System.Windows.Forms.Button
        Me.txtTestGetCDMAIM2Q = New System.Windows.Forms.TextBox
        Me.lblTestGetCDMAIM2G = New System.Windows.Forms.Label
        Me.lblTestGetCDMAIM2I = New System.Windows.Forms.Label
        Me.lblTestGetCDMAIM2Q = New System.Windows.Forms.Label
        Me.frmtestgetlnaoffset = New System.Windows.Forms.GroupBox
        Me.txtLNARFLevel = New System.Windows.Forms.TextBox
        Me.lblLNARFLevel = New System.Windows.Forms.Label
        Me.txtTestGetLNAOffsetValue = New System.Windows.Forms.TextBox
        Me.txtTestGetLNAOffsetIndex = New System.Windows.Forms.TextBox
        Me.cmdTestGetLNAOffset = New System.Windows.Forms.Button
        Me.lblTestGetLNAOffsetValue = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblTestGetLNAOffsetIndex = New System.Windows.Forms.Label
        Me.frmtestsetlnaoffset = New System.Windows.Forms.GroupBox
        Me.cmdTestSetLNAOffset = New System.Windows.Forms.Button
        Me.txtTestSetLNAOffsetIndex = New System.Windows.Forms.TextBox
        Me.txtTestSetLNAOffsetValue = New System.Windows.Forms.TextBox
        Me.lblTestSetLNAOffsetIndex = New System.Windows.Forms.Label
        Me.lblTestSetLNAOffsetValue = New System.Windows.Forms.Label
        Me.frmPDM = New System.Windows.Forms.GroupBox
        Me.frmTxAGC = New System.Windows.Forms.GroupBox
        Me.lblTxAGCMax = New System.Windows.Forms.Label
        Me.lblTxAGCMin = New System.Windows.Forms.Label
        Me.TrackBarTxAGC = New System.Windows.Forms.TrackBar
        Me.UpDownSetTxAGC = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTxAGC = New System.Windows.Forms.Button
        Me.frmTRKLo = New System.Windows.Forms.GroupBox
        Me.lblTRKLoMax = New System.Windows.Forms.Label
        Me.lblTRKLoMin = New System.Windows.Forms.Label
        Me.TrackBarTRKLo = New System.Windows.Forms.TrackBar
        Me.UpDownSetTRKLo = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTRKLo = New System.Windows.Forms.Button
        Me.frmLNARange = New System.Windows.Forms.GroupBox
        Me.comboLNARange = New System.Windows.Forms.ComboBox
        Me.cmdSetLNARange = New System.Windows.Forms.Button
        Me.frmPARange = New System.Windows.Forms.GroupBox
        Me.cmdSetPARange = New System.Windows.Forms.Button
        Me.comboPARange = New System.Windows.Forms.ComboBox
        Me.frmTxOnOff = New System.Windows.Forms.GroupBox
        Me.cmdTXOff = New System.Windows.Forms.Button
        Me.cmdTXOn = New System.Windows.Forms.Button
        Me.frmTXWaveform = New System.Windows.Forms.GroupBox
        Me.cmdWaveformCW = New System.Windows.Forms.Button
        Me.cmdWaveformCDMA = New System.Windows.Forms.Button
        Me.frmADC = New System.Windows.Forms.GroupBox
        Me.comboGetADCVal = New System.Windows.Forms.ComboBox
        Me.txtADC = New System.Windows.Forms.TextBox
        Me.cmdGetADC = New System.Windows.Forms.Button
        Me.lblGetADC = New System.Windows.Forms.Label
        Me.frmGetCTON = New System.Windows.Forms.GroupBox
        Me.lblCN = New System.Windows.Forms.Label
        Me.txtGetCTON = New System.Windows.Forms.TextBox
        Me.cmdGetCTON = New System.Windows.Forms.Button
        Me.frmTXSweepCal = New System.Windows.Forms.GroupBox
        Me.ButtonTxSweepCalSetStepSize = New System.Windows.Forms.Button
        Me.cmdTxSweepCalOn = New System.Windows.Forms.Button
        Me.txtPDMStep = New System.Windows.Forms.TextBox
        Me.lblPDMStep = New System.Windows.Forms.Label
        Me.txtNumberHDET = New System.Windows.Forms.TextBox
        Me.lblNumberHDET = New System.Windows.Forms.Label
        Me.txtStepInterval = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblStepInterval = New System.Windows.Forms.Label
        Me.cmdTxSweepCalUserInput = New System.Windows.Forms.Button
        Me.frmGetHDETSweepTorlalio = New System.Windows.Forms.GroupBox
        Me.lblHDETSweepParsedData = New System.Windows.Forms.Label
        Me.txtHDETSweepParsedData = New System.Windows.Forms.TextBox
        Me.lblHDETSweepRawData = New System.Windows.Forms.Label
        Me.txtHDETSweepRawData = New System.Windows.Forms.TextBox
        Me.frmGetHDETSweep = New System.Windows.Forms.GroupBox
        Me.lblHDETValue = New System.Windows.Forms.Label
        Me.txtHDETValue = New System.Windows.Forms.TextBox
        Me.lblHDETIndex = New System.Windows.Forms.Label
        Me.txtHDETIndex = New System.Windows.Forms.TextBox
        Me.cmdGetHDETFromSweep = New System.Windows.Forms.Button
        Me.frmHDETTracking = New System.Windows.Forms.GroupBox
        Me.cmdDisableHDETTracking = New System.Windows.Forms.Button
        Me.txtHDETTracking = New System.Windows.Forms.TextBox
        Me.cmdSetHDETTracking = New System.Windows.Forms.Button
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN = New System.Windows.Forms.GroupBox
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity = New System.Windows.Forms.Button
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled = New System.Windows.Forms.Button
        Me.RadioButtonPrimaryReceiver = New System.Windows.Forms.RadioButton
        Me.RadioButtonSecondaryReceiver = New System.Windows.Forms.RadioButton
        Me.LabelDiversity = New System.Windows.Forms.Label
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly = New System.Windows.Forms.Button
        Me.ButtonDoDCCal = New System.Windows.Forms.Button
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly = New System.Windows.Forms.Button
        Me.cmdGetHDETFromSweepTorlalio = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.frmGetSynthLockState.SuspendLayout()
        Me.frmCAGCRX.SuspendLayout()
        Me.frmtestgetdvgaoffset.SuspendLayout()
        Me.frmtestsetdvgaoffset.SuspendLayout()
        Me.frmTestGetCDMAIM2.SuspendLayout()
        Me.frmtestgetlnaoffset.SuspendLayout()
        Me.frmtestsetlnaoffset.SuspendLayout()
        Me.frmPDM.SuspendLayout()
        Me.frmTxAGC.SuspendLayout()
        Me.frmTRKLo.SuspendLayout()
        Me.frmLNARange.SuspendLayout()
        Me.frmPARange.SuspendLayout()
        Me.frmTxOnOff.SuspendLayout()
        Me.frmTXWaveform.SuspendLayout()
        Me.frmADC.SuspendLayout()
        Me.frmGetCTON.SuspendLayout()
        Me.frmTXSweepCal.SuspendLayout()
        Me.frmGetHDETSweepTorlalio.SuspendLayout()
        Me.frmGetHDETSweep.SuspendLayout()
        Me.frmHDETTracking.SuspendLayout()
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.SuspendLayout()
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        Me.frmGetSynthLockState.Controls.Add(Me.cmdGetSynthLockState)
        Me.frmGetSynthLockState.Controls.Add(Me.txtGetSynthLockState)
        Me.frmGetSynthLockState.Location = New System.Drawing.Point(4, 4)
        Me.frmGetSynthLockState.Name = "frmGetSynthLockState"
        Me.frmGetSynthLockState.Size = New System.Drawing.Size(260, 44)
        Me.frmGetSynthLockState.TabIndex = 0
        Me.frmGetSynthLockState.Text = "GET_SYNTH_STATE"
        Me.cmdGetSynthLockState.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetSynthLockState.Name = "cmdGetSynthLockState"
        Me.cmdGetSynthLockState.Size = New System.Drawing.Size(32, 19)
        Me.cmdGetSynthLockState.TabIndex = 1
        Me.cmdGetSynthLockState.Text = "Get"
        Me.txtGetSynthLockState.Location = New System.Drawing.Point(40, 16)
        Me.txtGetSynthLockState.Name = "txtGetSynthLockState"
        Me.txtGetSynthLockState.Size = New System.Drawing.Size(105, 20)
        Me.txtGetSynthLockState.TabIndex = 2
        Me.txtGetSynthLockState.Text = ""
        Me.frmCAGCRX.Controls.Add(Me.txtRxAGC2sCompliment)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAgc2sCompliment)
        Me.frmCAGCRX.Controls.Add(Me.txtRxAGCNrmlzd)
        Me.frmCAGCRX.Controls.Add(Me.txtCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.cmdGetCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCNrmlized)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCRaw)
        Me.frmCAGCRX.Location = New System.Drawing.Point(274, 4)
        Me.frmCAGCRX.Name = "frmCAGCRX"
        Me.frmCAGCRX.Size = New System.Drawing.Size(260, 84)
        Me.frmCAGCRX.TabIndex = 3
        Me.frmCAGCRX.Text = "GET_RX_AGC"
        Me.txtRxAGC2sCompliment.Location = New System.Drawing.Point(120, 56)
        Me.txtRxAGC2sCompliment.Name = "txtRxAGC2sCompliment"
        Me.txtRxAGC2sCompliment.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGC2sCompliment.TabIndex = 4
        Me.txtRxAGC2sCompliment.Text = ""
        Me.lblRxAgc2sCompliment.Location = New System.Drawing.Point(40, 56)
        Me.lblRxAgc2sCompliment.Name = "lblRxAgc2sCompliment"
        Me.lblRxAgc2sCompliment.Size = New System.Drawing.Size(85, 17)
        Me.lblRxAgc2sCompliment.TabIndex = 5
        Me.lblRxAgc2sCompliment.Text = "2's compliment"
        Me.txtRxAGCNrmlzd.Location = New System.Drawing.Point(120, 32)
        Me.txtRxAGCNrmlzd.Name = "txtRxAGCNrmlzd"
        Me.txtRxAGCNrmlzd.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGCNrmlzd.TabIndex = 6
        Me.txtRxAGCNrmlzd.Text = ""
        Me.txtCAGCRX.Location = New System.Drawing.Point(64, 32)
        Me.txtCAGCRX.Name = "txtCAGCRX"
        Me.txtCAGCRX.Size = New System.Drawing.Size(51, 20)
        Me.txtCAGCRX.TabIndex = 7
        Me.txtCAGCRX.Text = ""
        Me.cmdGetCAGCRX.Location = New System.Drawing.Point(16, 24)
        Me.cmdGetCAGCRX.Name = "cmdGetCAGCRX"
        Me.cmdGetCAGCRX.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCAGCRX.TabIndex = 8
        Me.cmdGetCAGCRX.Text = "Get"
        Me.lblRxAGCNrmlized.Location = New System.Drawing.Point(112, 16)
        Me.lblRxAGCNrmlized.Name = "lblRxAGCNrmlized"
        Me.lblRxAGCNrmlized.Size = New System.Drawing.Size(62, 17)
        Me.lblRxAGCNrmlized.TabIndex = 9
        Me.lblRxAGCNrmlized.Text = "Normalized:"
        Me.lblRxAGCRaw.Location = New System.Drawing.Point(64, 16)
        Me.lblRxAGCRaw.Name = "lblRxAGCRaw"
        Me.lblRxAGCRaw.Size = New System.Drawing.Size(33, 17)
        Me.lblRxAGCRaw.TabIndex = 10
        Me.lblRxAGCRaw.Text = "Raw:"
        Me.frmtestgetdvgaoffset.Controls.Add(Me.txtDVGARFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.lblDVGARFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.cmdTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.txtTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Location = New System.Drawing.Point(544, 4)
        Me.frmtestgetdvgaoffset.Name = "frmtestgetdvgaoffset"
        Me.frmtestgetdvgaoffset.Size = New System.Drawing.Size(260, 76)
        Me.frmtestgetdvgaoffset.TabIndex = 11
        Me.frmtestgetdvgaoffset.Text = "GET_DVGA_OFFSET"
        Me.txtDVGARFLevel.Location = New System.Drawing.Point(64, 16)
        Me.txtDVGARFLevel.Name = "txtDVGARFLevel"
        Me.txtDVGARFLevel.Size = New System.Drawing.Size(40, 20)
        Me.txtDVGARFLevel.TabIndex = 12
        Me.txtDVGARFLevel.Text = "-88.2"
        Me.lblDVGARFLevel.Location = New System.Drawing.Point(8, 16)
        Me.lblDVGARFLevel.Name = "lblDVGARFLevel"
        Me.lblDVGARFLevel.Size = New System.Drawing.Size(56, 16)
        Me.lblDVGARFLevel.TabIndex = 13
        Me.lblDVGARFLevel.Text = "RF Level:"
        Me.cmdTestGetDVGAOffset.Location = New System.Drawing.Point(16, 48)
        Me.cmdTestGetDVGAOffset.Name = "cmdTestGetDVGAOffset"
        Me.cmdTestGetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetDVGAOffset.TabIndex = 14
        Me.cmdTestGetDVGAOffset.Text = "Get"
        Me.txtTestGetDVGAOffset.Location = New System.Drawing.Point(64, 48)
        Me.txtTestGetDVGAOffset.Name = "txtTestGetDVGAOffset"
        Me.txtTestGetDVGAOffset.Size = New System.Drawing.Size(51, 20)
        Me.txtTestGetDVGAOffset.TabIndex = 15
        Me.txtTestGetDVGAOffset.Text = ""
        Me.frmtestsetdvgaoffset.Controls.Add(Me.txtTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Controls.Add(Me.cmdTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Location = New System.Drawing.Point(814, 4)
        Me.frmtestsetdvgaoffset.Name = "frmtestsetdvgaoffset"
        Me.frmtestsetdvgaoffset.Size = New System.Drawing.Size(260, 47)
        Me.frmtestsetdvgaoffset.TabIndex = 16
        Me.frmtestsetdvgaoffset.Text = "SET_DVGA_OFFSET"
        Me.txtTestSetDVGAOffset.Location = New System.Drawing.Point(64, 16)
        Me.txtTestSetDVGAOffset.Name = "txtTestSetDVGAOffset"
        Me.txtTestSetDVGAOffset.Size = New System.Drawing.Size(51, 20)
        Me.txtTestSetDVGAOffset.TabIndex = 17
        Me.cmdTestSetDVGAOffset.Location = New System.Drawing.Point(16, 16)
        Me.cmdTestSetDVGAOffset.Name = "cmdTestSetDVGAOffset"
        Me.cmdTestSetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetDVGAOffset.TabIndex = 18
        Me.cmdTestSetDVGAOffset.Text = "Set"
        Me.frmTestGetCDMAIM2.Controls.Add(Me.cmdTestGetCDMAIM2WSupp)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2S)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2S)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2G)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2I)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.cmdTestGetCDMAIM2)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2Q)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2G)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2I)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2Q)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.Label3)
        Me.frmTestGetCDMAIM2.Location = New System.Drawing.Point(4, 54)
        Me.frmTestGetCDMAIM2.Name = "frmTestGetCDMAIM2"
        Me.frmTestGetCDMAIM2.Size = New System.Drawing.Size(260, 149)
        Me.frmTestGetCDMAIM2.TabIndex = 19
        Me.frmTestGetCDMAIM2.Text = "GET_CDMA_IM2"
        Me.cmdTestGetCDMAIM2WSupp.Location = New System.Drawing.Point(40, 120)
        Me.cmdTestGetCDMAIM2WSupp.Name = "cmdTestGetCDMAIM2WSupp"
        Me.cmdTestGetCDMAIM2WSupp.Size = New System.Drawing.Size(72, 21)
        Me.cmdTestGetCDMAIM2WSupp.TabIndex = 20
        Me.cmdTestGetCDMAIM2WSupp.Text = "Get w/Supp"
        Me.txtTestGetCDMAIM2S.Location = New System.Drawing.Point(40, 88)
        Me.txtTestGetCDMAIM2S.Name = "txtTestGetCDMAIM2S"
        Me.txtTestGetCDMAIM2S.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2S.TabIndex = 21
        Me.txtTestGetCDMAIM2S.Text = ""
        Me.lblTestGetCDMAIM2S.Location = New System.Drawing.Point(24, 88)
        Me.lblTestGetCDMAIM2S.Name = "lblTestGetCDMAIM2S"
        Me.lblTestGetCDMAIM2S.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2S.TabIndex = 22
        Me.lblTestGetCDMAIM2S.Text = "S"
        Me.txtTestGetCDMAIM2G.Location = New System.Drawing.Point(40, 64)
        Me.txtTestGetCDMAIM2G.Name = "txtTestGetCDMAIM2G"
        Me.txtTestGetCDMAIM2G.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2G.TabIndex = 23
        Me.txtTestGetCDMAIM2G.Text = ""
        Me.txtTestGetCDMAIM2I.Location = New System.Drawing.Point(40, 16)
        Me.txtTestGetCDMAIM2I.Name = "txtTestGetCDMAIM2I"
        Me.txtTestGetCDMAIM2I.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2I.TabIndex = 24
        Me.txtTestGetCDMAIM2I.Text = ""
        Me.cmdTestGetCDMAIM2.Location = New System.Drawing.Point(8, 120)
        Me.cmdTestGetCDMAIM2.Name = "cmdTestGetCDMAIM2"
        Me.cmdTestGetCDMAIM2.Size = New System.Drawing.Size(32, 21)
        Me.cmdTestGetCDMAIM2.TabIndex = 25
        Me.cmdTestGetCDMAIM2.Text = "Get"
        Me.txtTestGetCDMAIM2Q.Location = New System.Drawing.Point(40, 40)
        Me.txtTestGetCDMAIM2Q.Name = "txtTestGetCDMAIM2Q"
        Me.txtTestGetCDMAIM2Q.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2Q.TabIndex = 26
        Me.txtTestGetCDMAIM2Q.Text = ""
        Me.lblTestGetCDMAIM2G.Location = New System.Drawing.Point(24, 64)
        Me.lblTestGetCDMAIM2G.Name = "lblTestGetCDMAIM2G"
        Me.lblTestGetCDMAIM2G.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2G.TabIndex = 27
        Me.lblTestGetCDMAIM2G.Text = "G"
        Me.lblTestGetCDMAIM2I.Location = New System.Drawing.Point(27, 16)
        Me.lblTestGetCDMAIM2I.Name = "lblTestGetCDMAIM2I"
        Me.lblTestGetCDMAIM2I.Size = New System.Drawing.Size(9, 17)
        Me.lblTestGetCDMAIM2I.TabIndex = 28
        Me.lblTestGetCDMAIM2I.Text = "I"
        Me.lblTestGetCDMAIM2Q.Location = New System.Drawing.Point(24, 40)
        Me.lblTestGetCDMAIM2Q.Name = "lblTestGetCDMAIM2Q"
        Me.lblTestGetCDMAIM2Q.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2Q.TabIndex = 29
        Me.lblTestGetCDMAIM2Q.Text = "Q"
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtLNARFLevel)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblLNARFLevel)
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Controls.Add(Me.cmdTestGetLNAOffset)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Location = New System.Drawing.Point(814, 57)
        Me.frmtestgetlnaoffset.Name = "frmtestgetlnaoffset"
        Me.frmtestgetlnaoffset.Size = New System.Drawing.Size(260, 108)
        Me.frmtestgetlnaoffset.TabIndex = 30
        Me.frmtestgetlnaoffset.Text = "GET_LNA_OFFSET"
        Me.txtLNARFLevel.Location = New System.Drawing.Point(88, 16)
        Me.txtLNARFLevel.Name = "txtLNARFLevel"
        Me.txtLNARFLevel.Size = New System.Drawing.Size(40, 20)
        Me.txtLNARFLevel.TabIndex = 31
        Me.txtLNARFLevel.Text = "-87"
        Me.lblLNARFLevel.Location = New System.Drawing.Point(32, 16)
        Me.lblLNARFLevel.Name = "lblLNARFLevel"
        Me.lblLNARFLevel.Size = New System.Drawing.Size(56, 16)
        Me.lblLNARFLevel.TabIndex = 32
        Me.lblLNARFLevel.Text = "RF Level:"
        Me.txtTestGetLNAOffsetValue.Location = New System.Drawing.Point(56, 80)
        Me.txtTestGetLNAOffsetValue.Name = "txtTestGetLNAOffsetValue"
        Me.txtTestGetLNAOffsetValue.Size = New System.Drawing.Size(73, 20)
        Me.txtTestGetLNAOffsetValue.TabIndex = 33
        Me.txtTestGetLNAOffsetValue.Text = ""
        Me.txtTestGetLNAOffsetIndex.Location = New System.Drawing.Point(112, 40)
        Me.txtTestGetLNAOffsetIndex.Name = "txtTestGetLNAOffsetIndex"
        Me.txtTestGetLNAOffsetIndex.Size = New System.Drawing.Size(25, 20)
        Me.txtTestGetLNAOffsetIndex.TabIndex = 34
        Me.txtTestGetLNAOffsetIndex.Text = "0"
        Me.cmdTestGetLNAOffset.Location = New System.Drawing.Point(24, 40)
        Me.cmdTestGetLNAOffset.Name = "cmdTestGetLNAOffset"
        Me.cmdTestGetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetLNAOffset.TabIndex = 35
        Me.cmdTestGetLNAOffset.Text = "Get"
        Me.lblTestGetLNAOffsetValue.Location = New System.Drawing.Point(8, 80)
        Me.lblTestGetLNAOffsetValue.Name = "lblTestGetLNAOffsetValue"
        Me.lblTestGetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetValue.TabIndex = 36
        Me.lblTestGetLNAOffsetValue.Text = "Value:"
        Me.Line1.Location = New System.Drawing.Point(8, 18)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(100, 17)
        Me.Line1.TabIndex = 37
        Me.Line1.Text = "1:"
        Me.lblTestGetLNAOffsetIndex.Location = New System.Drawing.Point(64, 40)
        Me.lblTestGetLNAOffsetIndex.Name = "lblTestGetLNAOffsetIndex"
        Me.lblTestGetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetIndex.TabIndex = 38
        Me.lblTestGetLNAOffsetIndex.Text = "Index:"
        Me.frmtestsetlnaoffset.Controls.Add(Me.cmdTestSetLNAOffset)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Location = New System.Drawing.Point(544, 86)
        Me.frmtestsetlnaoffset.Name = "frmtestsetlnaoffset"
        Me.frmtestsetlnaoffset.Size = New System.Drawing.Size(260, 79)
        Me.frmtestsetlnaoffset.TabIndex = 39
        Me.frmtestsetlnaoffset.Text = "SET_LNA_OFFSET"
        Me.cmdTestSetLNAOffset.Location = New System.Drawing.Point(16, 24)
        Me.cmdTestSetLNAOffset.Name = "cmdTestSetLNAOffset"
        Me.cmdTestSetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetLNAOffset.TabIndex = 40
        Me.cmdTestSetLNAOffset.Text = "Set"
        Me.txtTestSetLNAOffsetIndex.Location = New System.Drawing.Point(112, 24)
        Me.txtTestSetLNAOffsetIndex.Name = "txtTestSetLNAOffsetIndex"
        Me.txtTestSetLNAOffsetIndex.Size = New System.Drawing.Size(25, 20)
        Me.txtTestSetLNAOffsetIndex.TabIndex = 41
        Me.txtTestSetLNAOffsetIndex.Text = "0"
        Me.txtTestSetLNAOffsetValue.Location = New System.Drawing.Point(96, 48)
        Me.txtTestSetLNAOffsetValue.Name = "txtTestSetLNAOffsetValue"
        Me.txtTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 20)
        Me.txtTestSetLNAOffsetValue.TabIndex = 42
        Me.txtTestSetLNAOffsetValue.Text = "0"
        Me.lblTestSetLNAOffsetIndex.Location = New System.Drawing.Point(64, 24)
        Me.lblTestSetLNAOffsetIndex.Name = "lblTestSetLNAOffsetIndex"
        Me.lblTestSetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetIndex.TabIndex = 43
        Me.lblTestSetLNAOffsetIndex.Text = "Index:"
        Me.lblTestSetLNAOffsetValue.Location = New System.Drawing.Point(48, 48)
        Me.lblTestSetLNAOffsetValue.Name = "lblTestSetLNAOffsetValue"
        Me.lblTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetValue.TabIndex = 44
        Me.lblTestSetLNAOffsetValue.Text = "Value:"
        Me.frmPDM.Controls.Add(Me.frmTxAGC)
        Me.frmPDM.Controls.Add(Me.frmTRKLo)
        Me.frmPDM.Location = New System.Drawing.Point(274, 94)
        Me.frmPDM.Name = "frmPDM"
        Me.frmPDM.Size = New System.Drawing.Size(260, 231)
        Me.frmPDM.TabIndex = 45
        Me.frmPDM.Text = "SET_PDM"
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMax)
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMin)
        Me.frmTxAGC.Controls.Add(Me.TrackBarTxAGC)
        Me.frmTxAGC.Controls.Add(Me.UpDownSetTxAGC)
        Me.frmTxAGC.Controls.Add(Me.cmdSetTxAGC)
        Me.frmTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.frmTxAGC.Name = "frmTxAGC"
        Me.frmTxAGC.Size = New System.Drawing.Size(65, 207)
        Me.frmTxAGC.TabIndex = 46
        Me.frmTxAGC.Text = "Tx AGC"
        Me.lblTxAGCMax.Location = New System.Drawing.Point(32, 16)
        Me.lblTxAGCMax.Name = "lblTxAGCMax"
        Me.lblTxAGCMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMax.TabIndex = 47
        Me.lblTxAGCMax.Text = "511"
        Me.lblTxAGCMin.Location = New System.Drawing.Point(32, 64)
        Me.lblTxAGCMin.Name = "lblTxAGCMin"
        Me.lblTxAGCMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMin.TabIndex = 48
        Me.lblTxAGCMin.Text = "0"
        Me.TrackBarTxAGC.Maximum = 511
        Me.TrackBarTxAGC.Value = 256
        Me.TrackBarTxAGC.TickFrequency = 15
        Me.TrackBarTxAGC.Location = New System.Drawing.Point(8, 15)
        Me.TrackBarTxAGC.Name = "TrackBarTxAGC"
        Me.TrackBarTxAGC.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTxAGC.TabIndex = 49
        Me.UpDownSetTxAGC.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTxAGC.Value = New Decimal(New Integer() {256, 0, 0, 0})
        Me.UpDownSetTxAGC.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTxAGC.Name = "UpDownSetTxAGC"
        Me.UpDownSetTxAGC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTxAGC.TabIndex = 50
        Me.cmdSetTxAGC.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTxAGC.Name = "cmdSetTxAGC"
        Me.cmdSetTxAGC.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTxAGC.TabIndex = 51
        Me.cmdSetTxAGC.Text = "Set"
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMax)
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMin)
        Me.frmTRKLo.Controls.Add(Me.TrackBarTRKLo)
        Me.frmTRKLo.Controls.Add(Me.UpDownSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdSetTRKLo)
        Me.frmTRKLo.Location = New System.Drawing.Point(72, 16)
        Me.frmTRKLo.Name = "frmTRKLo"
        Me.frmTRKLo.Size = New System.Drawing.Size(65, 207)
        Me.frmTRKLo.TabIndex = 52
        Me.frmTRKLo.Text = "TRK_LO"
        Me.lblTRKLoMax.Location = New System.Drawing.Point(33, 16)
        Me.lblTRKLoMax.Name = "lblTRKLoMax"
        Me.lblTRKLoMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMax.TabIndex = 53
        Me.lblTRKLoMax.Text = "511"
        Me.lblTRKLoMin.Location = New System.Drawing.Point(33, 64)
        Me.lblTRKLoMin.Name = "lblTRKLoMin"
        Me.lblTRKLoMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMin.TabIndex = 54
        Me.lblTRKLoMin.Text = "0"
        Me.TrackBarTRKLo.Maximum = 511
        Me.TrackBarTRKLo.Value = 256
        Me.TrackBarTRKLo.TickFrequency = 15
        Me.TrackBarTRKLo.Location = New System.Drawing.Point(8, 15)
        Me.TrackBarTRKLo.Name = "TrackBarTRKLo"
        Me.TrackBarTRKLo.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTRKLo.TabIndex = 55
        Me.UpDownSetTRKLo.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTRKLo.Value = New Decimal(New Integer() {256, 0, 0, 0})
        Me.UpDownSetTRKLo.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTRKLo.Name = "UpDownSetTRKLo"
        Me.UpDownSetTRKLo.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTRKLo.TabIndex = 56
        Me.cmdSetTRKLo.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTRKLo.Name = "cmdSetTRKLo"
        Me.cmdSetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTRKLo.TabIndex = 57
        Me.cmdSetTRKLo.Text = "Set"
        Me.frmLNARange.Controls.Add(Me.comboLNARange)
        Me.frmLNARange.Controls.Add(Me.cmdSetLNARange)
        Me.frmLNARange.Location = New System.Drawing.Point(544, 171)
        Me.frmLNARange.Name = "frmLNARange"
        Me.frmLNARange.Size = New System.Drawing.Size(260, 67)
        Me.frmLNARange.TabIndex = 58
        Me.frmLNARange.Text = "SET_LNA_RANGE"
        Me.comboLNARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLNARange.Items.AddRange(New Object() {"LNA_R0", "LNA_R1", "LNA_R2", "LNA_R3", "LNA_R4"})
        Me.comboLNARange.Location = New System.Drawing.Point(5, 16)
        Me.comboLNARange.Name = "comboLNARange"
        Me.comboLNARange.Size = New System.Drawing.Size(120, 21)
        Me.comboLNARange.TabIndex = 59
        Me.comboLNARange.Text = "LNA Range"
        Me.cmdSetLNARange.Location = New System.Drawing.Point(48, 40)
        Me.cmdSetLNARange.Name = "cmdSetLNARange"
        Me.cmdSetLNARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetLNARange.TabIndex = 60
        Me.cmdSetLNARange.Text = "Set"
        Me.frmPARange.Controls.Add(Me.cmdSetPARange)
        Me.frmPARange.Controls.Add(Me.comboPARange)
        Me.frmPARange.Location = New System.Drawing.Point(814, 171)
        Me.frmPARange.Name = "frmPARange"
        Me.frmPARange.Size = New System.Drawing.Size(260, 65)
        Me.frmPARange.TabIndex = 61
        Me.frmPARange.Text = "SET_PA_RANGE"
        Me.cmdSetPARange.Location = New System.Drawing.Point(48, 38)
        Me.cmdSetPARange.Name = "cmdSetPARange"
        Me.cmdSetPARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetPARange.TabIndex = 62
        Me.cmdSetPARange.Text = "Set"
        Me.comboPARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPARange.Items.AddRange(New Object() {"PA_R0", "PA_R1", "PA_R2", "PA_R3"})
        Me.comboPARange.Location = New System.Drawing.Point(8, 14)
        Me.comboPARange.Name = "comboPARange"
        Me.comboPARange.Size = New System.Drawing.Size(105, 21)
        Me.comboPARange.TabIndex = 63
        Me.comboPARange.Text = "PA Range"
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOff)
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOn)
        Me.frmTxOnOff.Location = New System.Drawing.Point(4, 209)
        Me.frmTxOnOff.Name = "frmTxOnOff"
        Me.frmTxOnOff.Size = New System.Drawing.Size(260, 64)
        Me.frmTxOnOff.TabIndex = 64
        Me.frmTxOnOff.Text = "SET_TX"
        Me.cmdTXOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdTXOff.Name = "cmdTXOff"
        Me.cmdTXOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOff.TabIndex = 65
        Me.cmdTXOff.Text = "OFF"
        Me.cmdTXOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdTXOn.Name = "cmdTXOn"
        Me.cmdTXOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOn.TabIndex = 66
        Me.cmdTXOn.Text = "ON"
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCW)
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCDMA)
        Me.frmTXWaveform.Location = New System.Drawing.Point(814, 242)
        Me.frmTXWaveform.Name = "frmTXWaveform"
        Me.frmTXWaveform.Size = New System.Drawing.Size(260, 64)
        Me.frmTXWaveform.TabIndex = 67
        Me.frmTXWaveform.Text = "CDMA_WVFRM"
        Me.cmdWaveformCW.Location = New System.Drawing.Point(25, 34)
        Me.cmdWaveformCW.Name = "cmdWaveformCW"
        Me.cmdWaveformCW.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCW.TabIndex = 68
        Me.cmdWaveformCW.Text = "CW"
        Me.cmdWaveformCDMA.Location = New System.Drawing.Point(25, 16)
        Me.cmdWaveformCDMA.Name = "cmdWaveformCDMA"
        Me.cmdWaveformCDMA.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCDMA.TabIndex = 69
        Me.cmdWaveformCDMA.Text = "CDMA"
        Me.frmADC.Controls.Add(Me.comboGetADCVal)
        Me.frmADC.Controls.Add(Me.txtADC)
        Me.frmADC.Controls.Add(Me.cmdGetADC)
        Me.frmADC.Controls.Add(Me.lblGetADC)
        Me.frmADC.Location = New System.Drawing.Point(4, 331)
        Me.frmADC.Name = "frmADC"
        Me.frmADC.Size = New System.Drawing.Size(269, 68)
        Me.frmADC.TabIndex = 70
        Me.frmADC.Text = "GET_ADC_VAL"
        Me.comboGetADCVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGetADCVal.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0D", "0E", "0F", "10", "11", "FF - Manual Entry"})
        Me.comboGetADCVal.Location = New System.Drawing.Point(16, 32)
        Me.comboGetADCVal.Name = "comboGetADCVal"
        Me.comboGetADCVal.Size = New System.Drawing.Size(120, 21)
        Me.comboGetADCVal.TabIndex = 71
        Me.txtADC.Location = New System.Drawing.Point(176, 40)
        Me.txtADC.Name = "txtADC"
        Me.txtADC.Size = New System.Drawing.Size(33, 20)
        Me.txtADC.TabIndex = 72
        Me.cmdGetADC.Location = New System.Drawing.Point(176, 16)
        Me.cmdGetADC.Name = "cmdGetADC"
        Me.cmdGetADC.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetADC.TabIndex = 73
        Me.cmdGetADC.Text = "Get"
        Me.lblGetADC.Location = New System.Drawing.Point(16, 16)
        Me.lblGetADC.Name = "lblGetADC"
        Me.lblGetADC.Size = New System.Drawing.Size(105, 17)
        Me.lblGetADC.TabIndex = 74
        Me.lblGetADC.Text = "ADC Channel:"
        Me.frmGetCTON.Controls.Add(Me.lblCN)
        Me.frmGetCTON.Controls.Add(Me.txtGetCTON)
        Me.frmGetCTON.Controls.Add(Me.cmdGetCTON)
        Me.frmGetCTON.Location = New System.Drawing.Point(4, 405)
        Me.frmGetCTON.Name = "frmGetCTON"
        Me.frmGetCTON.Size = New System.Drawing.Size(260, 48)
        Me.frmGetCTON.TabIndex = 75
        Me.frmGetCTON.Text = "GET_CTON"
        Me.lblCN.Location = New System.Drawing.Point(64, 16)
        Me.lblCN.Name = "lblCN"
        Me.lblCN.Size = New System.Drawing.Size(60, 17)
        Me.lblCN.TabIndex = 76
        Me.lblCN.Text = "Actual C/N:"
        Me.txtGetCTON.Location = New System.Drawing.Point(120, 16)
        Me.txtGetCTON.Name = "txtGetCTON"
        Me.txtGetCTON.Size = New System.Drawing.Size(51, 20)
        Me.txtGetCTON.TabIndex = 77
        Me.txtGetCTON.Text = ""
        Me.cmdGetCTON.Location = New System.Drawing.Point(16, 16)
        Me.cmdGetCTON.Name = "cmdGetCTON"
        Me.cmdGetCTON.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCTON.TabIndex = 78
        Me.cmdGetCTON.Text = "Get"
        Me.frmTXSweepCal.Controls.Add(Me.ButtonTxSweepCalSetStepSize)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalOn)
        Me.frmTXSweepCal.Controls.Add(Me.txtPDMStep)
        Me.frmTXSweepCal.Controls.Add(Me.lblPDMStep)
        Me.frmTXSweepCal.Controls.Add(Me.txtNumberHDET)
        Me.frmTXSweepCal.Controls.Add(Me.lblNumberHDET)
        Me.frmTXSweepCal.Controls.Add(Me.txtStepInterval)
        Me.frmTXSweepCal.Controls.Add(Me.Label2)
        Me.frmTXSweepCal.Controls.Add(Me.lblStepInterval)
        Me.frmTXSweepCal.Controls.Add(Me.cmdTxSweepCalUserInput)
        Me.frmTXSweepCal.Location = New System.Drawing.Point(4, 459)
        Me.frmTXSweepCal.Name = "frmTXSweepCal"
        Me.frmTXSweepCal.Size = New System.Drawing.Size(282, 214)
        Me.frmTXSweepCal.TabIndex = 79
        Me.frmTXSweepCal.Text = "TX_SWEEP_CAL"
        Me.ButtonTxSweepCalSetStepSize.Location = New System.Drawing.Point(152, 32)
        Me.ButtonTxSweepCalSetStepSize.Name = "ButtonTxSweepCalSetStepSize"
        Me.ButtonTxSweepCalSetStepSize.Size = New System.Drawing.Size(120, 21)
        Me.ButtonTxSweepCalSetStepSize.TabIndex = 80
        Me.ButtonTxSweepCalSetStepSize.Text = "Set Step Size"
        Me.cmdTxSweepCalOn.Location = New System.Drawing.Point(8, 18)
        Me.cmdTxSweepCalOn.Name = "cmdTxSweepCalOn"
        Me.cmdTxSweepCalOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSweepCalOn.TabIndex = 81
        Me.cmdTxSweepCalOn.Text = "On"
        Me.txtPDMStep.Location = New System.Drawing.Point(114, 18)
        Me.txtPDMStep.Name = "txtPDMStep"
        Me.txtPDMStep.Size = New System.Drawing.Size(100, 20)
        Me.txtPDMStep.TabIndex = 82
        Me.lblPDMStep.Location = New System.Drawing.Point(8, 47)
        Me.lblPDMStep.Name = "lblPDMStep"
        Me.lblPDMStep.Size = New System.Drawing.Size(100, 17)
        Me.lblPDMStep.TabIndex = 83
        Me.lblPDMStep.Text = "PDMStep:"
        Me.txtNumberHDET.Location = New System.Drawing.Point(114, 73)
        Me.txtNumberHDET.Name = "txtNumberHDET"
        Me.txtNumberHDET.Size = New System.Drawing.Size(100, 20)
        Me.txtNumberHDET.TabIndex = 84
        Me.lblNumberHDET.Location = New System.Drawing.Point(8, 99)
        Me.lblNumberHDET.Name = "lblNumberHDET"
        Me.lblNumberHDET.Size = New System.Drawing.Size(100, 17)
        Me.lblNumberHDET.TabIndex = 85
        Me.lblNumberHDET.Text = "Number HDET:"
        Me.txtStepInterval.Location = New System.Drawing.Point(114, 99)
        Me.txtStepInterval.Name = "txtStepInterval"
        Me.txtStepInterval.Size = New System.Drawing.Size(100, 20)
        Me.txtStepInterval.TabIndex = 86
        Me.Label2.Location = New System.Drawing.Point(8, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "2:"
        Me.lblStepInterval.Location = New System.Drawing.Point(8, 125)
        Me.lblStepInterval.Name = "lblStepInterval"
        Me.lblStepInterval.Size = New System.Drawing.Size(100, 17)
        Me.lblStepInterval.TabIndex = 88
        Me.lblStepInterval.Text = "Step Interval:"
        Me.cmdTxSweepCalUserInput.Location = New System.Drawing.Point(114, 125)
        Me.cmdTxSweepCalUserInput.Name = "cmdTxSweepCalUserInput"
        Me.cmdTxSweepCalUserInput.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSweepCalUserInput.TabIndex = 89
        Me.cmdTxSweepCalUserInput.Text = "User Input"
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.lblHDETSweepParsedData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.txtHDETSweepParsedData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.lblHDETSweepRawData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.txtHDETSweepRawData)
        Me.frmGetHDETSweepTorlalio.Controls.Add(Me.cmdGetHDETFromSweepTorlalio)
        Me.frmGetHDETSweepTorlalio.Location = New System.Drawing.Point(4, 679)
        Me.frmGetHDETSweepTorlalio.Name = "frmGetHDETSweepTorlalio"
        Me.frmGetHDETSweepTorlalio.Size = New System.Drawing.Size(270, 127)
        Me.frmGetHDETSweepTorlalio.TabIndex = 90
        Me.frmGetHDETSweepTorlalio.Text = "Get HDETSweep Torlalio"
        Me.lblHDETSweepParsedData.Location = New System.Drawing.Point(8, 44)
        Me.lblHDETSweepParsedData.Name = "lblHDETSweepParsedData"
        Me.lblHDETSweepParsedData.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETSweepParsedData.TabIndex = 91
        Me.lblHDETSweepParsedData.Text = "HDETSweep Parsed Data:"
        Me.txtHDETSweepParsedData.Location = New System.Drawing.Point(114, 44)
        Me.txtHDETSweepParsedData.Name = "txtHDETSweepParsedData"
        Me.txtHDETSweepParsedData.Size = New System.Drawing.Size(100, 20)
        Me.txtHDETSweepParsedData.TabIndex = 92
        Me.lblHDETSweepRawData.Location = New System.Drawing.Point(8, 70)
        Me.lblHDETSweepRawData.Name = "lblHDETSweepRawData"
        Me.lblHDETSweepRawData.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETSweepRawData.TabIndex = 93
        Me.lblHDETSweepRawData.Text = "HDETSweep Raw Data:"
        Me.txtHDETSweepRawData.Location = New System.Drawing.Point(114, 70)
        Me.txtHDETSweepRawData.Name = "txtHDETSweepRawData"
        Me.txtHDETSweepRawData.Size = New System.Drawing.Size(100, 20)
        Me.txtHDETSweepRawData.TabIndex = 94
        Me.frmGetHDETSweep.Controls.Add(Me.lblHDETValue)
        Me.frmGetHDETSweep.Controls.Add(Me.txtHDETValue)
        Me.frmGetHDETSweep.Controls.Add(Me.lblHDETIndex)
        Me.frmGetHDETSweep.Controls.Add(Me.txtHDETIndex)
        Me.frmGetHDETSweep.Controls.Add(Me.cmdGetHDETFromSweep)
        Me.frmGetHDETSweep.Location = New System.Drawing.Point(4, 812)
        Me.frmGetHDETSweep.Name = "frmGetHDETSweep"
        Me.frmGetHDETSweep.Size = New System.Drawing.Size(270, 101)
        Me.frmGetHDETSweep.TabIndex = 95
        Me.frmGetHDETSweep.Text = "Get HDETSweep"
        Me.lblHDETValue.Location = New System.Drawing.Point(8, 18)
        Me.lblHDETValue.Name = "lblHDETValue"
        Me.lblHDETValue.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETValue.TabIndex = 96
        Me.lblHDETValue.Text = "HDETValue:"
        Me.txtHDETValue.Location = New System.Drawing.Point(114, 18)
        Me.txtHDETValue.Name = "txtHDETValue"
        Me.txtHDETValue.Size = New System.Drawing.Size(100, 20)
        Me.txtHDETValue.TabIndex = 97
        Me.lblHDETIndex.Location = New System.Drawing.Point(8, 44)
        Me.lblHDETIndex.Name = "lblHDETIndex"
        Me.lblHDETIndex.Size = New System.Drawing.Size(100, 17)
        Me.lblHDETIndex.TabIndex = 98
        Me.lblHDETIndex.Text = "HDETIndex:"
        Me.txtHDETIndex.Location = New System.Drawing.Point(114, 44)
        Me.txtHDETIndex.Name = "txtHDETIndex"
        Me.txtHDETIndex.Size = New System.Drawing.Size(100, 20)
        Me.txtHDETIndex.TabIndex = 99
        Me.cmdGetHDETFromSweep.Location = New System.Drawing.Point(8, 70)
        Me.cmdGetHDETFromSweep.Name = "cmdGetHDETFromSweep"
        Me.cmdGetHDETFromSweep.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetHDETFromSweep.TabIndex = 100
        Me.cmdGetHDETFromSweep.Text = "Get HDETFrom Sweep"
        Me.frmHDETTracking.Controls.Add(Me.cmdDisableHDETTracking)
        Me.frmHDETTracking.Controls.Add(Me.txtHDETTracking)
        Me.frmHDETTracking.Controls.Add(Me.cmdSetHDETTracking)
        Me.frmHDETTracking.Location = New System.Drawing.Point(4, 919)
        Me.frmHDETTracking.Name = "frmHDETTracking"
        Me.frmHDETTracking.Size = New System.Drawing.Size(270, 78)
        Me.frmHDETTracking.TabIndex = 101
        Me.frmHDETTracking.Text = "HDETTracking"
        Me.cmdDisableHDETTracking.Location = New System.Drawing.Point(8, 18)
        Me.cmdDisableHDETTracking.Name = "cmdDisableHDETTracking"
        Me.cmdDisableHDETTracking.Size = New System.Drawing.Size(100, 23)
        Me.cmdDisableHDETTracking.TabIndex = 102
        Me.cmdDisableHDETTracking.Text = "Disable HDETTracking"
        Me.txtHDETTracking.Location = New System.Drawing.Point(114, 18)
        Me.txtHDETTracking.Name = "txtHDETTracking"
        Me.txtHDETTracking.Size = New System.Drawing.Size(100, 20)
        Me.txtHDETTracking.TabIndex = 103
        Me.cmdSetHDETTracking.Location = New System.Drawing.Point(8, 47)
        Me.cmdSetHDETTracking.Name = "cmdSetHDETTracking"
        Me.cmdSetHDETTracking.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetHDETTracking.TabIndex = 104
        Me.cmdSetHDETTracking.Text = "Set HDETTracking"
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINDiversity)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINDisabled)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Location = New System.Drawing.Point(4, 1003)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Name = "GroupBoxFTM_SET_SECONDARY_CHAIN"
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Size = New System.Drawing.Size(270, 78)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.TabIndex = 105
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.Text = "FTM_SET_SECONDARY_CHAIN"
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Location = New System.Drawing.Point(114, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Name = "ButtonFTM_SET_SECONDARY_CHAINDiversity"
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.TabIndex = 106
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity.Text = "Diversity"
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Name = "ButtonFTM_SET_SECONDARY_CHAINDisabled"
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.TabIndex = 107
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled.Text = "Disabled"
        Me.RadioButtonPrimaryReceiver.Checked = True
        Me.RadioButtonPrimaryReceiver.Location = New System.Drawing.Point(4, 1201)
        Me.RadioButtonPrimaryReceiver.Name = "RadioButtonPrimaryReceiver"
        Me.RadioButtonPrimaryReceiver.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonPrimaryReceiver.TabIndex = 108
        Me.RadioButtonPrimaryReceiver.Text = "Primary Receiver"
        Me.RadioButtonSecondaryReceiver.Location = New System.Drawing.Point(130, 1201)
        Me.RadioButtonSecondaryReceiver.Name = "RadioButtonSecondaryReceiver"
        Me.RadioButtonSecondaryReceiver.Size = New System.Drawing.Size(120, 20)
        Me.RadioButtonSecondaryReceiver.TabIndex = 109
        Me.RadioButtonSecondaryReceiver.Text = "Secondary Receiver"
        Me.LabelDiversity.Location = New System.Drawing.Point(256, 1201)
        Me.LabelDiversity.Name = "LabelDiversity"
        Me.LabelDiversity.Size = New System.Drawing.Size(100, 17)
        Me.LabelDiversity.TabIndex = 110
        Me.LabelDiversity.Text = "Diversity:"
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Controls.Add(Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Location = New System.Drawing.Point(4, 1087)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Name = "GroupBoxFTM_SET_SECONDARY_CHAINCallMode"
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Size = New System.Drawing.Size(270, 49)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.TabIndex = 111
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.Text = "FTM_SET_SECONDARY_CHAINCallMode"
        Me.GroupBox2.Controls.Add(Me.Line1)
        Me.GroupBox2.Controls.Add(Me.ButtonDoDCCal)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 1142)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 49)
        Me.GroupBox2.TabIndex = 112
        Me.GroupBox2.Text = "2"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.Name = "ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.TabIndex = 113
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly.Text = "Secondary Only"
        Me.ButtonDoDCCal.Location = New System.Drawing.Point(114, 18)
        Me.ButtonDoDCCal.Name = "ButtonDoDCCal"
        Me.ButtonDoDCCal.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDoDCCal.TabIndex = 114
        Me.ButtonDoDCCal.Text = "Do DCCal"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.Location = New System.Drawing.Point(114, 18)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.Name = "ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly"
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.TabIndex = 115
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly.Text = "Primary Only"
        Me.cmdGetHDETFromSweepTorlalio.Location = New System.Drawing.Point(8, 18)
        Me.cmdGetHDETFromSweepTorlalio.Name = "cmdGetHDETFromSweepTorlalio"
        Me.cmdGetHDETFromSweepTorlalio.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetHDETFromSweepTorlalio.TabIndex = 116
        Me.cmdGetHDETFromSweepTorlalio.Text = "Get HDETFrom Sweep Torlalio"
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "3:"
        '
        'FormCDMA1X_FTM12
        '
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1088, 1229)
        Me.Controls.Add(Me.frmGetSynthLockState)
        Me.Controls.Add(Me.frmCAGCRX)
        Me.Controls.Add(Me.frmtestgetdvgaoffset)
        Me.Controls.Add(Me.frmtestsetdvgaoffset)
        Me.Controls.Add(Me.frmTestGetCDMAIM2)
        Me.Controls.Add(Me.frmtestgetlnaoffset)
        Me.Controls.Add(Me.frmtestsetlnaoffset)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmLNARange)
        Me.Controls.Add(Me.frmPARange)
        Me.Controls.Add(Me.frmTxOnOff)
        Me.Controls.Add(Me.frmTXWaveform)
        Me.Controls.Add(Me.frmADC)
        Me.Controls.Add(Me.frmGetCTON)
        Me.Controls.Add(Me.frmTXSweepCal)
        Me.Controls.Add(Me.frmGetHDETSweepTorlalio)
        Me.Controls.Add(Me.frmGetHDETSweep)
        Me.Controls.Add(Me.frmHDETTracking)
        Me.Controls.Add(Me.GroupBoxFTM_SET_SECONDARY_CHAIN)
        Me.Controls.Add(Me.RadioButtonPrimaryReceiver)
        Me.Controls.Add(Me.RadioButtonSecondaryReceiver)
        Me.Controls.Add(Me.LabelDiversity)
        Me.Controls.Add(Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormCDMA1X_FTM12"
        Me.Text = "FTM WCDMA"
        Me.frmGetSynthLockState.ResumeLayout(False)
        Me.frmCAGCRX.ResumeLayout(False)
        Me.frmtestgetdvgaoffset.ResumeLayout(False)
        Me.frmtestsetdvgaoffset.ResumeLayout(False)
        Me.frmTestGetCDMAIM2.ResumeLayout(False)
        Me.frmtestgetlnaoffset.ResumeLayout(False)
        Me.frmtestsetlnaoffset.ResumeLayout(False)
        Me.frmPDM.ResumeLayout(False)
        Me.frmTxAGC.ResumeLayout(False)
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmLNARange.ResumeLayout(False)
        Me.frmPARange.ResumeLayout(False)
        Me.frmTxOnOff.ResumeLayout(False)
        Me.frmTXWaveform.ResumeLayout(False)
        Me.frmADC.ResumeLayout(False)
        Me.frmGetCTON.ResumeLayout(False)
        Me.frmTXSweepCal.ResumeLayout(False)
        Me.frmGetHDETSweepTorlalio.ResumeLayout(False)
        Me.frmGetHDETSweep.ResumeLayout(False)
        Me.frmHDETTracking.ResumeLayout(False)
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.ResumeLayout(False)
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
