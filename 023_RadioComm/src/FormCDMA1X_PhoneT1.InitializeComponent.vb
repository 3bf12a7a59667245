#Region " #### FORM CDMA1X PHONE INSTANCE  T1 ### "
Partial Friend Class FormCDMA1X_PhoneT1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.frmGEN63WPA = New System.Windows.Forms.GroupBox
		Me.cmdGEN63WPAOff = New System.Windows.Forms.Button
		Me.cmdGEN63WPAOn = New System.Windows.Forms.Button
		Me.frmGPSAGC = New System.Windows.Forms.GroupBox
		Me.txtGPSAGC = New System.Windows.Forms.TextBox
		Me.cmdGetGPSAGC = New System.Windows.Forms.Button
		Me.frmGetSynthLockState = New System.Windows.Forms.GroupBox
		Me.txtGetSynthLockState = New System.Windows.Forms.TextBox
		Me.cmdGetSynthLockState = New System.Windows.Forms.Button
		Me.frmRxWbdFvc = New System.Windows.Forms.GroupBox
		Me.cmdRxWbdFvcOFF = New System.Windows.Forms.Button
		Me.cmdRxWbdFvcON = New System.Windows.Forms.Button
		Me.frmLOADCAGC = New System.Windows.Forms.GroupBox
		Me.cmdLoadCagc = New System.Windows.Forms.Button
		Me.frmTxWbdRvc = New System.Windows.Forms.GroupBox
		Me.cmdTxWbdRvcOFF = New System.Windows.Forms.Button
		Me.cmdTxWbdRvcON = New System.Windows.Forms.Button
		Me.frmSetLNAFall = New System.Windows.Forms.GroupBox
		Me.cmdSetLNAFall = New System.Windows.Forms.Button
		Me.txtLNAFallValue = New System.Windows.Forms.TextBox
		Me.txtLNAFallIndex = New System.Windows.Forms.TextBox
		Me.lblLNAFallValue = New System.Windows.Forms.Label
		Me.lblLNAFallIndex = New System.Windows.Forms.Label
		Me.frmSetLNARise = New System.Windows.Forms.GroupBox
		Me.txtLNARiseIndex = New System.Windows.Forms.TextBox
		Me.txtLNARiseValue = New System.Windows.Forms.TextBox
		Me.cmdSetLNARise = New System.Windows.Forms.Button
		Me.lblLNARiseIndex = New System.Windows.Forms.Label
		Me.lblLNARiseValue = New System.Windows.Forms.Label
		Me.frmSetLNAOffset = New System.Windows.Forms.GroupBox
		Me.cmdSetLNAOffset = New System.Windows.Forms.Button
		Me.txtLNAOffsetValue = New System.Windows.Forms.TextBox
		Me.txtLNAOffsetIndex = New System.Windows.Forms.TextBox
		Me.lblLNAOffsetValue = New System.Windows.Forms.Label
		Me.lblLNAOffsetIndex = New System.Windows.Forms.Label
		Me.frmSetTXPWRLimit = New System.Windows.Forms.GroupBox
		Me.txtSetTXPWRLimit = New System.Windows.Forms.TextBox
		Me.cmdSetTXPWRLimit = New System.Windows.Forms.Button
		Me.frmSAT = New System.Windows.Forms.GroupBox
		Me.cmdSATDisable = New System.Windows.Forms.Button
		Me.cmdSAT6030 = New System.Windows.Forms.Button
		Me.cmdSAT6000 = New System.Windows.Forms.Button
		Me.cmdSAT5970 = New System.Windows.Forms.Button
		Me.frmTxST = New System.Windows.Forms.GroupBox
		Me.cmdTxSTOFF = New System.Windows.Forms.Button
		Me.cmdTxSTON = New System.Windows.Forms.Button
		Me.frmTxRxVoice = New System.Windows.Forms.GroupBox
		Me.cmdTxRxVoiceOFF = New System.Windows.Forms.Button
		Me.cmdTxRxVoiceON = New System.Windows.Forms.Button
		Me.frmCAGCRX = New System.Windows.Forms.GroupBox
		Me.cmdCAGC_RX_AGCPollOff = New System.Windows.Forms.Button
		Me.cmdCAGC_RX_AGCPollOn = New System.Windows.Forms.Button
		Me.cmdGetCAGCRX = New System.Windows.Forms.Button
		Me.txtCAGCRX = New System.Windows.Forms.TextBox
		Me.frmCAGCTX = New System.Windows.Forms.GroupBox
		Me.cmdGetCAGCTX = New System.Windows.Forms.Button
		Me.txtCAGCTX = New System.Windows.Forms.TextBox
		Me.frmGetRSSI = New System.Windows.Forms.GroupBox
		Me.cmdGetRSSI = New System.Windows.Forms.Button
		Me.txtGetRSSI = New System.Windows.Forms.TextBox
		Me.frmADC = New System.Windows.Forms.GroupBox
		Me.cmdGetADCAll = New System.Windows.Forms.Button
		Me.cmdGetADC1 = New System.Windows.Forms.Button
		Me.cmdGetADC2 = New System.Windows.Forms.Button
		Me.cmdGetADC3 = New System.Windows.Forms.Button
		Me.cmdGetADC4 = New System.Windows.Forms.Button
		Me.cmdGetADC5 = New System.Windows.Forms.Button
		Me.cmdGetADC6 = New System.Windows.Forms.Button
		Me.cmdGetADC0 = New System.Windows.Forms.Button
		Me.txtADC1 = New System.Windows.Forms.TextBox
		Me.txtADC2 = New System.Windows.Forms.TextBox
		Me.txtADC3 = New System.Windows.Forms.TextBox
		Me.txtADC4 = New System.Windows.Forms.TextBox
		Me.txtADC5 = New System.Windows.Forms.TextBox
		Me.txtADC6 = New System.Windows.Forms.TextBox
		Me.txtADC0 = New System.Windows.Forms.TextBox
		Me.lblADC1 = New System.Windows.Forms.Label
		Me.lblADC2 = New System.Windows.Forms.Label
		Me.lblADC3 = New System.Windows.Forms.Label
		Me.lblADC4 = New System.Windows.Forms.Label
		Me.lblADC5 = New System.Windows.Forms.Label
		Me.lblADC6 = New System.Windows.Forms.Label
		Me.lblADC0 = New System.Windows.Forms.Label
		Me.frmPDM = New System.Windows.Forms.GroupBox
		Me.cmdPollALLOFF = New System.Windows.Forms.Button
		Me.cmdPollALL = New System.Windows.Forms.Button
		Me.frmRxComp = New System.Windows.Forms.GroupBox
		Me.cmdRxCompClose = New System.Windows.Forms.Button
		Me.lblRxCompMax = New System.Windows.Forms.Label
		Me.lblRxCompMin = New System.Windows.Forms.Label
		Me.TrackBarRxComp = New System.Windows.Forms.TrackBar
		Me.UpDownSetRxComp = New System.Windows.Forms.NumericUpDown
		Me.cmdPollRxCompOFF = New System.Windows.Forms.Button
		Me.cmdPollRxComp = New System.Windows.Forms.Button
		Me.optRxCompClose = New System.Windows.Forms.RadioButton
		Me.cmdGetRxComp = New System.Windows.Forms.Button
		Me.txtGetRxComp = New System.Windows.Forms.TextBox
		Me.cmdSetRxComp = New System.Windows.Forms.Button
		Me.Line7 = New System.Windows.Forms.Label
		Me.frmTxComp = New System.Windows.Forms.GroupBox
		Me.cmdTxCompClose = New System.Windows.Forms.Button
		Me.lblTxCompMax = New System.Windows.Forms.Label
		Me.lblTxCompMin = New System.Windows.Forms.Label
		Me.TrackBarTxComp = New System.Windows.Forms.TrackBar
		Me.UpDownSetTxComp = New System.Windows.Forms.NumericUpDown
		Me.cmdPollTxCompOFF = New System.Windows.Forms.Button
		Me.cmdPollTxComp = New System.Windows.Forms.Button
		Me.optTxCompClose = New System.Windows.Forms.RadioButton
		Me.cmdGetTxComp = New System.Windows.Forms.Button
		Me.txtGetTxComp = New System.Windows.Forms.TextBox
		Me.cmdSetTxComp = New System.Windows.Forms.Button
		Me.Line6 = New System.Windows.Forms.Label
		Me.frmTRKLo = New System.Windows.Forms.GroupBox
		Me.cmdTRKLoClose = New System.Windows.Forms.Button
		Me.lblTRKLoMax = New System.Windows.Forms.Label
		Me.lblTRKLoMin = New System.Windows.Forms.Label
		Me.TrackBarTRKLo = New System.Windows.Forms.TrackBar
		Me.UpDownSetTRKLo = New System.Windows.Forms.NumericUpDown
		Me.cmdPollTRKLoOFF = New System.Windows.Forms.Button
		Me.cmdPollTRKLo = New System.Windows.Forms.Button
		Me.optTRKLoClose = New System.Windows.Forms.RadioButton
		Me.cmdGetTRKLo = New System.Windows.Forms.Button
		Me.txtGetTRKLo = New System.Windows.Forms.TextBox
		Me.cmdSetTRKLo = New System.Windows.Forms.Button
		Me.Line5 = New System.Windows.Forms.Label
		Me.frmRxAGC = New System.Windows.Forms.GroupBox
		Me.cmdRxAGCClose = New System.Windows.Forms.Button
		Me.lblRxAGCMax = New System.Windows.Forms.Label
		Me.lblRxAGCMin = New System.Windows.Forms.Label
		Me.TrackBarRxAGC = New System.Windows.Forms.TrackBar
		Me.UpDownSetRxAGC = New System.Windows.Forms.NumericUpDown
		Me.cmdPollRxAGCOFF = New System.Windows.Forms.Button
		Me.cmdPollRxAGC = New System.Windows.Forms.Button
		Me.optRxAGCClose = New System.Windows.Forms.RadioButton
		Me.cmdGetRxAGC = New System.Windows.Forms.Button
		Me.txtGetRxAGC = New System.Windows.Forms.TextBox
		Me.cmdSetRxAGC = New System.Windows.Forms.Button
		Me.Line4 = New System.Windows.Forms.Label
		Me.frmTxAGC = New System.Windows.Forms.GroupBox
		Me.cmdTxAGCClose = New System.Windows.Forms.Button
		Me.lblTxAGCMax = New System.Windows.Forms.Label
		Me.lblTxAGCMin = New System.Windows.Forms.Label
		Me.TrackBarTxAGC = New System.Windows.Forms.TrackBar
		Me.UpDownSetTxAGC = New System.Windows.Forms.NumericUpDown
		Me.cmdPollTxAGCOFF = New System.Windows.Forms.Button
		Me.cmdPollTxAGC = New System.Windows.Forms.Button
		Me.optTxAGCClose = New System.Windows.Forms.RadioButton
		Me.cmdGetTxAGC = New System.Windows.Forms.Button
		Me.txtGetTxAGC = New System.Windows.Forms.TextBox
		Me.cmdSetTxAGC = New System.Windows.Forms.Button
		Me.Line3 = New System.Windows.Forms.Label
		Me.frmQOffset = New System.Windows.Forms.GroupBox
		Me.cmdQOffsetClose = New System.Windows.Forms.Button
		Me.lblQOffsetMax = New System.Windows.Forms.Label
		Me.lblQOffsetMin = New System.Windows.Forms.Label
		Me.TrackBarQOffset = New System.Windows.Forms.TrackBar
		Me.UpDownSetQOffset = New System.Windows.Forms.NumericUpDown
		Me.cmdPollQOffsetOFF = New System.Windows.Forms.Button
		Me.cmdPollQOffset = New System.Windows.Forms.Button
		Me.optQOffsetClose = New System.Windows.Forms.RadioButton
		Me.cmdGetQOffset = New System.Windows.Forms.Button
		Me.txtGetQOffset = New System.Windows.Forms.TextBox
		Me.cmdSetQOffset = New System.Windows.Forms.Button
		Me.Line2 = New System.Windows.Forms.Label
		Me.frmIOffset = New System.Windows.Forms.GroupBox
		Me.cmdIOffsetClose = New System.Windows.Forms.Button
		Me.lblIoffsetMax = New System.Windows.Forms.Label
		Me.lblIOffsetMin = New System.Windows.Forms.Label
		Me.TrackBarIOffset = New System.Windows.Forms.TrackBar
		Me.UpDownSetIOffset = New System.Windows.Forms.NumericUpDown
		Me.cmdSetIOffset = New System.Windows.Forms.Button
		Me.txtGetIOffset = New System.Windows.Forms.TextBox
		Me.cmdPollIOffsetOFF = New System.Windows.Forms.Button
		Me.cmdPollIOffset = New System.Windows.Forms.Button
		Me.cmdGetIOffset = New System.Windows.Forms.Button
		Me.optIOffsetClose = New System.Windows.Forms.RadioButton
		Me.Line1 = New System.Windows.Forms.Label
		Me.frmCompander = New System.Windows.Forms.GroupBox
		Me.cmdCompanderOff = New System.Windows.Forms.Button
		Me.cmdCompanderOn = New System.Windows.Forms.Button
		Me.frmAudioPath = New System.Windows.Forms.GroupBox
		Me.cmdBoomPath = New System.Windows.Forms.Button
		Me.cmdInternalPath = New System.Windows.Forms.Button
		Me.cmdExternalPath = New System.Windows.Forms.Button
		Me.frmRxMute = New System.Windows.Forms.GroupBox
		Me.cmdRxUnmute = New System.Windows.Forms.Button
		Me.cmdRxMute = New System.Windows.Forms.Button
		Me.frmTxMute = New System.Windows.Forms.GroupBox
		Me.cmdTxUnmute = New System.Windows.Forms.Button
		Me.cmdTxMute = New System.Windows.Forms.Button
		Me.frmLNARange = New System.Windows.Forms.GroupBox
		Me.cmdSetLNARange = New System.Windows.Forms.Button
		Me.comboLNARange = New System.Windows.Forms.ComboBox
		Me.frmPARange = New System.Windows.Forms.GroupBox
		Me.comboPARange = New System.Windows.Forms.ComboBox
		Me.cmdSetPARange = New System.Windows.Forms.Button
		Me.frmPAOnOff = New System.Windows.Forms.GroupBox
		Me.cmdPAOff = New System.Windows.Forms.Button
		Me.cmdPAOn = New System.Windows.Forms.Button
		Me.frmDataRate = New System.Windows.Forms.GroupBox
		Me.cmdDataRateEighth = New System.Windows.Forms.Button
		Me.cmdDataRateQuarter = New System.Windows.Forms.Button
		Me.cmdDataRateHalf = New System.Windows.Forms.Button
		Me.cmdDataRateFull = New System.Windows.Forms.Button
		Me.frmRinger = New System.Windows.Forms.GroupBox
		Me.cmdRingerOff = New System.Windows.Forms.Button
		Me.cmdRingerOn = New System.Windows.Forms.Button
		Me.frmTxOnOff = New System.Windows.Forms.GroupBox
		Me.cmdTXOff = New System.Windows.Forms.Button
		Me.cmdTXOn = New System.Windows.Forms.Button
		Me.frmTXWaveform = New System.Windows.Forms.GroupBox
		Me.cmdWaveformCW = New System.Windows.Forms.Button
		Me.cmdWaveformCDMA = New System.Windows.Forms.Button
		Me.frmGEN63WPA.SuspendLayout()
		Me.frmGPSAGC.SuspendLayout()
		Me.frmGetSynthLockState.SuspendLayout()
		Me.frmRxWbdFvc.SuspendLayout()
		Me.frmLOADCAGC.SuspendLayout()
		Me.frmTxWbdRvc.SuspendLayout()
		Me.frmSetLNAFall.SuspendLayout()
		Me.frmSetLNARise.SuspendLayout()
		Me.frmSetLNAOffset.SuspendLayout()
		Me.frmSetTXPWRLimit.SuspendLayout()
		Me.frmSAT.SuspendLayout()
		Me.frmTxST.SuspendLayout()
		Me.frmTxRxVoice.SuspendLayout()
		Me.frmCAGCRX.SuspendLayout()
		Me.frmCAGCTX.SuspendLayout()
		Me.frmGetRSSI.SuspendLayout()
		Me.frmADC.SuspendLayout()
		Me.frmPDM.SuspendLayout()
		Me.frmRxComp.SuspendLayout()
		CType(Me.TrackBarRxComp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetRxComp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmTxComp.SuspendLayout()
		CType(Me.TrackBarTxComp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetTxComp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmTRKLo.SuspendLayout()
		CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmRxAGC.SuspendLayout()
		CType(Me.TrackBarRxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetRxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmTxAGC.SuspendLayout()
		CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmQOffset.SuspendLayout()
		CType(Me.TrackBarQOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetQOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmIOffset.SuspendLayout()
		CType(Me.TrackBarIOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownSetIOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmCompander.SuspendLayout()
		Me.frmAudioPath.SuspendLayout()
		Me.frmRxMute.SuspendLayout()
		Me.frmTxMute.SuspendLayout()
		Me.frmLNARange.SuspendLayout()
		Me.frmPARange.SuspendLayout()
		Me.frmPAOnOff.SuspendLayout()
		Me.frmDataRate.SuspendLayout()
		Me.frmRinger.SuspendLayout()
		Me.frmTxOnOff.SuspendLayout()
		Me.frmTXWaveform.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmGEN63WPA
		'
		Me.frmGEN63WPA.BackColor = System.Drawing.SystemColors.Control
		Me.frmGEN63WPA.Controls.Add(Me.cmdGEN63WPAOff)
		Me.frmGEN63WPA.Controls.Add(Me.cmdGEN63WPAOn)
		Me.frmGEN63WPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGEN63WPA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGEN63WPA.Location = New System.Drawing.Point(784, 316)
		Me.frmGEN63WPA.Name = "frmGEN63WPA"
		Me.frmGEN63WPA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGEN63WPA.Size = New System.Drawing.Size(92, 64)
		Me.frmGEN63WPA.TabIndex = 208
		Me.frmGEN63WPA.TabStop = False
		Me.frmGEN63WPA.Text = "GEN 6 3W PA"
		'
		'cmdGEN63WPAOff
		'
		Me.cmdGEN63WPAOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGEN63WPAOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGEN63WPAOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGEN63WPAOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGEN63WPAOff.Location = New System.Drawing.Point(16, 34)
		Me.cmdGEN63WPAOff.Name = "cmdGEN63WPAOff"
		Me.cmdGEN63WPAOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGEN63WPAOff.Size = New System.Drawing.Size(57, 19)
		Me.cmdGEN63WPAOff.TabIndex = 209
		Me.cmdGEN63WPAOff.Text = "OFF"
		Me.cmdGEN63WPAOff.UseVisualStyleBackColor = False
		'
		'cmdGEN63WPAOn
		'
		Me.cmdGEN63WPAOn.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGEN63WPAOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGEN63WPAOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGEN63WPAOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGEN63WPAOn.Location = New System.Drawing.Point(16, 16)
		Me.cmdGEN63WPAOn.Name = "cmdGEN63WPAOn"
		Me.cmdGEN63WPAOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGEN63WPAOn.Size = New System.Drawing.Size(57, 19)
		Me.cmdGEN63WPAOn.TabIndex = 210
		Me.cmdGEN63WPAOn.Text = "ON"
		Me.cmdGEN63WPAOn.UseVisualStyleBackColor = False
		'
		'frmGPSAGC
		'
		Me.frmGPSAGC.BackColor = System.Drawing.SystemColors.Control
		Me.frmGPSAGC.Controls.Add(Me.txtGPSAGC)
		Me.frmGPSAGC.Controls.Add(Me.cmdGetGPSAGC)
		Me.frmGPSAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGPSAGC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGPSAGC.Location = New System.Drawing.Point(672, 388)
		Me.frmGPSAGC.Name = "frmGPSAGC"
		Me.frmGPSAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGPSAGC.Size = New System.Drawing.Size(107, 71)
		Me.frmGPSAGC.TabIndex = 205
		Me.frmGPSAGC.TabStop = False
		Me.frmGPSAGC.Text = "Get GPS AGC"
		'
		'txtGPSAGC
		'
		Me.txtGPSAGC.AcceptsReturn = True
		Me.txtGPSAGC.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPSAGC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPSAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPSAGC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPSAGC.Location = New System.Drawing.Point(16, 16)
		Me.txtGPSAGC.MaxLength = 0
		Me.txtGPSAGC.Name = "txtGPSAGC"
		Me.txtGPSAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPSAGC.Size = New System.Drawing.Size(51, 19)
		Me.txtGPSAGC.TabIndex = 207
		Me.txtGPSAGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdGetGPSAGC
		'
		Me.cmdGetGPSAGC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetGPSAGC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetGPSAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetGPSAGC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetGPSAGC.Location = New System.Drawing.Point(16, 40)
		Me.cmdGetGPSAGC.Name = "cmdGetGPSAGC"
		Me.cmdGetGPSAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetGPSAGC.Size = New System.Drawing.Size(51, 19)
		Me.cmdGetGPSAGC.TabIndex = 206
		Me.cmdGetGPSAGC.Text = "Get"
		Me.cmdGetGPSAGC.UseVisualStyleBackColor = False
		'
		'frmGetSynthLockState
		'
		Me.frmGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
		Me.frmGetSynthLockState.Controls.Add(Me.txtGetSynthLockState)
		Me.frmGetSynthLockState.Controls.Add(Me.cmdGetSynthLockState)
		Me.frmGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGetSynthLockState.Location = New System.Drawing.Point(792, 236)
		Me.frmGetSynthLockState.Name = "frmGetSynthLockState"
		Me.frmGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGetSynthLockState.Size = New System.Drawing.Size(113, 41)
		Me.frmGetSynthLockState.TabIndex = 174
		Me.frmGetSynthLockState.TabStop = False
		Me.frmGetSynthLockState.Text = "GetSynthLockState"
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
		Me.txtGetSynthLockState.Size = New System.Drawing.Size(65, 19)
		Me.txtGetSynthLockState.TabIndex = 176
		Me.txtGetSynthLockState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdGetSynthLockState
		'
		Me.cmdGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGetSynthLockState.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGetSynthLockState.Location = New System.Drawing.Point(0, 16)
		Me.cmdGetSynthLockState.Name = "cmdGetSynthLockState"
		Me.cmdGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGetSynthLockState.Size = New System.Drawing.Size(39, 19)
		Me.cmdGetSynthLockState.TabIndex = 175
		Me.cmdGetSynthLockState.Text = "Get"
		Me.cmdGetSynthLockState.UseVisualStyleBackColor = False
		'
		'frmRxWbdFvc
		'
		Me.frmRxWbdFvc.BackColor = System.Drawing.SystemColors.Control
		Me.frmRxWbdFvc.Controls.Add(Me.cmdRxWbdFvcOFF)
		Me.frmRxWbdFvc.Controls.Add(Me.cmdRxWbdFvcON)
		Me.frmRxWbdFvc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRxWbdFvc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRxWbdFvc.Location = New System.Drawing.Point(571, 164)
		Me.frmRxWbdFvc.Name = "frmRxWbdFvc"
		Me.frmRxWbdFvc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRxWbdFvc.Size = New System.Drawing.Size(90, 64)
		Me.frmRxWbdFvc.TabIndex = 200
		Me.frmRxWbdFvc.TabStop = False
		Me.frmRxWbdFvc.Text = "RXWBD_FVC"
		'
		'cmdRxWbdFvcOFF
		'
		Me.cmdRxWbdFvcOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxWbdFvcOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxWbdFvcOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxWbdFvcOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxWbdFvcOFF.Location = New System.Drawing.Point(16, 34)
		Me.cmdRxWbdFvcOFF.Name = "cmdRxWbdFvcOFF"
		Me.cmdRxWbdFvcOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxWbdFvcOFF.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxWbdFvcOFF.TabIndex = 201
		Me.cmdRxWbdFvcOFF.Text = "OFF"
		Me.cmdRxWbdFvcOFF.UseVisualStyleBackColor = False
		'
		'cmdRxWbdFvcON
		'
		Me.cmdRxWbdFvcON.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxWbdFvcON.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxWbdFvcON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxWbdFvcON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxWbdFvcON.Location = New System.Drawing.Point(16, 16)
		Me.cmdRxWbdFvcON.Name = "cmdRxWbdFvcON"
		Me.cmdRxWbdFvcON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxWbdFvcON.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxWbdFvcON.TabIndex = 202
		Me.cmdRxWbdFvcON.Text = "ON"
		Me.cmdRxWbdFvcON.UseVisualStyleBackColor = False
		'
		'frmLOADCAGC
		'
		Me.frmLOADCAGC.BackColor = System.Drawing.SystemColors.Control
		Me.frmLOADCAGC.Controls.Add(Me.cmdLoadCagc)
		Me.frmLOADCAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmLOADCAGC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmLOADCAGC.Location = New System.Drawing.Point(461, 86)
		Me.frmLOADCAGC.Name = "frmLOADCAGC"
		Me.frmLOADCAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmLOADCAGC.Size = New System.Drawing.Size(77, 75)
		Me.frmLOADCAGC.TabIndex = 198
		Me.frmLOADCAGC.TabStop = False
		Me.frmLOADCAGC.Text = "LoadCAGC"
		'
		'cmdLoadCagc
		'
		Me.cmdLoadCagc.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLoadCagc.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLoadCagc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLoadCagc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLoadCagc.Location = New System.Drawing.Point(6, 24)
		Me.cmdLoadCagc.Name = "cmdLoadCagc"
		Me.cmdLoadCagc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLoadCagc.Size = New System.Drawing.Size(65, 19)
		Me.cmdLoadCagc.TabIndex = 199
		Me.cmdLoadCagc.Text = "Load CAGC"
		Me.cmdLoadCagc.UseVisualStyleBackColor = False
		'
		'frmTxWbdRvc
		'
		Me.frmTxWbdRvc.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxWbdRvc.Controls.Add(Me.cmdTxWbdRvcOFF)
		Me.frmTxWbdRvc.Controls.Add(Me.cmdTxWbdRvcON)
		Me.frmTxWbdRvc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxWbdRvc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxWbdRvc.Location = New System.Drawing.Point(479, 164)
		Me.frmTxWbdRvc.Name = "frmTxWbdRvc"
		Me.frmTxWbdRvc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxWbdRvc.Size = New System.Drawing.Size(86, 64)
		Me.frmTxWbdRvc.TabIndex = 195
		Me.frmTxWbdRvc.TabStop = False
		Me.frmTxWbdRvc.Text = "TXWBD_RVC"
		'
		'cmdTxWbdRvcOFF
		'
		Me.cmdTxWbdRvcOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxWbdRvcOFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxWbdRvcOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxWbdRvcOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxWbdRvcOFF.Location = New System.Drawing.Point(16, 34)
		Me.cmdTxWbdRvcOFF.Name = "cmdTxWbdRvcOFF"
		Me.cmdTxWbdRvcOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxWbdRvcOFF.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxWbdRvcOFF.TabIndex = 197
		Me.cmdTxWbdRvcOFF.Text = "OFF"
		Me.cmdTxWbdRvcOFF.UseVisualStyleBackColor = False
		'
		'cmdTxWbdRvcON
		'
		Me.cmdTxWbdRvcON.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxWbdRvcON.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxWbdRvcON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxWbdRvcON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxWbdRvcON.Location = New System.Drawing.Point(16, 16)
		Me.cmdTxWbdRvcON.Name = "cmdTxWbdRvcON"
		Me.cmdTxWbdRvcON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxWbdRvcON.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxWbdRvcON.TabIndex = 196
		Me.cmdTxWbdRvcON.Text = "ON"
		Me.cmdTxWbdRvcON.UseVisualStyleBackColor = False
		'
		'frmSetLNAFall
		'
		Me.frmSetLNAFall.BackColor = System.Drawing.SystemColors.Control
		Me.frmSetLNAFall.Controls.Add(Me.cmdSetLNAFall)
		Me.frmSetLNAFall.Controls.Add(Me.txtLNAFallValue)
		Me.frmSetLNAFall.Controls.Add(Me.txtLNAFallIndex)
		Me.frmSetLNAFall.Controls.Add(Me.lblLNAFallValue)
		Me.frmSetLNAFall.Controls.Add(Me.lblLNAFallIndex)
		Me.frmSetLNAFall.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSetLNAFall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSetLNAFall.Location = New System.Drawing.Point(672, 236)
		Me.frmSetLNAFall.Name = "frmSetLNAFall"
		Me.frmSetLNAFall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSetLNAFall.Size = New System.Drawing.Size(113, 65)
		Me.frmSetLNAFall.TabIndex = 189
		Me.frmSetLNAFall.TabStop = False
		Me.frmSetLNAFall.Text = "SetLNAFall"
		'
		'cmdSetLNAFall
		'
		Me.cmdSetLNAFall.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetLNAFall.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetLNAFall.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetLNAFall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetLNAFall.Location = New System.Drawing.Point(75, 24)
		Me.cmdSetLNAFall.Name = "cmdSetLNAFall"
		Me.cmdSetLNAFall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetLNAFall.Size = New System.Drawing.Size(32, 21)
		Me.cmdSetLNAFall.TabIndex = 192
		Me.cmdSetLNAFall.Text = "Set"
		Me.cmdSetLNAFall.UseVisualStyleBackColor = False
		'
		'txtLNAFallValue
		'
		Me.txtLNAFallValue.AcceptsReturn = True
		Me.txtLNAFallValue.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNAFallValue.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNAFallValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNAFallValue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNAFallValue.Location = New System.Drawing.Point(40, 40)
		Me.txtLNAFallValue.MaxLength = 0
		Me.txtLNAFallValue.Name = "txtLNAFallValue"
		Me.txtLNAFallValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNAFallValue.Size = New System.Drawing.Size(33, 19)
		Me.txtLNAFallValue.TabIndex = 191
		'
		'txtLNAFallIndex
		'
		Me.txtLNAFallIndex.AcceptsReturn = True
		Me.txtLNAFallIndex.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNAFallIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNAFallIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNAFallIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNAFallIndex.Location = New System.Drawing.Point(40, 16)
		Me.txtLNAFallIndex.MaxLength = 0
		Me.txtLNAFallIndex.Name = "txtLNAFallIndex"
		Me.txtLNAFallIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNAFallIndex.Size = New System.Drawing.Size(33, 19)
		Me.txtLNAFallIndex.TabIndex = 190
		'
		'lblLNAFallValue
		'
		Me.lblLNAFallValue.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNAFallValue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNAFallValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNAFallValue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNAFallValue.Location = New System.Drawing.Point(2, 43)
		Me.lblLNAFallValue.Name = "lblLNAFallValue"
		Me.lblLNAFallValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNAFallValue.Size = New System.Drawing.Size(33, 17)
		Me.lblLNAFallValue.TabIndex = 194
		Me.lblLNAFallValue.Text = "Value:"
		Me.lblLNAFallValue.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLNAFallIndex
		'
		Me.lblLNAFallIndex.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNAFallIndex.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNAFallIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNAFallIndex.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNAFallIndex.Location = New System.Drawing.Point(2, 19)
		Me.lblLNAFallIndex.Name = "lblLNAFallIndex"
		Me.lblLNAFallIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNAFallIndex.Size = New System.Drawing.Size(33, 17)
		Me.lblLNAFallIndex.TabIndex = 193
		Me.lblLNAFallIndex.Text = "Index:"
		Me.lblLNAFallIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmSetLNARise
		'
		Me.frmSetLNARise.BackColor = System.Drawing.SystemColors.Control
		Me.frmSetLNARise.Controls.Add(Me.txtLNARiseIndex)
		Me.frmSetLNARise.Controls.Add(Me.txtLNARiseValue)
		Me.frmSetLNARise.Controls.Add(Me.cmdSetLNARise)
		Me.frmSetLNARise.Controls.Add(Me.lblLNARiseIndex)
		Me.frmSetLNARise.Controls.Add(Me.lblLNARiseValue)
		Me.frmSetLNARise.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSetLNARise.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSetLNARise.Location = New System.Drawing.Point(792, 164)
		Me.frmSetLNARise.Name = "frmSetLNARise"
		Me.frmSetLNARise.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSetLNARise.Size = New System.Drawing.Size(113, 65)
		Me.frmSetLNARise.TabIndex = 183
		Me.frmSetLNARise.TabStop = False
		Me.frmSetLNARise.Text = "SetLNARise"
		'
		'txtLNARiseIndex
		'
		Me.txtLNARiseIndex.AcceptsReturn = True
		Me.txtLNARiseIndex.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNARiseIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNARiseIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNARiseIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNARiseIndex.Location = New System.Drawing.Point(40, 16)
		Me.txtLNARiseIndex.MaxLength = 0
		Me.txtLNARiseIndex.Name = "txtLNARiseIndex"
		Me.txtLNARiseIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNARiseIndex.Size = New System.Drawing.Size(33, 19)
		Me.txtLNARiseIndex.TabIndex = 186
		'
		'txtLNARiseValue
		'
		Me.txtLNARiseValue.AcceptsReturn = True
		Me.txtLNARiseValue.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNARiseValue.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNARiseValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNARiseValue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNARiseValue.Location = New System.Drawing.Point(40, 40)
		Me.txtLNARiseValue.MaxLength = 0
		Me.txtLNARiseValue.Name = "txtLNARiseValue"
		Me.txtLNARiseValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNARiseValue.Size = New System.Drawing.Size(33, 19)
		Me.txtLNARiseValue.TabIndex = 185
		'
		'cmdSetLNARise
		'
		Me.cmdSetLNARise.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetLNARise.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetLNARise.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetLNARise.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetLNARise.Location = New System.Drawing.Point(75, 24)
		Me.cmdSetLNARise.Name = "cmdSetLNARise"
		Me.cmdSetLNARise.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetLNARise.Size = New System.Drawing.Size(32, 21)
		Me.cmdSetLNARise.TabIndex = 184
		Me.cmdSetLNARise.Text = "Set"
		Me.cmdSetLNARise.UseVisualStyleBackColor = False
		'
		'lblLNARiseIndex
		'
		Me.lblLNARiseIndex.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNARiseIndex.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNARiseIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNARiseIndex.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNARiseIndex.Location = New System.Drawing.Point(2, 19)
		Me.lblLNARiseIndex.Name = "lblLNARiseIndex"
		Me.lblLNARiseIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNARiseIndex.Size = New System.Drawing.Size(37, 17)
		Me.lblLNARiseIndex.TabIndex = 188
		Me.lblLNARiseIndex.Text = "Index:"
		Me.lblLNARiseIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLNARiseValue
		'
		Me.lblLNARiseValue.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNARiseValue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNARiseValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNARiseValue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNARiseValue.Location = New System.Drawing.Point(2, 43)
		Me.lblLNARiseValue.Name = "lblLNARiseValue"
		Me.lblLNARiseValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNARiseValue.Size = New System.Drawing.Size(40, 17)
		Me.lblLNARiseValue.TabIndex = 187
		Me.lblLNARiseValue.Text = "Value:"
		Me.lblLNARiseValue.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmSetLNAOffset
		'
		Me.frmSetLNAOffset.BackColor = System.Drawing.SystemColors.Control
		Me.frmSetLNAOffset.Controls.Add(Me.cmdSetLNAOffset)
		Me.frmSetLNAOffset.Controls.Add(Me.txtLNAOffsetValue)
		Me.frmSetLNAOffset.Controls.Add(Me.txtLNAOffsetIndex)
		Me.frmSetLNAOffset.Controls.Add(Me.lblLNAOffsetValue)
		Me.frmSetLNAOffset.Controls.Add(Me.lblLNAOffsetIndex)
		Me.frmSetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSetLNAOffset.Location = New System.Drawing.Point(672, 164)
		Me.frmSetLNAOffset.Name = "frmSetLNAOffset"
		Me.frmSetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSetLNAOffset.Size = New System.Drawing.Size(113, 65)
		Me.frmSetLNAOffset.TabIndex = 177
		Me.frmSetLNAOffset.TabStop = False
		Me.frmSetLNAOffset.Text = "SetLNAOffset"
		'
		'cmdSetLNAOffset
		'
		Me.cmdSetLNAOffset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetLNAOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetLNAOffset.Location = New System.Drawing.Point(76, 24)
		Me.cmdSetLNAOffset.Name = "cmdSetLNAOffset"
		Me.cmdSetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetLNAOffset.Size = New System.Drawing.Size(32, 21)
		Me.cmdSetLNAOffset.TabIndex = 182
		Me.cmdSetLNAOffset.Text = "Set"
		Me.cmdSetLNAOffset.UseVisualStyleBackColor = False
		'
		'txtLNAOffsetValue
		'
		Me.txtLNAOffsetValue.AcceptsReturn = True
		Me.txtLNAOffsetValue.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNAOffsetValue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNAOffsetValue.Location = New System.Drawing.Point(41, 40)
		Me.txtLNAOffsetValue.MaxLength = 0
		Me.txtLNAOffsetValue.Name = "txtLNAOffsetValue"
		Me.txtLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNAOffsetValue.Size = New System.Drawing.Size(33, 19)
		Me.txtLNAOffsetValue.TabIndex = 180
		'
		'txtLNAOffsetIndex
		'
		Me.txtLNAOffsetIndex.AcceptsReturn = True
		Me.txtLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Window
		Me.txtLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLNAOffsetIndex.Location = New System.Drawing.Point(41, 16)
		Me.txtLNAOffsetIndex.MaxLength = 0
		Me.txtLNAOffsetIndex.Name = "txtLNAOffsetIndex"
		Me.txtLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLNAOffsetIndex.Size = New System.Drawing.Size(33, 19)
		Me.txtLNAOffsetIndex.TabIndex = 178
		'
		'lblLNAOffsetValue
		'
		Me.lblLNAOffsetValue.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNAOffsetValue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNAOffsetValue.Location = New System.Drawing.Point(2, 43)
		Me.lblLNAOffsetValue.Name = "lblLNAOffsetValue"
		Me.lblLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNAOffsetValue.Size = New System.Drawing.Size(38, 17)
		Me.lblLNAOffsetValue.TabIndex = 181
		Me.lblLNAOffsetValue.Text = "Value:"
		Me.lblLNAOffsetValue.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblLNAOffsetIndex
		'
		Me.lblLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Control
		Me.lblLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLNAOffsetIndex.Location = New System.Drawing.Point(2, 19)
		Me.lblLNAOffsetIndex.Name = "lblLNAOffsetIndex"
		Me.lblLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLNAOffsetIndex.Size = New System.Drawing.Size(38, 17)
		Me.lblLNAOffsetIndex.TabIndex = 179
		Me.lblLNAOffsetIndex.Text = "Index:"
		Me.lblLNAOffsetIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmSetTXPWRLimit
		'
		Me.frmSetTXPWRLimit.BackColor = System.Drawing.SystemColors.Control
		Me.frmSetTXPWRLimit.Controls.Add(Me.txtSetTXPWRLimit)
		Me.frmSetTXPWRLimit.Controls.Add(Me.cmdSetTXPWRLimit)
		Me.frmSetTXPWRLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSetTXPWRLimit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSetTXPWRLimit.Location = New System.Drawing.Point(496, 8)
		Me.frmSetTXPWRLimit.Name = "frmSetTXPWRLimit"
		Me.frmSetTXPWRLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSetTXPWRLimit.Size = New System.Drawing.Size(82, 72)
		Me.frmSetTXPWRLimit.TabIndex = 171
		Me.frmSetTXPWRLimit.TabStop = False
		Me.frmSetTXPWRLimit.Text = "TXPWRLimit"
		'
		'txtSetTXPWRLimit
		'
		Me.txtSetTXPWRLimit.AcceptsReturn = True
		Me.txtSetTXPWRLimit.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetTXPWRLimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetTXPWRLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetTXPWRLimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetTXPWRLimit.Location = New System.Drawing.Point(15, 16)
		Me.txtSetTXPWRLimit.MaxLength = 4
		Me.txtSetTXPWRLimit.Name = "txtSetTXPWRLimit"
		Me.txtSetTXPWRLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetTXPWRLimit.Size = New System.Drawing.Size(51, 19)
		Me.txtSetTXPWRLimit.TabIndex = 173
		Me.txtSetTXPWRLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdSetTXPWRLimit
		'
		Me.cmdSetTXPWRLimit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetTXPWRLimit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetTXPWRLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetTXPWRLimit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetTXPWRLimit.Location = New System.Drawing.Point(15, 40)
		Me.cmdSetTXPWRLimit.Name = "cmdSetTXPWRLimit"
		Me.cmdSetTXPWRLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetTXPWRLimit.Size = New System.Drawing.Size(51, 19)
		Me.cmdSetTXPWRLimit.TabIndex = 172
		Me.cmdSetTXPWRLimit.Text = "Set"
		Me.cmdSetTXPWRLimit.UseVisualStyleBackColor = False
		'
		'frmSAT
		'
		Me.frmSAT.BackColor = System.Drawing.SystemColors.Control
		Me.frmSAT.Controls.Add(Me.cmdSATDisable)
		Me.frmSAT.Controls.Add(Me.cmdSAT6030)
		Me.frmSAT.Controls.Add(Me.cmdSAT6000)
		Me.frmSAT.Controls.Add(Me.cmdSAT5970)
		Me.frmSAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSAT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSAT.Location = New System.Drawing.Point(540, 86)
		Me.frmSAT.Name = "frmSAT"
		Me.frmSAT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSAT.Size = New System.Drawing.Size(128, 75)
		Me.frmSAT.TabIndex = 34
		Me.frmSAT.TabStop = False
		Me.frmSAT.Text = "SAT"
		'
		'cmdSATDisable
		'
		Me.cmdSATDisable.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSATDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSATDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSATDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSATDisable.Location = New System.Drawing.Point(64, 34)
		Me.cmdSATDisable.Name = "cmdSATDisable"
		Me.cmdSATDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSATDisable.Size = New System.Drawing.Size(57, 19)
		Me.cmdSATDisable.TabIndex = 38
		Me.cmdSATDisable.Text = "Disable"
		Me.cmdSATDisable.UseVisualStyleBackColor = False
		'
		'cmdSAT6030
		'
		Me.cmdSAT6030.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSAT6030.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSAT6030.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSAT6030.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSAT6030.Location = New System.Drawing.Point(64, 16)
		Me.cmdSAT6030.Name = "cmdSAT6030"
		Me.cmdSAT6030.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSAT6030.Size = New System.Drawing.Size(57, 19)
		Me.cmdSAT6030.TabIndex = 37
		Me.cmdSAT6030.Text = "6030 Hz"
		Me.cmdSAT6030.UseVisualStyleBackColor = False
		'
		'cmdSAT6000
		'
		Me.cmdSAT6000.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSAT6000.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSAT6000.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSAT6000.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSAT6000.Location = New System.Drawing.Point(8, 34)
		Me.cmdSAT6000.Name = "cmdSAT6000"
		Me.cmdSAT6000.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSAT6000.Size = New System.Drawing.Size(57, 19)
		Me.cmdSAT6000.TabIndex = 35
		Me.cmdSAT6000.Text = "6000 Hz"
		Me.cmdSAT6000.UseVisualStyleBackColor = False
		'
		'cmdSAT5970
		'
		Me.cmdSAT5970.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSAT5970.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSAT5970.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSAT5970.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSAT5970.Location = New System.Drawing.Point(8, 16)
		Me.cmdSAT5970.Name = "cmdSAT5970"
		Me.cmdSAT5970.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSAT5970.Size = New System.Drawing.Size(57, 19)
		Me.cmdSAT5970.TabIndex = 36
		Me.cmdSAT5970.Text = "5970 Hz"
		Me.cmdSAT5970.UseVisualStyleBackColor = False
		'
		'frmTxST
		'
		Me.frmTxST.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxST.Controls.Add(Me.cmdTxSTOFF)
		Me.frmTxST.Controls.Add(Me.cmdTxSTON)
		Me.frmTxST.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxST.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxST.Location = New System.Drawing.Point(832, 86)
		Me.frmTxST.Name = "frmTxST"
		Me.frmTxST.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxST.Size = New System.Drawing.Size(76, 75)
		Me.frmTxST.TabIndex = 168
		Me.frmTxST.TabStop = False
		Me.frmTxST.Text = "TX_ST"
		'
		'cmdTxSTOFF
		'
		Me.cmdTxSTOFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxSTOFF.Cursor = System.Windows.Forms.Cursors.Default
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
#End Region

End Class
#End Region
