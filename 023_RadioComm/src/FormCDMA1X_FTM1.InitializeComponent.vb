Partial Friend Class FormCDMA1X_FTM1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmGetSynthLockState = New System.Windows.Forms.GroupBox
        Me.cmdGetSynthLockState = New System.Windows.Forms.Button
        Me.txtGetSynthLockState = New System.Windows.Forms.TextBox
        Me.frmTEST_FM_IQ = New System.Windows.Forms.GroupBox
        Me.txtFMIQB = New System.Windows.Forms.TextBox
        Me.cmdTestGetFMIQ = New System.Windows.Forms.Button
        Me.txtFMIQA = New System.Windows.Forms.TextBox
        Me.lblFMIQB = New System.Windows.Forms.Label
        Me.lblFMIQA = New System.Windows.Forms.Label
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
        Me.cmdTxAGCClose = New System.Windows.Forms.Button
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
        Me.cmdTRKLoClose = New System.Windows.Forms.Button
        Me.txtGetTRKLo = New System.Windows.Forms.TextBox
        Me.cmdGetTRKLo = New System.Windows.Forms.Button
        Me.cmdSetTRKLo = New System.Windows.Forms.Button
        Me.Line5 = New System.Windows.Forms.Label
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
        Me.frmWriteTxGainAccum = New System.Windows.Forms.GroupBox
        Me.lblTxGainAccum = New System.Windows.Forms.Label
        Me.txtWriteTxGainAccum = New System.Windows.Forms.TextBox
        Me.cmdWriteTxGainAccum = New System.Windows.Forms.Button
        Me.frmTestMode = New System.Windows.Forms.GroupBox
        Me.cmdPhoneTestMode = New System.Windows.Forms.Button
        Me.cmdPhasingTestMode = New System.Windows.Forms.Button
        Me.frmTXSweepCal = New System.Windows.Forms.GroupBox
        Me.ButtonTxSweepCalSetStepSize = New System.Windows.Forms.Button
        Me.cmdTxSweepCalOff = New System.Windows.Forms.Button
        Me.cmdTxSweepCalOn = New System.Windows.Forms.Button
        Me.txtPDMStep = New System.Windows.Forms.TextBox
        Me.lblPDMStep = New System.Windows.Forms.Label
        Me.txtPDMEnd = New System.Windows.Forms.TextBox
        Me.lblPDMEnd = New System.Windows.Forms.Label
        Me.txtNumberHDET = New System.Windows.Forms.TextBox
        Me.lblNumberHDET = New System.Windows.Forms.Label
        Me.txtStepInterval = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblStepInterval = New System.Windows.Forms.Label
        Me.cmdTxSweepCalUserInput = New System.Windows.Forms.Button
        Me.cmdTxSweepCalQCDefaults = New System.Windows.Forms.Button
        Me.frmGetHDETSweepTorlalio = New System.Windows.Forms.GroupBox
        Me.cmdGetAllHDETFromSweep = New System.Windows.Forms.Button
        Me.lblNumberReadings = New System.Windows.Forms.Label
        Me.txtNumberReadings = New System.Windows.Forms.TextBox
        Me.lblHDETSweepParsedData = New System.Windows.Forms.Label
        Me.txtHDETSweepParsedData = New System.Windows.Forms.TextBox
        Me.lblHDETSweepRawData = New System.Windows.Forms.Label
        Me.txtHDETSweepRawData = New System.Windows.Forms.TextBox
        Me.cmdGetAllHDETFromSweepTorlalio = New System.Windows.Forms.Button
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
        Me.frmMisc = New System.Windows.Forms.GroupBox
        Me.cmdPWROFF = New System.Windows.Forms.Button
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN = New System.Windows.Forms.GroupBox
        Me.ButtonFTM_SET_SECONDARY_CHAINOffset = New System.Windows.Forms.Button
        Me.ButtonFTM_SET_SECONDARY_CHAINDiversity = New System.Windows.Forms.Button
        Me.ButtonFTM_SET_SECONDARY_CHAINDisabled = New System.Windows.Forms.Button
        Me.RadioButtonPrimaryReceiver = New System.Windows.Forms.RadioButton
        Me.RadioButtonSecondaryReceiver = New System.Windows.Forms.RadioButton
        Me.LabelDiversity = New System.Windows.Forms.Label
        Me.frmtestgetdvgaoffsetEnhanced = New System.Windows.Forms.GroupBox
        Me.txtDVGAMaxSamplesEnhanced = New System.Windows.Forms.TextBox
        Me.lblDVGAMaxSamplesEnhanced = New System.Windows.Forms.Label
        Me.txtDVGAWindowSizeEnhanced = New System.Windows.Forms.TextBox
        Me.lblDVGAWindowSizeEnhanced = New System.Windows.Forms.Label
        Me.txtDVGADeltaEnhanced = New System.Windows.Forms.TextBox
        Me.lblDVGADeltaEnhanced = New System.Windows.Forms.Label
        Me.txtDVGARFLevelEnhanced = New System.Windows.Forms.TextBox
        Me.lblDVGARFLevelEnhanced = New System.Windows.Forms.Label
        Me.cmdTestGetDVGAOffsetEnhanced = New System.Windows.Forms.Button
        Me.txtTestGetDVGAOffsetEnhanced = New System.Windows.Forms.TextBox
        Me.frmtestgetlnaoffsetEnhanced = New System.Windows.Forms.GroupBox
        Me.txtTestGetLNAOffsetMaxSamplesEnhanced = New System.Windows.Forms.TextBox
        Me.lblTestGetLNAOffsetMaxSamplesEnhanced = New System.Windows.Forms.Label
        Me.txtTestGetLNAOffsetWindowSizeEnhanced = New System.Windows.Forms.TextBox
        Me.lblTestGetLNAOffsetWindowSizeEnhanced = New System.Windows.Forms.Label
        Me.txtTestGetLNAOffsetDeltaEnhanced = New System.Windows.Forms.TextBox
        Me.lblTestGetLNAOffsetDeltaEnhanced = New System.Windows.Forms.Label
        Me.txtLNARFLevelEnhanced = New System.Windows.Forms.TextBox
        Me.lblLNARFLevelEnhanced = New System.Windows.Forms.Label
        Me.txtTestGetLNAOffsetValueEnhanced = New System.Windows.Forms.TextBox
        Me.txtTestGetLNAOffsetIndexEnhanced = New System.Windows.Forms.TextBox
        Me.cmdTestGetLNAOffsetEnhanced = New System.Windows.Forms.Button
        Me.lblTestGetLNAOffsetIndexEnhanced = New System.Windows.Forms.Label
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode = New System.Windows.Forms.GroupBox
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeEnabled = New System.Windows.Forms.Button
        Me.ButtonFTM_SET_SECONDARY_CHAINCallModeDisabled = New System.Windows.Forms.Button
        Me.GroupBoxAP_BP_SW = New System.Windows.Forms.GroupBox
        Me.ButtonAP_BP_SW_AP = New System.Windows.Forms.Button
        Me.ButtonAP_BP_SW_BP = New System.Windows.Forms.Button
        Me.GroupBoxGetRawHDET = New System.Windows.Forms.GroupBox
        Me.TextBoxGetRawHDET = New System.Windows.Forms.TextBox
        Me.ButtonGetRawHDET = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonSetTxWaveform192khz = New System.Windows.Forms.RadioButton
        Me.RadioButtonSetTxWaveform0khz = New System.Windows.Forms.RadioButton
        Me.ButtonSetTxWaveformCW = New System.Windows.Forms.Button
        Me.ButtonSetTxWaveformCDMA = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonSetCalStateActive = New System.Windows.Forms.Button
        Me.ButtonSetCalStateInactive = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonSelectRxAntennaSecondary = New System.Windows.Forms.Button
        Me.ButtonSelectRxAntennaPrimary = New System.Windows.Forms.Button
        Me.ButtonSetTxSweepCal = New System.Windows.Forms.Button
        Me.frmGetSynthLockState.SuspendLayout()
        Me.frmTEST_FM_IQ.SuspendLayout()
        Me.frmCAGCRX.SuspendLayout()
        Me.frmtestgetdvgaoffset.SuspendLayout()
        Me.frmtestsetdvgaoffset.SuspendLayout()
        Me.frmTestGetCDMAIM2.SuspendLayout()
        Me.frmtestgetlnaoffset.SuspendLayout()
        Me.frmtestsetlnaoffset.SuspendLayout()
        Me.frmPDM.SuspendLayout()
        Me.frmTxAGC.SuspendLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmTRKLo.SuspendLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmLNARange.SuspendLayout()
        Me.frmPARange.SuspendLayout()
        Me.frmTxOnOff.SuspendLayout()
        Me.frmTXWaveform.SuspendLayout()
        Me.frmADC.SuspendLayout()
        Me.frmGetCTON.SuspendLayout()
        Me.frmWriteTxGainAccum.SuspendLayout()
        Me.frmTestMode.SuspendLayout()
        Me.frmTXSweepCal.SuspendLayout()
        Me.frmGetHDETSweepTorlalio.SuspendLayout()
        Me.frmGetHDETSweep.SuspendLayout()
        Me.frmHDETTracking.SuspendLayout()
        Me.frmMisc.SuspendLayout()
        Me.GroupBoxFTM_SET_SECONDARY_CHAIN.SuspendLayout()
        Me.frmtestgetdvgaoffsetEnhanced.SuspendLayout()
        Me.frmtestgetlnaoffsetEnhanced.SuspendLayout()
        Me.GroupBoxFTM_SET_SECONDARY_CHAINCallMode.SuspendLayout()
        Me.GroupBoxAP_BP_SW.SuspendLayout()
        Me.GroupBoxGetRawHDET.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmGetSynthLockState
        '
        Me.frmGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
        Me.frmGetSynthLockState.Controls.Add(Me.cmdGetSynthLockState)
        Me.frmGetSynthLockState.Controls.Add(Me.txtGetSynthLockState)
        Me.frmGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGetSynthLockState.Location = New System.Drawing.Point(752, 0)
        Me.frmGetSynthLockState.Name = "frmGetSynthLockState"
        Me.frmGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGetSynthLockState.Size = New System.Drawing.Size(153, 41)
        Me.frmGetSynthLockState.TabIndex = 111
        Me.frmGetSynthLockState.TabStop = False
        Me.frmGetSynthLockState.Text = "GET_SYNTH_STATE"
        '
        'cmdGetSynthLockState
        '
        Me.cmdGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetSynthLockState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetSynthLockState.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetSynthLockState.Name = "cmdGetSynthLockState"
        Me.cmdGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetSynthLockState.Size = New System.Drawing.Size(32, 19)
        Me.cmdGetSynthLockState.TabIndex = 113
        Me.cmdGetSynthLockState.Text = "Get"
        Me.cmdGetSynthLockState.UseVisualStyleBackColor = False
        '
        'txtGetSynthLockState
        '
        Me.txtGetSynthLockState.AcceptsReturn = True
        Me.txtGetSynthLockState.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetSynthLockState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetSynthLockState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetSynthLockState.Location = New System.Drawing.Point(40, 16)
        Me.txtGetSynthLockState.MaxLength = 0
        Me.txtGetSynthLockState.Name = "txtGetSynthLockState"
        Me.txtGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetSynthLockState.Size = New System.Drawing.Size(105, 20)
        Me.txtGetSynthLockState.TabIndex = 112
        Me.txtGetSynthLockState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmTEST_FM_IQ
        '
        Me.frmTEST_FM_IQ.BackColor = System.Drawing.SystemColors.Control
        Me.frmTEST_FM_IQ.Controls.Add(Me.txtFMIQB)
        Me.frmTEST_FM_IQ.Controls.Add(Me.cmdTestGetFMIQ)
        Me.frmTEST_FM_IQ.Controls.Add(Me.txtFMIQA)
        Me.frmTEST_FM_IQ.Controls.Add(Me.lblFMIQB)
        Me.frmTEST_FM_IQ.Controls.Add(Me.lblFMIQA)
        Me.frmTEST_FM_IQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTEST_FM_IQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTEST_FM_IQ.Location = New System.Drawing.Point(280, 360)
        Me.frmTEST_FM_IQ.Name = "frmTEST_FM_IQ"
        Me.frmTEST_FM_IQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTEST_FM_IQ.Size = New System.Drawing.Size(176, 56)
        Me.frmTEST_FM_IQ.TabIndex = 105
        Me.frmTEST_FM_IQ.TabStop = False
        Me.frmTEST_FM_IQ.Text = "GET_FM_IQ"
        '
        'txtFMIQB
        '
        Me.txtFMIQB.AcceptsReturn = True
        Me.txtFMIQB.BackColor = System.Drawing.SystemColors.Window
        Me.txtFMIQB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFMIQB.Enabled = False
        Me.txtFMIQB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFMIQB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFMIQB.Location = New System.Drawing.Point(112, 32)
        Me.txtFMIQB.MaxLength = 0
        Me.txtFMIQB.Name = "txtFMIQB"
        Me.txtFMIQB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFMIQB.Size = New System.Drawing.Size(57, 20)
        Me.txtFMIQB.TabIndex = 108
        Me.txtFMIQB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetFMIQ
        '
        Me.cmdTestGetFMIQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetFMIQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetFMIQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetFMIQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetFMIQ.Location = New System.Drawing.Point(8, 24)
        Me.cmdTestGetFMIQ.Name = "cmdTestGetFMIQ"
        Me.cmdTestGetFMIQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetFMIQ.Size = New System.Drawing.Size(32, 19)
        Me.cmdTestGetFMIQ.TabIndex = 107
        Me.cmdTestGetFMIQ.Text = "Get"
        Me.cmdTestGetFMIQ.UseVisualStyleBackColor = False
        '
        'txtFMIQA
        '
        Me.txtFMIQA.AcceptsReturn = True
        Me.txtFMIQA.BackColor = System.Drawing.SystemColors.Window
        Me.txtFMIQA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFMIQA.Enabled = False
        Me.txtFMIQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFMIQA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFMIQA.Location = New System.Drawing.Point(48, 32)
        Me.txtFMIQA.MaxLength = 0
        Me.txtFMIQA.Name = "txtFMIQA"
        Me.txtFMIQA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFMIQA.Size = New System.Drawing.Size(57, 20)
        Me.txtFMIQA.TabIndex = 106
        Me.txtFMIQA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFMIQB
        '
        Me.lblFMIQB.BackColor = System.Drawing.SystemColors.Control
        Me.lblFMIQB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFMIQB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMIQB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFMIQB.Location = New System.Drawing.Point(136, 16)
        Me.lblFMIQB.Name = "lblFMIQB"
        Me.lblFMIQB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFMIQB.Size = New System.Drawing.Size(25, 17)
        Me.lblFMIQB.TabIndex = 110
        Me.lblFMIQB.Text = "B"
        '
        'lblFMIQA
        '
        Me.lblFMIQA.BackColor = System.Drawing.SystemColors.Control
        Me.lblFMIQA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFMIQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMIQA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFMIQA.Location = New System.Drawing.Point(72, 16)
        Me.lblFMIQA.Name = "lblFMIQA"
        Me.lblFMIQA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFMIQA.Size = New System.Drawing.Size(25, 17)
        Me.lblFMIQA.TabIndex = 109
        Me.lblFMIQA.Text = "A"
        '
        'frmCAGCRX
        '
        Me.frmCAGCRX.BackColor = System.Drawing.SystemColors.Control
        Me.frmCAGCRX.Controls.Add(Me.txtRxAGC2sCompliment)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAgc2sCompliment)
        Me.frmCAGCRX.Controls.Add(Me.txtRxAGCNrmlzd)
        Me.frmCAGCRX.Controls.Add(Me.txtCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.cmdGetCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCNrmlized)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCRaw)
        Me.frmCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCAGCRX.Location = New System.Drawing.Point(280, 232)
        Me.frmCAGCRX.Name = "frmCAGCRX"
        Me.frmCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCAGCRX.Size = New System.Drawing.Size(181, 80)
        Me.frmCAGCRX.TabIndex = 99
        Me.frmCAGCRX.TabStop = False
        Me.frmCAGCRX.Text = "GET_RX_AGC"
        '
        'txtRxAGC2sCompliment
        '
        Me.txtRxAGC2sCompliment.AcceptsReturn = True
        Me.txtRxAGC2sCompliment.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGC2sCompliment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGC2sCompliment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGC2sCompliment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGC2sCompliment.Location = New System.Drawing.Point(120, 56)
        Me.txtRxAGC2sCompliment.MaxLength = 0
        Me.txtRxAGC2sCompliment.Name = "txtRxAGC2sCompliment"
        Me.txtRxAGC2sCompliment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGC2sCompliment.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGC2sCompliment.TabIndex = 105
        Me.txtRxAGC2sCompliment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRxAgc2sCompliment
        '
        Me.lblRxAgc2sCompliment.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAgc2sCompliment.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAgc2sCompliment.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAgc2sCompliment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAgc2sCompliment.Location = New System.Drawing.Point(40, 56)
        Me.lblRxAgc2sCompliment.Name = "lblRxAgc2sCompliment"
        Me.lblRxAgc2sCompliment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAgc2sCompliment.Size = New System.Drawing.Size(85, 17)
        Me.lblRxAgc2sCompliment.TabIndex = 106
        Me.lblRxAgc2sCompliment.Text = "2's compliment"
        '
        'txtRxAGCNrmlzd
        '
        Me.txtRxAGCNrmlzd.AcceptsReturn = True
        Me.txtRxAGCNrmlzd.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGCNrmlzd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGCNrmlzd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGCNrmlzd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGCNrmlzd.Location = New System.Drawing.Point(120, 32)
        Me.txtRxAGCNrmlzd.MaxLength = 0
        Me.txtRxAGCNrmlzd.Name = "txtRxAGCNrmlzd"
        Me.txtRxAGCNrmlzd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGCNrmlzd.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGCNrmlzd.TabIndex = 102
        Me.txtRxAGCNrmlzd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCAGCRX
        '
        Me.txtCAGCRX.AcceptsReturn = True
        Me.txtCAGCRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtCAGCRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAGCRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCAGCRX.Location = New System.Drawing.Point(64, 32)
        Me.txtCAGCRX.MaxLength = 0
        Me.txtCAGCRX.Name = "txtCAGCRX"
        Me.txtCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCAGCRX.Size = New System.Drawing.Size(51, 20)
        Me.txtCAGCRX.TabIndex = 101
        Me.txtCAGCRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGetCAGCRX
        '
        Me.cmdGetCAGCRX.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetCAGCRX.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetCAGCRX.Location = New System.Drawing.Point(16, 24)
        Me.cmdGetCAGCRX.Name = "cmdGetCAGCRX"
        Me.cmdGetCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetCAGCRX.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCAGCRX.TabIndex = 100
        Me.cmdGetCAGCRX.Text = "Get"
        Me.cmdGetCAGCRX.UseVisualStyleBackColor = False
        '
        'lblRxAGCNrmlized
        '
        Me.lblRxAGCNrmlized.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCNrmlized.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCNrmlized.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCNrmlized.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCNrmlized.Location = New System.Drawing.Point(112, 16)
        Me.lblRxAGCNrmlized.Name = "lblRxAGCNrmlized"
        Me.lblRxAGCNrmlized.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCNrmlized.Size = New System.Drawing.Size(62, 17)
        Me.lblRxAGCNrmlized.TabIndex = 104
        Me.lblRxAGCNrmlized.Text = "Normalized:"
        '
        'lblRxAGCRaw
        '
        Me.lblRxAGCRaw.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCRaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCRaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCRaw.Location = New System.Drawing.Point(64, 16)
        Me.lblRxAGCRaw.Name = "lblRxAGCRaw"
        Me.lblRxAGCRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCRaw.Size = New System.Drawing.Size(33, 17)
        Me.lblRxAGCRaw.TabIndex = 103
        Me.lblRxAGCRaw.Text = "Raw:"
        '
        'frmtestgetdvgaoffset
        '
        Me.frmtestgetdvgaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestgetdvgaoffset.Controls.Add(Me.txtDVGARFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.lblDVGARFLevel)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.cmdTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.txtTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestgetdvgaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestgetdvgaoffset.Location = New System.Drawing.Point(0, 239)
        Me.frmtestgetdvgaoffset.Name = "frmtestgetdvgaoffset"
        Me.frmtestgetdvgaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestgetdvgaoffset.Size = New System.Drawing.Size(125, 72)
        Me.frmtestgetdvgaoffset.TabIndex = 96
        Me.frmtestgetdvgaoffset.TabStop = False
        Me.frmtestgetdvgaoffset.Text = "GET_DVGA_OFFSET"
        '
        'txtDVGARFLevel
        '
        Me.txtDVGARFLevel.AcceptsReturn = True
        Me.txtDVGARFLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtDVGARFLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDVGARFLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDVGARFLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDVGARFLevel.Location = New System.Drawing.Point(64, 16)
        Me.txtDVGARFLevel.MaxLength = 0
        Me.txtDVGARFLevel.Name = "txtDVGARFLevel"
        Me.txtDVGARFLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDVGARFLevel.Size = New System.Drawing.Size(40, 20)
        Me.txtDVGARFLevel.TabIndex = 100
        Me.txtDVGARFLevel.Text = "-88.2"
        Me.txtDVGARFLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDVGARFLevel
        '
        Me.lblDVGARFLevel.Location = New System.Drawing.Point(8, 16)
        Me.lblDVGARFLevel.Name = "lblDVGARFLevel"
        Me.lblDVGARFLevel.Size = New System.Drawing.Size(56, 16)
        Me.lblDVGARFLevel.TabIndex = 99
        Me.lblDVGARFLevel.Text = "RF Level:"
        '
        'cmdTestGetDVGAOffset
        '
        Me.cmdTestGetDVGAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetDVGAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetDVGAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetDVGAOffset.Location = New System.Drawing.Point(16, 48)
        Me.cmdTestGetDVGAOffset.Name = "cmdTestGetDVGAOffset"
        Me.cmdTestGetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetDVGAOffset.TabIndex = 98
        Me.cmdTestGetDVGAOffset.Text = "Get"
        Me.cmdTestGetDVGAOffset.UseVisualStyleBackColor = False
        '
        'txtTestGetDVGAOffset
        '
        Me.txtTestGetDVGAOffset.AcceptsReturn = True
        Me.txtTestGetDVGAOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetDVGAOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetDVGAOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetDVGAOffset.Location = New System.Drawing.Point(64, 48)
        Me.txtTestGetDVGAOffset.MaxLength = 0
        Me.txtTestGetDVGAOffset.Name = "txtTestGetDVGAOffset"
        Me.txtTestGetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetDVGAOffset.Size = New System.Drawing.Size(51, 20)
        Me.txtTestGetDVGAOffset.TabIndex = 97
        Me.txtTestGetDVGAOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmtestsetdvgaoffset
        '
        Me.frmtestsetdvgaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestsetdvgaoffset.Controls.Add(Me.txtTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Controls.Add(Me.cmdTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestsetdvgaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestsetdvgaoffset.Location = New System.Drawing.Point(0, 311)
        Me.frmtestsetdvgaoffset.Name = "frmtestsetdvgaoffset"
        Me.frmtestsetdvgaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestsetdvgaoffset.Size = New System.Drawing.Size(125, 47)
        Me.frmtestsetdvgaoffset.TabIndex = 93
        Me.frmtestsetdvgaoffset.TabStop = False
        Me.frmtestsetdvgaoffset.Text = "SET_DVGA_OFFSET"
        '
        'txtTestSetDVGAOffset
        '
        Me.txtTestSetDVGAOffset.AcceptsReturn = True
        Me.txtTestSetDVGAOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetDVGAOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetDVGAOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetDVGAOffset.Location = New System.Drawing.Point(64, 16)
        Me.txtTestSetDVGAOffset.MaxLength = 0
        Me.txtTestSetDVGAOffset.Name = "txtTestSetDVGAOffset"
        Me.txtTestSetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetDVGAOffset.Size = New System.Drawing.Size(51, 20)
        Me.txtTestSetDVGAOffset.TabIndex = 95
        Me.txtTestSetDVGAOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestSetDVGAOffset
        '
        Me.cmdTestSetDVGAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestSetDVGAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestSetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestSetDVGAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestSetDVGAOffset.Location = New System.Drawing.Point(16, 16)
        Me.cmdTestSetDVGAOffset.Name = "cmdTestSetDVGAOffset"
        Me.cmdTestSetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestSetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetDVGAOffset.TabIndex = 94
        Me.cmdTestSetDVGAOffset.Text = "Set"
        Me.cmdTestSetDVGAOffset.UseVisualStyleBackColor = False
        '
        'frmTestGetCDMAIM2
        '
        Me.frmTestGetCDMAIM2.BackColor = System.Drawing.SystemColors.Control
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
        Me.frmTestGetCDMAIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTestGetCDMAIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTestGetCDMAIM2.Location = New System.Drawing.Point(8, 359)
        Me.frmTestGetCDMAIM2.Name = "frmTestGetCDMAIM2"
        Me.frmTestGetCDMAIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTestGetCDMAIM2.Size = New System.Drawing.Size(117, 144)
        Me.frmTestGetCDMAIM2.TabIndex = 85
        Me.frmTestGetCDMAIM2.TabStop = False
        Me.frmTestGetCDMAIM2.Text = "GET_CDMA_IM2"
        '
        'cmdTestGetCDMAIM2WSupp
        '
        Me.cmdTestGetCDMAIM2WSupp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetCDMAIM2WSupp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetCDMAIM2WSupp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetCDMAIM2WSupp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetCDMAIM2WSupp.Location = New System.Drawing.Point(40, 120)
        Me.cmdTestGetCDMAIM2WSupp.Name = "cmdTestGetCDMAIM2WSupp"
        Me.cmdTestGetCDMAIM2WSupp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetCDMAIM2WSupp.Size = New System.Drawing.Size(72, 21)
        Me.cmdTestGetCDMAIM2WSupp.TabIndex = 95
        Me.cmdTestGetCDMAIM2WSupp.Text = "Get w/Supp"
        Me.cmdTestGetCDMAIM2WSupp.UseVisualStyleBackColor = False
        '
        'txtTestGetCDMAIM2S
        '
        Me.txtTestGetCDMAIM2S.AcceptsReturn = True
        Me.txtTestGetCDMAIM2S.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2S.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2S.Location = New System.Drawing.Point(40, 88)
        Me.txtTestGetCDMAIM2S.MaxLength = 0
        Me.txtTestGetCDMAIM2S.Name = "txtTestGetCDMAIM2S"
        Me.txtTestGetCDMAIM2S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2S.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2S.TabIndex = 93
        Me.txtTestGetCDMAIM2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTestGetCDMAIM2S
        '
        Me.lblTestGetCDMAIM2S.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2S.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2S.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2S.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2S.Location = New System.Drawing.Point(24, 88)
        Me.lblTestGetCDMAIM2S.Name = "lblTestGetCDMAIM2S"
        Me.lblTestGetCDMAIM2S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2S.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2S.TabIndex = 94
        Me.lblTestGetCDMAIM2S.Text = "S"
        '
        'txtTestGetCDMAIM2G
        '
        Me.txtTestGetCDMAIM2G.AcceptsReturn = True
        Me.txtTestGetCDMAIM2G.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2G.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2G.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2G.Location = New System.Drawing.Point(40, 64)
        Me.txtTestGetCDMAIM2G.MaxLength = 0
        Me.txtTestGetCDMAIM2G.Name = "txtTestGetCDMAIM2G"
        Me.txtTestGetCDMAIM2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2G.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2G.TabIndex = 89
        Me.txtTestGetCDMAIM2G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTestGetCDMAIM2I
        '
        Me.txtTestGetCDMAIM2I.AcceptsReturn = True
        Me.txtTestGetCDMAIM2I.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2I.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2I.Location = New System.Drawing.Point(40, 16)
        Me.txtTestGetCDMAIM2I.MaxLength = 0
        Me.txtTestGetCDMAIM2I.Name = "txtTestGetCDMAIM2I"
        Me.txtTestGetCDMAIM2I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2I.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2I.TabIndex = 88
        Me.txtTestGetCDMAIM2I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetCDMAIM2
        '
        Me.cmdTestGetCDMAIM2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetCDMAIM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetCDMAIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetCDMAIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetCDMAIM2.Location = New System.Drawing.Point(8, 120)
        Me.cmdTestGetCDMAIM2.Name = "cmdTestGetCDMAIM2"
        Me.cmdTestGetCDMAIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetCDMAIM2.Size = New System.Drawing.Size(32, 21)
        Me.cmdTestGetCDMAIM2.TabIndex = 87
        Me.cmdTestGetCDMAIM2.Text = "Get"
        Me.cmdTestGetCDMAIM2.UseVisualStyleBackColor = False
        '
        'txtTestGetCDMAIM2Q
        '
        Me.txtTestGetCDMAIM2Q.AcceptsReturn = True
        Me.txtTestGetCDMAIM2Q.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2Q.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2Q.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2Q.Location = New System.Drawing.Point(40, 40)
        Me.txtTestGetCDMAIM2Q.MaxLength = 0
        Me.txtTestGetCDMAIM2Q.Name = "txtTestGetCDMAIM2Q"
        Me.txtTestGetCDMAIM2Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2Q.Size = New System.Drawing.Size(57, 20)
        Me.txtTestGetCDMAIM2Q.TabIndex = 86
        Me.txtTestGetCDMAIM2Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTestGetCDMAIM2G
        '
        Me.lblTestGetCDMAIM2G.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2G.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2G.Location = New System.Drawing.Point(24, 64)
        Me.lblTestGetCDMAIM2G.Name = "lblTestGetCDMAIM2G"
        Me.lblTestGetCDMAIM2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2G.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2G.TabIndex = 92
        Me.lblTestGetCDMAIM2G.Text = "G"
        '
        'lblTestGetCDMAIM2I
        '
        Me.lblTestGetCDMAIM2I.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2I.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2I.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2I.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2I.Location = New System.Drawing.Point(27, 16)
        Me.lblTestGetCDMAIM2I.Name = "lblTestGetCDMAIM2I"
        Me.lblTestGetCDMAIM2I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2I.Size = New System.Drawing.Size(9, 17)
        Me.lblTestGetCDMAIM2I.TabIndex = 91
        Me.lblTestGetCDMAIM2I.Text = "I"
        '
        'lblTestGetCDMAIM2Q
        '
        Me.lblTestGetCDMAIM2Q.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2Q.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2Q.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2Q.Location = New System.Drawing.Point(24, 40)
        Me.lblTestGetCDMAIM2Q.Name = "lblTestGetCDMAIM2Q"
        Me.lblTestGetCDMAIM2Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2Q.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2Q.TabIndex = 90
        Me.lblTestGetCDMAIM2Q.Text = "Q"
        '
        'frmtestgetlnaoffset
        '
        Me.frmtestgetlnaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtLNARFLevel)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblLNARFLevel)
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Controls.Add(Me.cmdTestGetLNAOffset)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.Line1)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestgetlnaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestgetlnaoffset.Location = New System.Drawing.Point(128, 303)
        Me.frmtestgetlnaoffset.Name = "frmtestgetlnaoffset"
        Me.frmtestgetlnaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestgetlnaoffset.Size = New System.Drawing.Size(149, 104)
        Me.frmtestgetlnaoffset.TabIndex = 79
        Me.frmtestgetlnaoffset.TabStop = False
        Me.frmtestgetlnaoffset.Text = "GET_LNA_OFFSET"
        '
        'txtLNARFLevel
        '
        Me.txtLNARFLevel.AcceptsReturn = True
        Me.txtLNARFLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtLNARFLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLNARFLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLNARFLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLNARFLevel.Location = New System.Drawing.Point(88, 16)
        Me.txtLNARFLevel.MaxLength = 0
        Me.txtLNARFLevel.Name = "txtLNARFLevel"
        Me.txtLNARFLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLNARFLevel.Size = New System.Drawing.Size(40, 20)
        Me.txtLNARFLevel.TabIndex = 102
        Me.txtLNARFLevel.Text = "-87"
        Me.txtLNARFLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLNARFLevel
        '
        Me.lblLNARFLevel.Location = New System.Drawing.Point(32, 16)
        Me.lblLNARFLevel.Name = "lblLNARFLevel"
        Me.lblLNARFLevel.Size = New System.Drawing.Size(56, 16)
        Me.lblLNARFLevel.TabIndex = 101
        Me.lblLNARFLevel.Text = "RF Level:"
        '
        'txtTestGetLNAOffsetValue
        '
        Me.txtTestGetLNAOffsetValue.AcceptsReturn = True
        Me.txtTestGetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetLNAOffsetValue.Location = New System.Drawing.Point(56, 80)
        Me.txtTestGetLNAOffsetValue.MaxLength = 0
        Me.txtTestGetLNAOffsetValue.Name = "txtTestGetLNAOffsetValue"
        Me.txtTestGetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetLNAOffsetValue.Size = New System.Drawing.Size(73, 20)
        Me.txtTestGetLNAOffsetValue.TabIndex = 82
        Me.txtTestGetLNAOffsetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTestGetLNAOffsetIndex
        '
        Me.txtTestGetLNAOffsetIndex.AcceptsReturn = True
        Me.txtTestGetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetLNAOffsetIndex.Location = New System.Drawing.Point(112, 40)
        Me.txtTestGetLNAOffsetIndex.MaxLength = 0
        Me.txtTestGetLNAOffsetIndex.Name = "txtTestGetLNAOffsetIndex"
        Me.txtTestGetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetLNAOffsetIndex.Size = New System.Drawing.Size(25, 20)
        Me.txtTestGetLNAOffsetIndex.TabIndex = 81
        Me.txtTestGetLNAOffsetIndex.Text = "0"
        Me.txtTestGetLNAOffsetIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetLNAOffset
        '
        Me.cmdTestGetLNAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetLNAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetLNAOffset.Location = New System.Drawing.Point(24, 40)
        Me.cmdTestGetLNAOffset.Name = "cmdTestGetLNAOffset"
        Me.cmdTestGetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetLNAOffset.TabIndex = 80
        Me.cmdTestGetLNAOffset.Text = "Get"
        Me.cmdTestGetLNAOffset.UseVisualStyleBackColor = False
        '
        'lblTestGetLNAOffsetValue
        '
        Me.lblTestGetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region

End Class
