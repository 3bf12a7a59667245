Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA_Tests
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdAudioInHigh = New System.Windows.Forms.Button
		Me.cmdOption2High = New System.Windows.Forms.Button
		Me.cmdOption1High = New System.Windows.Forms.Button
		Me.cmdDSRHigh = New System.Windows.Forms.Button
		Me.cmdDTRHigh = New System.Windows.Forms.Button
		Me.cmdRIHigh = New System.Windows.Forms.Button
		Me.cmdAudioInLow = New System.Windows.Forms.Button
		Me.cmdOption2Low = New System.Windows.Forms.Button
		Me.cmdOption1Low = New System.Windows.Forms.Button
		Me.cmdDSRLow = New System.Windows.Forms.Button
		Me.cmdDTRLow = New System.Windows.Forms.Button
		Me.cmdRILow = New System.Windows.Forms.Button
		Me.cmdDCDLow = New System.Windows.Forms.Button
		Me.cmdDCDHigh = New System.Windows.Forms.Button
		Me.cmdCTSLow = New System.Windows.Forms.Button
		Me.cmdCTSHigh = New System.Windows.Forms.Button
		Me.cmdSWBHigh = New System.Windows.Forms.Button
		Me.cmdSWBLow = New System.Windows.Forms.Button
		Me.cmdMOption2Low = New System.Windows.Forms.Button
		Me.cmdMOption1Low = New System.Windows.Forms.Button
		Me.cmdINTLow = New System.Windows.Forms.Button
		Me.cmdMSWBLow = New System.Windows.Forms.Button
		Me.cmdMDTRLow = New System.Windows.Forms.Button
		Me.cmdMOption2High = New System.Windows.Forms.Button
		Me.cmdMOption1High = New System.Windows.Forms.Button
		Me.cmdINTHigh = New System.Windows.Forms.Button
		Me.cmdMSWBHigh = New System.Windows.Forms.Button
		Me.cmdMDTRHigh = New System.Windows.Forms.Button
		Me.cmdMDCDHigh = New System.Windows.Forms.Button
		Me.cmdMDCDLow = New System.Windows.Forms.Button
		Me.frmDSRPoll = New System.Windows.Forms.GroupBox
		Me.txtDSRState = New System.Windows.Forms.TextBox
		Me.cmdDSRStop = New System.Windows.Forms.Button
		Me.cmdDSRStart = New System.Windows.Forms.Button
		Me.lblDSRState = New System.Windows.Forms.Label
		Me.frmCEBUS = New System.Windows.Forms.GroupBox
		Me.frmCEModuleBus = New System.Windows.Forms.GroupBox
		Me.frmRTCBattVerify = New System.Windows.Forms.GroupBox
		Me.txtRTCBattVerify = New System.Windows.Forms.TextBox
		Me.cmdRTCBattVerify = New System.Windows.Forms.Button
		Me.lblRTCBattVerify = New System.Windows.Forms.Label
		Me.frmRTCVerify = New System.Windows.Forms.GroupBox
		Me.txtRTCVerify = New System.Windows.Forms.TextBox
		Me.cmdRTCVerify = New System.Windows.Forms.Button
		Me.lblRTCVerify = New System.Windows.Forms.Label
		Me.FrmClLpPMIN = New System.Windows.Forms.GroupBox
		Me.cmdClLpPMIN1900 = New System.Windows.Forms.Button
		Me.cmdClLpPMIN800 = New System.Windows.Forms.Button
		Me.frmAudioTests = New System.Windows.Forms.GroupBox
		Me.frmRxMute = New System.Windows.Forms.GroupBox
		Me.cmdRxMute2 = New System.Windows.Forms.Button
		Me.cmdRxMute1 = New System.Windows.Forms.Button
		Me.frmRxDistortion = New System.Windows.Forms.GroupBox
		Me.cmdRxDistortion = New System.Windows.Forms.Button
		Me.frmRXResponse = New System.Windows.Forms.GroupBox
		Me.cmdRxResponse = New System.Windows.Forms.Button
		Me.frmRXHum = New System.Windows.Forms.GroupBox
		Me.cmdRxHum = New System.Windows.Forms.Button
		Me.frmSinad = New System.Windows.Forms.GroupBox
		Me.cmdSinad = New System.Windows.Forms.Button
		Me.frmTxMute = New System.Windows.Forms.GroupBox
		Me.cmdTxMute2 = New System.Windows.Forms.Button
		Me.cmdTxMute1 = New System.Windows.Forms.Button
		Me.frmTxDistortion = New System.Windows.Forms.GroupBox
		Me.cmdTxDistortion = New System.Windows.Forms.Button
		Me.frmTxResponse = New System.Windows.Forms.GroupBox
		Me.cmdTxResponse = New System.Windows.Forms.Button
		Me.frmTxHum = New System.Windows.Forms.GroupBox
		Me.cmdTxHum = New System.Windows.Forms.Button
		Me.cmdResetRadio = New System.Windows.Forms.Button
		Me.frmRXAudio = New System.Windows.Forms.GroupBox
		Me.UpDownSetRXAudioGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetRXAudioGain = New System.Windows.Forms.Button
		Me.cmdSetupRXAudio = New System.Windows.Forms.Button
		Me.LineRXAudio = New System.Windows.Forms.Label
		Me.frmSATDev = New System.Windows.Forms.GroupBox
		Me.UpDownSetSATGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetupSATDev = New System.Windows.Forms.Button
		Me.cmdSetSATGain = New System.Windows.Forms.Button
		Me.LineSATDev = New System.Windows.Forms.Label
		Me.frmDTMFDev = New System.Windows.Forms.GroupBox
		Me.UpDownSetDTMFGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetDTMFGain = New System.Windows.Forms.Button
		Me.cmdSetupDTMFDev = New System.Windows.Forms.Button
		Me.LineDTMFDev = New System.Windows.Forms.Label
		Me.frmSTDev = New System.Windows.Forms.GroupBox
		Me.UpDownSetSTGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetupSTDev = New System.Windows.Forms.Button
		Me.cmdSetSTGain = New System.Windows.Forms.Button
		Me.LineSTDev = New System.Windows.Forms.Label
		Me.frmMicAudioDev = New System.Windows.Forms.GroupBox
		Me.UpDownSetMicAudioGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetMicAudioGain = New System.Windows.Forms.Button
		Me.cmdSetupMicAudioDev = New System.Windows.Forms.Button
		Me.LineMicAudioDev = New System.Windows.Forms.Label
		Me.frmMaxDev = New System.Windows.Forms.GroupBox
		Me.UpDownSetModGain = New System.Windows.Forms.NumericUpDown
		Me.cmdSetupMaxDev = New System.Windows.Forms.Button
		Me.cmdSetModGain = New System.Windows.Forms.Button
		Me.LineMaxDev = New System.Windows.Forms.Label
		Me.txtAudioChannel = New System.Windows.Forms.TextBox
		Me.lblAudioChannel = New System.Windows.Forms.Label
		Me.lblCDMATests = New System.Windows.Forms.Label
		Me.frmDSRPoll.SuspendLayout()
		Me.frmCEBUS.SuspendLayout()
		Me.frmCEModuleBus.SuspendLayout()
		Me.frmRTCBattVerify.SuspendLayout()
		Me.frmRTCVerify.SuspendLayout()
		Me.FrmClLpPMIN.SuspendLayout()
		Me.frmAudioTests.SuspendLayout()
		Me.frmRxMute.SuspendLayout()
		Me.frmRxDistortion.SuspendLayout()
		Me.frmRXResponse.SuspendLayout()
		Me.frmRXHum.SuspendLayout()
		Me.frmSinad.SuspendLayout()
		Me.frmTxMute.SuspendLayout()
		Me.frmTxDistortion.SuspendLayout()
		Me.frmTxResponse.SuspendLayout()
		Me.frmTxHum.SuspendLayout()
		Me.frmRXAudio.SuspendLayout()
		CType(Me.UpDownSetRXAudioGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmSATDev.SuspendLayout()
		CType(Me.UpDownSetSATGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmDTMFDev.SuspendLayout()
		CType(Me.UpDownSetDTMFGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmSTDev.SuspendLayout()
		CType(Me.UpDownSetSTGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmMicAudioDev.SuspendLayout()
		CType(Me.UpDownSetMicAudioGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmMaxDev.SuspendLayout()
		CType(Me.UpDownSetModGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdAudioInHigh
		'
		Me.cmdAudioInHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAudioInHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAudioInHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAudioInHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAudioInHigh.Location = New System.Drawing.Point(8, 168)
		Me.cmdAudioInHigh.Name = "cmdAudioInHigh"
		Me.cmdAudioInHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAudioInHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdAudioInHigh.TabIndex = 89
		Me.cmdAudioInHigh.Text = "Audio In High"
		'
		'cmdOption2High
		'
		Me.cmdOption2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOption2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOption2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOption2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOption2High.Location = New System.Drawing.Point(8, 149)
		Me.cmdOption2High.Name = "cmdOption2High"
		Me.cmdOption2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOption2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdOption2High.TabIndex = 90
		Me.cmdOption2High.Text = "Option 2 High "
		'
		'cmdOption1High
		'
		Me.cmdOption1High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOption1High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOption1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOption1High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOption1High.Location = New System.Drawing.Point(8, 130)
		Me.cmdOption1High.Name = "cmdOption1High"
		Me.cmdOption1High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOption1High.Size = New System.Drawing.Size(80, 20)
		Me.cmdOption1High.TabIndex = 91
		Me.cmdOption1High.Text = "Option 1 High "
		'
		'cmdDSRHigh
		'
		Me.cmdDSRHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRHigh.Location = New System.Drawing.Point(8, 111)
		Me.cmdDSRHigh.Name = "cmdDSRHigh"
		Me.cmdDSRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdDSRHigh.TabIndex = 92
		Me.cmdDSRHigh.Text = "DSR High"
		'
		'cmdDTRHigh
		'
		Me.cmdDTRHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDTRHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDTRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDTRHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDTRHigh.Location = New System.Drawing.Point(8, 92)
		Me.cmdDTRHigh.Name = "cmdDTRHigh"
		Me.cmdDTRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDTRHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdDTRHigh.TabIndex = 93
		Me.cmdDTRHigh.Text = "DTR High"
		'
		'cmdRIHigh
		'
		Me.cmdRIHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRIHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRIHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRIHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRIHigh.Location = New System.Drawing.Point(8, 73)
		Me.cmdRIHigh.Name = "cmdRIHigh"
		Me.cmdRIHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRIHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdRIHigh.TabIndex = 94
		Me.cmdRIHigh.Text = "RI High"
		'
		'cmdAudioInLow
		'
		Me.cmdAudioInLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAudioInLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAudioInLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAudioInLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAudioInLow.Location = New System.Drawing.Point(88, 168)
		Me.cmdAudioInLow.Name = "cmdAudioInLow"
		Me.cmdAudioInLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAudioInLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdAudioInLow.TabIndex = 80
		Me.cmdAudioInLow.Text = "Audio In Low"
		'
		'cmdOption2Low
		'
		Me.cmdOption2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOption2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOption2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOption2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOption2Low.Location = New System.Drawing.Point(88, 149)
		Me.cmdOption2Low.Name = "cmdOption2Low"
		Me.cmdOption2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOption2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdOption2Low.TabIndex = 81
		Me.cmdOption2Low.Text = "Option 2 Low "
		'
		'cmdOption1Low
		'
		Me.cmdOption1Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOption1Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOption1Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOption1Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOption1Low.Location = New System.Drawing.Point(88, 130)
		Me.cmdOption1Low.Name = "cmdOption1Low"
		Me.cmdOption1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOption1Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdOption1Low.TabIndex = 82
		Me.cmdOption1Low.Text = "Option 1 Low "
		'
		'cmdDSRLow
		'
		Me.cmdDSRLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRLow.Location = New System.Drawing.Point(88, 111)
		Me.cmdDSRLow.Name = "cmdDSRLow"
		Me.cmdDSRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdDSRLow.TabIndex = 83
		Me.cmdDSRLow.Text = "DSR Low"
		'
		'cmdDTRLow
		'
		Me.cmdDTRLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDTRLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDTRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDTRLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDTRLow.Location = New System.Drawing.Point(88, 92)
		Me.cmdDTRLow.Name = "cmdDTRLow"
		Me.cmdDTRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDTRLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdDTRLow.TabIndex = 84
		Me.cmdDTRLow.Text = "DTR Low"
		'
		'cmdRILow
		'
		Me.cmdRILow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRILow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRILow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRILow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRILow.Location = New System.Drawing.Point(88, 73)
		Me.cmdRILow.Name = "cmdRILow"
		Me.cmdRILow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRILow.Size = New System.Drawing.Size(80, 20)
		Me.cmdRILow.TabIndex = 85
		Me.cmdRILow.Text = "RI Low"
		'
		'cmdDCDLow
		'
		Me.cmdDCDLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDCDLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDCDLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDCDLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDCDLow.Location = New System.Drawing.Point(88, 54)
		Me.cmdDCDLow.Name = "cmdDCDLow"
		Me.cmdDCDLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDCDLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdDCDLow.TabIndex = 86
		Me.cmdDCDLow.Text = "DCD Low"
		'
		'cmdDCDHigh
		'
		Me.cmdDCDHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDCDHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDCDHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDCDHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDCDHigh.Location = New System.Drawing.Point(8, 54)
		Me.cmdDCDHigh.Name = "cmdDCDHigh"
		Me.cmdDCDHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDCDHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdDCDHigh.TabIndex = 95
		Me.cmdDCDHigh.Text = "DCD High"
		'
		'cmdCTSLow
		'
		Me.cmdCTSLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCTSLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCTSLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCTSLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCTSLow.Location = New System.Drawing.Point(88, 35)
		Me.cmdCTSLow.Name = "cmdCTSLow"
		Me.cmdCTSLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCTSLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdCTSLow.TabIndex = 87
		Me.cmdCTSLow.Text = "CTS Low"
		'
		'cmdCTSHigh
		'
		Me.cmdCTSHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCTSHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCTSHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCTSHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCTSHigh.Location = New System.Drawing.Point(8, 35)
		Me.cmdCTSHigh.Name = "cmdCTSHigh"
		Me.cmdCTSHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCTSHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdCTSHigh.TabIndex = 96
		Me.cmdCTSHigh.Text = "CTS High"
		'
		'cmdSWBHigh
		'
		Me.cmdSWBHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSWBHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSWBHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSWBHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSWBHigh.Location = New System.Drawing.Point(8, 16)
		Me.cmdSWBHigh.Name = "cmdSWBHigh"
		Me.cmdSWBHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSWBHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdSWBHigh.TabIndex = 97
		Me.cmdSWBHigh.Text = "SWB+ High"
		'
		'cmdSWBLow
		'
		Me.cmdSWBLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSWBLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSWBLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSWBLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSWBLow.Location = New System.Drawing.Point(88, 16)
		Me.cmdSWBLow.Name = "cmdSWBLow"
		Me.cmdSWBLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSWBLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdSWBLow.TabIndex = 88
		Me.cmdSWBLow.Text = "SWB+ Low"
		'
		'cmdMOption2Low
		'
		Me.cmdMOption2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMOption2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMOption2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMOption2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMOption2Low.Location = New System.Drawing.Point(88, 111)
		Me.cmdMOption2Low.Name = "cmdMOption2Low"
		Me.cmdMOption2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMOption2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdMOption2Low.TabIndex = 67
		Me.cmdMOption2Low.Text = "Option 2 Low "
		'
		'cmdMOption1Low
		'
		Me.cmdMOption1Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMOption1Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMOption1Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMOption1Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMOption1Low.Location = New System.Drawing.Point(88, 92)
		Me.cmdMOption1Low.Name = "cmdMOption1Low"
		Me.cmdMOption1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMOption1Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdMOption1Low.TabIndex = 68
		Me.cmdMOption1Low.Text = "Option 1 Low "
		'
		'cmdINTLow
		'
		Me.cmdINTLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINTLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINTLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINTLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINTLow.Location = New System.Drawing.Point(88, 73)
		Me.cmdINTLow.Name = "cmdINTLow"
		Me.cmdINTLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINTLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdINTLow.TabIndex = 69
		Me.cmdINTLow.Text = "INT Low"
		'
		'cmdMSWBLow
		'
		Me.cmdMSWBLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMSWBLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMSWBLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMSWBLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMSWBLow.Location = New System.Drawing.Point(88, 54)
		Me.cmdMSWBLow.Name = "cmdMSWBLow"
		Me.cmdMSWBLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMSWBLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdMSWBLow.TabIndex = 70
		Me.cmdMSWBLow.Text = "SWB+ Low"
		'
		'cmdMDTRLow
		'
		Me.cmdMDTRLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMDTRLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMDTRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMDTRLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMDTRLow.Location = New System.Drawing.Point(88, 35)
		Me.cmdMDTRLow.Name = "cmdMDTRLow"
		Me.cmdMDTRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMDTRLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdMDTRLow.TabIndex = 71
		Me.cmdMDTRLow.Text = "DTR Low"
		'
		'cmdMOption2High
		'
		Me.cmdMOption2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMOption2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMOption2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMOption2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMOption2High.Location = New System.Drawing.Point(8, 111)
		Me.cmdMOption2High.Name = "cmdMOption2High"
		Me.cmdMOption2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMOption2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdMOption2High.TabIndex = 73
		Me.cmdMOption2High.Text = "Option 2 High "
		'
		'cmdMOption1High
		'
		Me.cmdMOption1High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMOption1High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMOption1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMOption1High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMOption1High.Location = New System.Drawing.Point(8, 92)
		Me.cmdMOption1High.Name = "cmdMOption1High"
		Me.cmdMOption1High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMOption1High.Size = New System.Drawing.Size(80, 20)
		Me.cmdMOption1High.TabIndex = 74
		Me.cmdMOption1High.Text = "Option 1 High "
		'
		'cmdINTHigh
		'
		Me.cmdINTHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINTHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINTHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINTHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINTHigh.Location = New System.Drawing.Point(8, 73)
		Me.cmdINTHigh.Name = "cmdINTHigh"
		Me.cmdINTHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINTHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdINTHigh.TabIndex = 75
		Me.cmdINTHigh.Text = "INT High"
		'
		'cmdMSWBHigh
		'
		Me.cmdMSWBHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMSWBHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMSWBHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMSWBHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMSWBHigh.Location = New System.Drawing.Point(8, 54)
		Me.cmdMSWBHigh.Name = "cmdMSWBHigh"
		Me.cmdMSWBHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMSWBHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdMSWBHigh.TabIndex = 76
		Me.cmdMSWBHigh.Text = "SWB+ High"
		'
		'cmdMDTRHigh
		'
		Me.cmdMDTRHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMDTRHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMDTRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMDTRHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMDTRHigh.Location = New System.Drawing.Point(8, 35)
		Me.cmdMDTRHigh.Name = "cmdMDTRHigh"
		Me.cmdMDTRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMDTRHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdMDTRHigh.TabIndex = 77
		Me.cmdMDTRHigh.Text = "DTR High"
		'
		'cmdMDCDHigh
		'
		Me.cmdMDCDHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMDCDHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMDCDHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMDCDHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMDCDHigh.Location = New System.Drawing.Point(8, 16)
		Me.cmdMDCDHigh.Name = "cmdMDCDHigh"
		Me.cmdMDCDHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMDCDHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdMDCDHigh.TabIndex = 78
		Me.cmdMDCDHigh.Text = "DCD High"
		'
		'cmdMDCDLow
		'
		Me.cmdMDCDLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMDCDLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMDCDLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMDCDLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMDCDLow.Location = New System.Drawing.Point(88, 16)
		Me.cmdMDCDLow.Name = "cmdMDCDLow"
		Me.cmdMDCDLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMDCDLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdMDCDLow.TabIndex = 72
		Me.cmdMDCDLow.Text = "DCD Low"
		'
		'frmDSRPoll
		'
		Me.frmDSRPoll.BackColor = System.Drawing.SystemColors.Control
		Me.frmDSRPoll.Controls.Add(Me.txtDSRState)
		Me.frmDSRPoll.Controls.Add(Me.cmdDSRStop)
		Me.frmDSRPoll.Controls.Add(Me.cmdDSRStart)
		Me.frmDSRPoll.Controls.Add(Me.lblDSRState)
		Me.frmDSRPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmDSRPoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmDSRPoll.Location = New System.Drawing.Point(384, 294)
		Me.frmDSRPoll.Name = "frmDSRPoll"
		Me.frmDSRPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmDSRPoll.Size = New System.Drawing.Size(113, 65)
		Me.frmDSRPoll.TabIndex = 98
		Me.frmDSRPoll.TabStop = False
		Me.frmDSRPoll.Text = "DSR Poll Check"
		'
		'txtDSRState
		'
		Me.txtDSRState.AcceptsReturn = True
		Me.txtDSRState.AutoSize = False
		Me.txtDSRState.BackColor = System.Drawing.SystemColors.Window
		Me.txtDSRState.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDSRState.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDSRState.Location = New System.Drawing.Point(64, 40)
		Me.txtDSRState.MaxLength = 0
		Me.txtDSRState.Name = "txtDSRState"
		Me.txtDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDSRState.Size = New System.Drawing.Size(25, 19)
		Me.txtDSRState.TabIndex = 101
		Me.txtDSRState.Text = ""
		'
		'cmdDSRStop
		'
		Me.cmdDSRStop.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRStop.Location = New System.Drawing.Point(64, 16)
		Me.cmdDSRStop.Name = "cmdDSRStop"
		Me.cmdDSRStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRStop.Size = New System.Drawing.Size(41, 17)
		Me.cmdDSRStop.TabIndex = 100
		Me.cmdDSRStop.Text = "Stop"
		'
		'cmdDSRStart
		'
		Me.cmdDSRStart.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRStart.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRStart.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRStart.Location = New System.Drawing.Point(8, 16)
		Me.cmdDSRStart.Name = "cmdDSRStart"
		Me.cmdDSRStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRStart.Size = New System.Drawing.Size(41, 17)
		Me.cmdDSRStart.TabIndex = 99
		Me.cmdDSRStart.Text = "Start"
		'
		'lblDSRState
		'
		Me.lblDSRState.BackColor = System.Drawing.SystemColors.Control
		Me.lblDSRState.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSRState.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDSRState.Location = New System.Drawing.Point(5, 44)
		Me.lblDSRState.Name = "lblDSRState"
		Me.lblDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDSRState.Size = New System.Drawing.Size(57, 17)
		Me.lblDSRState.TabIndex = 102
		Me.lblDSRState.Text = "DSR State:"
		Me.lblDSRState.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmCEBUS
		'
		Me.frmCEBUS.BackColor = System.Drawing.SystemColors.Control
		Me.frmCEBUS.Controls.Add(Me.cmdAudioInHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdOption2High)
		Me.frmCEBUS.Controls.Add(Me.cmdOption1High)
		Me.frmCEBUS.Controls.Add(Me.cmdDSRHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdDTRHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdRIHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdAudioInLow)
		Me.frmCEBUS.Controls.Add(Me.cmdOption2Low)
		Me.frmCEBUS.Controls.Add(Me.cmdOption1Low)
		Me.frmCEBUS.Controls.Add(Me.cmdDSRLow)
		Me.frmCEBUS.Controls.Add(Me.cmdDTRLow)
		Me.frmCEBUS.Controls.Add(Me.cmdRILow)
		Me.frmCEBUS.Controls.Add(Me.cmdDCDLow)
		Me.frmCEBUS.Controls.Add(Me.cmdDCDHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdCTSLow)
		Me.frmCEBUS.Controls.Add(Me.cmdCTSHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdSWBHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdSWBLow)
		Me.frmCEBUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCEBUS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCEBUS.Location = New System.Drawing.Point(8, 294)
		Me.frmCEBUS.Name = "frmCEBUS"
		Me.frmCEBUS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCEBUS.Size = New System.Drawing.Size(177, 196)
		Me.frmCEBUS.TabIndex = 79
		Me.frmCEBUS.TabStop = False
		Me.frmCEBUS.Text = "CE Bus GPIO Controller"
		'
		'frmCEModuleBus
		'
		Me.frmCEModuleBus.BackColor = System.Drawing.SystemColors.Control
		Me.frmCEModuleBus.Controls.Add(Me.cmdMOption2Low)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMOption1Low)
		Me.frmCEModuleBus.Controls.Add(Me.cmdINTLow)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMSWBLow)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMDTRLow)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMOption2High)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMOption1High)
		Me.frmCEModuleBus.Controls.Add(Me.cmdINTHigh)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMSWBHigh)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMDTRHigh)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMDCDHigh)
		Me.frmCEModuleBus.Controls.Add(Me.cmdMDCDLow)
		Me.frmCEModuleBus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCEModuleBus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCEModuleBus.Location = New System.Drawing.Point(200, 294)
		Me.frmCEModuleBus.Name = "frmCEModuleBus"
		Me.frmCEModuleBus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCEModuleBus.Size = New System.Drawing.Size(177, 139)
		Me.frmCEModuleBus.TabIndex = 66
		Me.frmCEModuleBus.TabStop = False
		Me.frmCEModuleBus.Text = "CE Module Bus GPIO Controller"
		'
		'frmRTCBattVerify
		'
		Me.frmRTCBattVerify.BackColor = System.Drawing.SystemColors.Control
		Me.frmRTCBattVerify.Controls.Add(Me.txtRTCBattVerify)
		Me.frmRTCBattVerify.Controls.Add(Me.cmdRTCBattVerify)
		Me.frmRTCBattVerify.Controls.Add(Me.lblRTCBattVerify)
		Me.frmRTCBattVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRTCBattVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRTCBattVerify.Location = New System.Drawing.Point(504, 168)
		Me.frmRTCBattVerify.Name = "frmRTCBattVerify"
		Me.frmRTCBattVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRTCBattVerify.Size = New System.Drawing.Size(113, 66)
		Me.frmRTCBattVerify.TabIndex = 59
		Me.frmRTCBattVerify.TabStop = False
		Me.frmRTCBattVerify.Text = "RTC Batt Voltage"
		'
		'txtRTCBattVerify
		'
		Me.txtRTCBattVerify.AcceptsReturn = True
		Me.txtRTCBattVerify.AutoSize = False
		Me.txtRTCBattVerify.BackColor = System.Drawing.SystemColors.Window
		Me.txtRTCBattVerify.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRTCBattVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRTCBattVerify.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCBattVerify.Location = New System.Drawing.Point(57, 40)
		Me.txtRTCBattVerify.MaxLength = 0
		Me.txtRTCBattVerify.Name = "txtRTCBattVerify"
		Me.txtRTCBattVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCBattVerify.Size = New System.Drawing.Size(37, 19)
		Me.txtRTCBattVerify.TabIndex = 64
		Me.txtRTCBattVerify.Text = ""
		Me.txtRTCBattVerify.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdRTCBattVerify
		'
		Me.cmdRTCBattVerify.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRTCBattVerify.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRTCBattVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRTCBattVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRTCBattVerify.Location = New System.Drawing.Point(20, 16)
		Me.cmdRTCBattVerify.Name = "cmdRTCBattVerify"
		Me.cmdRTCBattVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRTCBattVerify.Size = New System.Drawing.Size(74, 19)
		Me.cmdRTCBattVerify.TabIndex = 63
		Me.cmdRTCBattVerify.Text = "Run Test"
		'
		'lblRTCBattVerify
		'
		Me.lblRTCBattVerify.BackColor = System.Drawing.SystemColors.Control
		Me.lblRTCBattVerify.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRTCBattVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRTCBattVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRTCBattVerify.Location = New System.Drawing.Point(20, 43)
		Me.lblRTCBattVerify.Name = "lblRTCBattVerify"
		Me.lblRTCBattVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRTCBattVerify.Size = New System.Drawing.Size(33, 17)
		Me.lblRTCBattVerify.TabIndex = 65
		Me.lblRTCBattVerify.Text = "Result:"
		Me.lblRTCBattVerify.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmRTCVerify
		'
		Me.frmRTCVerify.BackColor = System.Drawing.SystemColors.Control
		Me.frmRTCVerify.Controls.Add(Me.txtRTCVerify)
		Me.frmRTCVerify.Controls.Add(Me.cmdRTCVerify)
		Me.frmRTCVerify.Controls.Add(Me.lblRTCVerify)
		Me.frmRTCVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRTCVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRTCVerify.Location = New System.Drawing.Point(504, 97)
		Me.frmRTCVerify.Name = "frmRTCVerify"
		Me.frmRTCVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRTCVerify.Size = New System.Drawing.Size(113, 66)
		Me.frmRTCVerify.TabIndex = 58
		Me.frmRTCVerify.TabStop = False
		Me.frmRTCVerify.Text = "RTC Verification"
		'
		'txtRTCVerify
		'
		Me.txtRTCVerify.AcceptsReturn = True
		Me.txtRTCVerify.AutoSize = False
		Me.txtRTCVerify.BackColor = System.Drawing.SystemColors.Window
		Me.txtRTCVerify.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRTCVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRTCVerify.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCVerify.Location = New System.Drawing.Point(57, 40)
		Me.txtRTCVerify.MaxLength = 0
		Me.txtRTCVerify.Name = "txtRTCVerify"
		Me.txtRTCVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCVerify.Size = New System.Drawing.Size(37, 19)
		Me.txtRTCVerify.TabIndex = 61
		Me.txtRTCVerify.Text = ""
		Me.txtRTCVerify.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdRTCVerify
		'
		Me.cmdRTCVerify.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRTCVerify.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRTCVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRTCVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRTCVerify.Location = New System.Drawing.Point(20, 16)
		Me.cmdRTCVerify.Name = "cmdRTCVerify"
		Me.cmdRTCVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRTCVerify.Size = New System.Drawing.Size(74, 19)
		Me.cmdRTCVerify.TabIndex = 60
		Me.cmdRTCVerify.Text = "Run Test"
		'
		'lblRTCVerify
		'
		Me.lblRTCVerify.BackColor = System.Drawing.SystemColors.Control
		Me.lblRTCVerify.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRTCVerify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRTCVerify.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRTCVerify.Location = New System.Drawing.Point(20, 43)
		Me.lblRTCVerify.Name = "lblRTCVerify"
		Me.lblRTCVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRTCVerify.Size = New System.Drawing.Size(33, 17)
		Me.lblRTCVerify.TabIndex = 62
		Me.lblRTCVerify.Text = "Result:"
		Me.lblRTCVerify.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'FrmClLpPMIN
		'
		Me.FrmClLpPMIN.BackColor = System.Drawing.SystemColors.Control
		Me.FrmClLpPMIN.Controls.Add(Me.cmdClLpPMIN1900)
		Me.FrmClLpPMIN.Controls.Add(Me.cmdClLpPMIN800)
		Me.FrmClLpPMIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrmClLpPMIN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmClLpPMIN.Location = New System.Drawing.Point(504, 32)
		Me.FrmClLpPMIN.Name = "FrmClLpPMIN"
		Me.FrmClLpPMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmClLpPMIN.Size = New System.Drawing.Size(113, 60)
		Me.FrmClLpPMIN.TabIndex = 55
		Me.FrmClLpPMIN.TabStop = False
		Me.FrmClLpPMIN.Text = "Test Mode PMIN"
		'
		'cmdClLpPMIN1900
		'
		Me.cmdClLpPMIN1900.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClLpPMIN1900.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClLpPMIN1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClLpPMIN1900.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClLpPMIN1900.Location = New System.Drawing.Point(20, 34)
		Me.cmdClLpPMIN1900.Name = "cmdClLpPMIN1900"
		Me.cmdClLpPMIN1900.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClLpPMIN1900.Size = New System.Drawing.Size(74, 19)
		Me.cmdClLpPMIN1900.TabIndex = 57
		Me.cmdClLpPMIN1900.Text = "CDMA 1900"
		'
		'cmdClLpPMIN800
		'
		Me.cmdClLpPMIN800.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClLpPMIN800.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClLpPMIN800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClLpPMIN800.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClLpPMIN800.Location = New System.Drawing.Point(20, 16)
		Me.cmdClLpPMIN800.Name = "cmdClLpPMIN800"
		Me.cmdClLpPMIN800.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClLpPMIN800.Size = New System.Drawing.Size(74, 19)
		Me.cmdClLpPMIN800.TabIndex = 56
		Me.cmdClLpPMIN800.Text = "CDMA 800"
		'
		'frmAudioTests
		'
		Me.frmAudioTests.BackColor = System.Drawing.SystemColors.Control
		Me.frmAudioTests.Controls.Add(Me.frmRxMute)
		Me.frmAudioTests.Controls.Add(Me.frmRxDistortion)
		Me.frmAudioTests.Controls.Add(Me.frmRXResponse)
		Me.frmAudioTests.Controls.Add(Me.frmRXHum)
		Me.frmAudioTests.Controls.Add(Me.frmSinad)
		Me.frmAudioTests.Controls.Add(Me.frmTxMute)
		Me.frmAudioTests.Controls.Add(Me.frmTxDistortion)
		Me.frmAudioTests.Controls.Add(Me.frmTxResponse)
		Me.frmAudioTests.Controls.Add(Me.frmTxHum)
		Me.frmAudioTests.Controls.Add(Me.cmdResetRadio)
		Me.frmAudioTests.Controls.Add(Me.frmRXAudio)
		Me.frmAudioTests.Controls.Add(Me.frmSATDev)
		Me.frmAudioTests.Controls.Add(Me.frmDTMFDev)
		Me.frmAudioTests.Controls.Add(Me.frmSTDev)
		Me.frmAudioTests.Controls.Add(Me.frmMicAudioDev)
		Me.frmAudioTests.Controls.Add(Me.frmMaxDev)
		Me.frmAudioTests.Controls.Add(Me.txtAudioChannel)
		Me.frmAudioTests.Controls.Add(Me.lblAudioChannel)
		Me.frmAudioTests.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmAudioTests.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmAudioTests.Location = New System.Drawing.Point(8, 32)
		Me.frmAudioTests.Name = "frmAudioTests"
		Me.frmAudioTests.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmAudioTests.Size = New System.Drawing.Size(489, 257)
		Me.frmAudioTests.TabIndex = 1
		Me.frmAudioTests.TabStop = False
		Me.frmAudioTests.Text = "Audio Tests"
		'
		'frmRxMute
		'
		Me.frmRxMute.BackColor = System.Drawing.SystemColors.Control
		Me.frmRxMute.Controls.Add(Me.cmdRxMute2)
		Me.frmRxMute.Controls.Add(Me.cmdRxMute1)
		Me.frmRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRxMute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRxMute.Location = New System.Drawing.Point(387, 192)
		Me.frmRxMute.Name = "frmRxMute"
		Me.frmRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRxMute.Size = New System.Drawing.Size(94, 59)
		Me.frmRxMute.TabIndex = 52
		Me.frmRxMute.TabStop = False
		Me.frmRxMute.Text = "RX Audio Muting"
		'
		'cmdRxMute2
		'
		Me.cmdRxMute2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxMute2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxMute2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxMute2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxMute2.Location = New System.Drawing.Point(17, 34)
		Me.cmdRxMute2.Name = "cmdRxMute2"
		Me.cmdRxMute2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxMute2.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxMute2.TabIndex = 54
		Me.cmdRxMute2.Text = "Mute RX"
		'
		'cmdRxMute1
		'
		Me.cmdRxMute1.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxMute1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxMute1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxMute1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxMute1.Location = New System.Drawing.Point(17, 16)
		Me.cmdRxMute1.Name = "cmdRxMute1"
		Me.cmdRxMute1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxMute1.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxMute1.TabIndex = 53
		Me.cmdRxMute1.Text = "Setup"
		'
		'frmRxDistortion
		'
		Me.frmRxDistortion.BackColor = System.Drawing.SystemColors.Control
		Me.frmRxDistortion.Controls.Add(Me.cmdRxDistortion)
		Me.frmRxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRxDistortion.Location = New System.Drawing.Point(387, 144)
		Me.frmRxDistortion.Name = "frmRxDistortion"
		Me.frmRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRxDistortion.Size = New System.Drawing.Size(94, 41)
		Me.frmRxDistortion.TabIndex = 50
		Me.frmRxDistortion.TabStop = False
		Me.frmRxDistortion.Text = "RX Distortion"
		'
		'cmdRxDistortion
		'
		Me.cmdRxDistortion.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxDistortion.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxDistortion.Location = New System.Drawing.Point(17, 16)
		Me.cmdRxDistortion.Name = "cmdRxDistortion"
		Me.cmdRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxDistortion.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxDistortion.TabIndex = 51
		Me.cmdRxDistortion.Text = "Setup"
		'
		'frmRXResponse
		'
		Me.frmRXResponse.BackColor = System.Drawing.SystemColors.Control
		Me.frmRXResponse.Controls.Add(Me.cmdRxResponse)
		Me.frmRXResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRXResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRXResponse.Location = New System.Drawing.Point(287, 192)
		Me.frmRXResponse.Name = "frmRXResponse"
		Me.frmRXResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRXResponse.Size = New System.Drawing.Size(94, 41)
		Me.frmRXResponse.TabIndex = 48
		Me.frmRXResponse.TabStop = False
		Me.frmRXResponse.Text = "RX Response"
		'
		'cmdRxResponse
		'
		Me.cmdRxResponse.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxResponse.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxResponse.Location = New System.Drawing.Point(17, 16)
		Me.cmdRxResponse.Name = "cmdRxResponse"
		Me.cmdRxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxResponse.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxResponse.TabIndex = 49
		Me.cmdRxResponse.Text = "Setup"
		'
		'frmRXHum
		'
		Me.frmRXHum.BackColor = System.Drawing.SystemColors.Control
		Me.frmRXHum.Controls.Add(Me.cmdRxHum)
		Me.frmRXHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRXHum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRXHum.Location = New System.Drawing.Point(287, 144)
		Me.frmRXHum.Name = "frmRXHum"
		Me.frmRXHum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRXHum.Size = New System.Drawing.Size(94, 41)
		Me.frmRXHum.TabIndex = 46
		Me.frmRXHum.TabStop = False
		Me.frmRXHum.Text = "RX Hum&&Noise"
		'
		'cmdRxHum
		'
		Me.cmdRxHum.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRxHum.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRxHum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRxHum.Location = New System.Drawing.Point(17, 16)
		Me.cmdRxHum.Name = "cmdRxHum"
		Me.cmdRxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRxHum.Size = New System.Drawing.Size(57, 19)
		Me.cmdRxHum.TabIndex = 47
		Me.cmdRxHum.Text = "Setup"
		'
		'frmSinad
		'
		Me.frmSinad.BackColor = System.Drawing.SystemColors.Control
		Me.frmSinad.Controls.Add(Me.cmdSinad)
		Me.frmSinad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSinad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSinad.Location = New System.Drawing.Point(208, 144)
		Me.frmSinad.Name = "frmSinad"
		Me.frmSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSinad.Size = New System.Drawing.Size(74, 41)
		Me.frmSinad.TabIndex = 44
		Me.frmSinad.TabStop = False
		Me.frmSinad.Text = "SINAD"
		'
		'cmdSinad
		'
		Me.cmdSinad.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSinad.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSinad.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSinad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSinad.Location = New System.Drawing.Point(8, 16)
		Me.cmdSinad.Name = "cmdSinad"
		Me.cmdSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSinad.Size = New System.Drawing.Size(57, 19)
		Me.cmdSinad.TabIndex = 45
		Me.cmdSinad.Text = "Setup"
		'
		'frmTxMute
		'
		Me.frmTxMute.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxMute.Controls.Add(Me.cmdTxMute2)
		Me.frmTxMute.Controls.Add(Me.cmdTxMute1)
		Me.frmTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxMute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxMute.Location = New System.Drawing.Point(109, 192)
		Me.frmTxMute.Name = "frmTxMute"
		Me.frmTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxMute.Size = New System.Drawing.Size(94, 59)
		Me.frmTxMute.TabIndex = 41
		Me.frmTxMute.TabStop = False
		Me.frmTxMute.Text = "TX Audio Muting"
		'
		'cmdTxMute2
		'
		Me.cmdTxMute2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxMute2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxMute2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxMute2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxMute2.Location = New System.Drawing.Point(17, 34)
		Me.cmdTxMute2.Name = "cmdTxMute2"
		Me.cmdTxMute2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxMute2.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxMute2.TabIndex = 43
		Me.cmdTxMute2.Text = "Mute TX "
		'
		'cmdTxMute1
		'
		Me.cmdTxMute1.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxMute1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxMute1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxMute1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxMute1.Location = New System.Drawing.Point(17, 16)
		Me.cmdTxMute1.Name = "cmdTxMute1"
		Me.cmdTxMute1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxMute1.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxMute1.TabIndex = 42
		Me.cmdTxMute1.Text = "Setup"
		'
		'frmTxDistortion
		'
		Me.frmTxDistortion.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxDistortion.Controls.Add(Me.cmdTxDistortion)
		Me.frmTxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxDistortion.Location = New System.Drawing.Point(109, 144)
		Me.frmTxDistortion.Name = "frmTxDistortion"
		Me.frmTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxDistortion.Size = New System.Drawing.Size(94, 41)
		Me.frmTxDistortion.TabIndex = 39
		Me.frmTxDistortion.TabStop = False
		Me.frmTxDistortion.Text = "TX Distortion"
		'
		'cmdTxDistortion
		'
		Me.cmdTxDistortion.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxDistortion.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxDistortion.Location = New System.Drawing.Point(17, 16)
		Me.cmdTxDistortion.Name = "cmdTxDistortion"
		Me.cmdTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxDistortion.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxDistortion.TabIndex = 40
		Me.cmdTxDistortion.Text = "Setup"
		'
		'frmTxResponse
		'
		Me.frmTxResponse.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxResponse.Controls.Add(Me.cmdTxResponse)
		Me.frmTxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxResponse.Location = New System.Drawing.Point(8, 192)
		Me.frmTxResponse.Name = "frmTxResponse"
		Me.frmTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxResponse.Size = New System.Drawing.Size(94, 41)
		Me.frmTxResponse.TabIndex = 37
		Me.frmTxResponse.TabStop = False
		Me.frmTxResponse.Text = "TX Response"
		'
		'cmdTxResponse
		'
		Me.cmdTxResponse.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxResponse.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxResponse.Location = New System.Drawing.Point(17, 16)
		Me.cmdTxResponse.Name = "cmdTxResponse"
		Me.cmdTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxResponse.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxResponse.TabIndex = 38
		Me.cmdTxResponse.Text = "Setup"
		'
		'frmTxHum
		'
		Me.frmTxHum.BackColor = System.Drawing.SystemColors.Control
		Me.frmTxHum.Controls.Add(Me.cmdTxHum)
		Me.frmTxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTxHum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTxHum.Location = New System.Drawing.Point(8, 144)
		Me.frmTxHum.Name = "frmTxHum"
		Me.frmTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTxHum.Size = New System.Drawing.Size(94, 41)
		Me.frmTxHum.TabIndex = 35
		Me.frmTxHum.TabStop = False
		Me.frmTxHum.Text = "TX Hum&&Noise"
		'
		'cmdTxHum
		'
		Me.cmdTxHum.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTxHum.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTxHum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTxHum.Location = New System.Drawing.Point(17, 16)
		Me.cmdTxHum.Name = "cmdTxHum"
		Me.cmdTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTxHum.Size = New System.Drawing.Size(57, 19)
		Me.cmdTxHum.TabIndex = 36
		Me.cmdTxHum.Text = "Setup"
		'
		'cmdResetRadio
		'
		Me.cmdResetRadio.BackColor = System.Drawing.SystemColors.Control
		Me.cmdResetRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdResetRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdResetRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdResetRadio.Location = New System.Drawing.Point(120, 16)
		Me.cmdResetRadio.Name = "cmdResetRadio"
		Me.cmdResetRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdResetRadio.Size = New System.Drawing.Size(81, 19)
		Me.cmdResetRadio.TabIndex = 34
		Me.cmdResetRadio.Text = "Reset Radio"
		'
		'frmRXAudio
		'
		Me.frmRXAudio.BackColor = System.Drawing.SystemColors.Control
		Me.frmRXAudio.Controls.Add(Me.UpDownSetRXAudioGain)
		Me.frmRXAudio.Controls.Add(Me.cmdSetRXAudioGain)
		Me.frmRXAudio.Controls.Add(Me.cmdSetupRXAudio)
		Me.frmRXAudio.Controls.Add(Me.LineRXAudio)
		Me.frmRXAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmRXAudio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRXAudio.Location = New System.Drawing.Point(408, 40)
		Me.frmRXAudio.Name = "frmRXAudio"
		Me.frmRXAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRXAudio.Size = New System.Drawing.Size(73, 97)
		Me.frmRXAudio.TabIndex = 29
		Me.frmRXAudio.TabStop = False
		Me.frmRXAudio.Text = "RX Audio"
		'
		'UpDownSetRXAudioGain
		'
		Me.UpDownSetRXAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetRXAudioGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetRXAudioGain.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.UpDownSetRXAudioGain.Name = "UpDownSetRXAudioGain"
		Me.UpDownSetRXAudioGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetRXAudioGain.TabIndex = 35
		Me.UpDownSetRXAudioGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetRXAudioGain.Value = New Decimal(New Integer() {3, 0, 0, 0})
		'
		'cmdSetRXAudioGain
		'
		Me.cmdSetRXAudioGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetRXAudioGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetRXAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetRXAudioGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetRXAudioGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetRXAudioGain.Name = "cmdSetRXAudioGain"
		Me.cmdSetRXAudioGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetRXAudioGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetRXAudioGain.TabIndex = 32
		Me.cmdSetRXAudioGain.Text = "Set Gain"
		'
		'cmdSetupRXAudio
		'
		Me.cmdSetupRXAudio.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupRXAudio.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupRXAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupRXAudio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupRXAudio.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupRXAudio.Name = "cmdSetupRXAudio"
		Me.cmdSetupRXAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupRXAudio.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupRXAudio.TabIndex = 30
		Me.cmdSetupRXAudio.Text = "Setup"
		'
		'LineRXAudio
		'
		Me.LineRXAudio.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineRXAudio.Location = New System.Drawing.Point(8, 40)
		Me.LineRXAudio.Name = "LineRXAudio"
		Me.LineRXAudio.Size = New System.Drawing.Size(56, 1)
		Me.LineRXAudio.TabIndex = 34
		'
		'frmSATDev
		'
		Me.frmSATDev.BackColor = System.Drawing.SystemColors.Control
		Me.frmSATDev.Controls.Add(Me.UpDownSetSATGain)
		Me.frmSATDev.Controls.Add(Me.cmdSetupSATDev)
		Me.frmSATDev.Controls.Add(Me.cmdSetSATGain)
		Me.frmSATDev.Controls.Add(Me.LineSATDev)
		Me.frmSATDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSATDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSATDev.Location = New System.Drawing.Point(328, 40)
		Me.frmSATDev.Name = "frmSATDev"
		Me.frmSATDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSATDev.Size = New System.Drawing.Size(73, 97)
		Me.frmSATDev.TabIndex = 24
		Me.frmSATDev.TabStop = False
		Me.frmSATDev.Text = "SAT Dev"
		'
		'UpDownSetSATGain
		'
		Me.UpDownSetSATGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetSATGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetSATGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.UpDownSetSATGain.Name = "UpDownSetSATGain"
		Me.UpDownSetSATGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetSATGain.TabIndex = 30
		Me.UpDownSetSATGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetSATGain.Value = New Decimal(New Integer() {7, 0, 0, 0})
		'
		'cmdSetupSATDev
		'
		Me.cmdSetupSATDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupSATDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupSATDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupSATDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupSATDev.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupSATDev.Name = "cmdSetupSATDev"
		Me.cmdSetupSATDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupSATDev.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupSATDev.TabIndex = 27
		Me.cmdSetupSATDev.Text = "Setup"
		'
		'cmdSetSATGain
		'
		Me.cmdSetSATGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetSATGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSATGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetSATGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetSATGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetSATGain.Name = "cmdSetSATGain"
		Me.cmdSetSATGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSATGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetSATGain.TabIndex = 25
		Me.cmdSetSATGain.Text = "Set Gain"
		'
		'LineSATDev
		'
		Me.LineSATDev.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineSATDev.Location = New System.Drawing.Point(8, 40)
		Me.LineSATDev.Name = "LineSATDev"
		Me.LineSATDev.Size = New System.Drawing.Size(56, 1)
		Me.LineSATDev.TabIndex = 29
		'
		'frmDTMFDev
		'
		Me.frmDTMFDev.BackColor = System.Drawing.SystemColors.Control
		Me.frmDTMFDev.Controls.Add(Me.UpDownSetDTMFGain)
		Me.frmDTMFDev.Controls.Add(Me.cmdSetDTMFGain)
		Me.frmDTMFDev.Controls.Add(Me.cmdSetupDTMFDev)
		Me.frmDTMFDev.Controls.Add(Me.LineDTMFDev)
		Me.frmDTMFDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmDTMFDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmDTMFDev.Location = New System.Drawing.Point(248, 40)
		Me.frmDTMFDev.Name = "frmDTMFDev"
		Me.frmDTMFDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmDTMFDev.Size = New System.Drawing.Size(73, 97)
		Me.frmDTMFDev.TabIndex = 19
		Me.frmDTMFDev.TabStop = False
		Me.frmDTMFDev.Text = "DTMF Dev"
		'
		'UpDownSetDTMFGain
		'
		Me.UpDownSetDTMFGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetDTMFGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetDTMFGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.UpDownSetDTMFGain.Name = "UpDownSetDTMFGain"
		Me.UpDownSetDTMFGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetDTMFGain.TabIndex = 25
		Me.UpDownSetDTMFGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetDTMFGain.Value = New Decimal(New Integer() {7, 0, 0, 0})
		'
		'cmdSetDTMFGain
		'
		Me.cmdSetDTMFGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetDTMFGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDTMFGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetDTMFGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetDTMFGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetDTMFGain.Name = "cmdSetDTMFGain"
		Me.cmdSetDTMFGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDTMFGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetDTMFGain.TabIndex = 22
		Me.cmdSetDTMFGain.Text = "Set Gain"
		'
		'cmdSetupDTMFDev
		'
		Me.cmdSetupDTMFDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupDTMFDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupDTMFDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupDTMFDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupDTMFDev.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupDTMFDev.Name = "cmdSetupDTMFDev"
		Me.cmdSetupDTMFDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupDTMFDev.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupDTMFDev.TabIndex = 20
		Me.cmdSetupDTMFDev.Text = "Setup"
		'
		'LineDTMFDev
		'
		Me.LineDTMFDev.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineDTMFDev.Location = New System.Drawing.Point(8, 40)
		Me.LineDTMFDev.Name = "LineDTMFDev"
		Me.LineDTMFDev.Size = New System.Drawing.Size(56, 1)
		Me.LineDTMFDev.TabIndex = 24
		'
		'frmSTDev
		'
		Me.frmSTDev.BackColor = System.Drawing.SystemColors.Control
		Me.frmSTDev.Controls.Add(Me.UpDownSetSTGain)
		Me.frmSTDev.Controls.Add(Me.cmdSetupSTDev)
		Me.frmSTDev.Controls.Add(Me.cmdSetSTGain)
		Me.frmSTDev.Controls.Add(Me.LineSTDev)
		Me.frmSTDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSTDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSTDev.Location = New System.Drawing.Point(168, 40)
		Me.frmSTDev.Name = "frmSTDev"
		Me.frmSTDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSTDev.Size = New System.Drawing.Size(73, 97)
		Me.frmSTDev.TabIndex = 14
		Me.frmSTDev.TabStop = False
		Me.frmSTDev.Text = "ST Dev"
		'
		'UpDownSetSTGain
		'
		Me.UpDownSetSTGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetSTGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetSTGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.UpDownSetSTGain.Name = "UpDownSetSTGain"
		Me.UpDownSetSTGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetSTGain.TabIndex = 20
		Me.UpDownSetSTGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetSTGain.Value = New Decimal(New Integer() {7, 0, 0, 0})
		'
		'cmdSetupSTDev
		'
		Me.cmdSetupSTDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupSTDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupSTDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupSTDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupSTDev.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupSTDev.Name = "cmdSetupSTDev"
		Me.cmdSetupSTDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupSTDev.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupSTDev.TabIndex = 17
		Me.cmdSetupSTDev.Text = "Setup"
		'
		'cmdSetSTGain
		'
		Me.cmdSetSTGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetSTGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSTGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetSTGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetSTGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetSTGain.Name = "cmdSetSTGain"
		Me.cmdSetSTGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSTGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetSTGain.TabIndex = 15
		Me.cmdSetSTGain.Text = "Set Gain"
		'
		'LineSTDev
		'
		Me.LineSTDev.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineSTDev.Location = New System.Drawing.Point(8, 40)
		Me.LineSTDev.Name = "LineSTDev"
		Me.LineSTDev.Size = New System.Drawing.Size(56, 1)
		Me.LineSTDev.TabIndex = 19
		'
		'frmMicAudioDev
		'
		Me.frmMicAudioDev.BackColor = System.Drawing.SystemColors.Control
		Me.frmMicAudioDev.Controls.Add(Me.UpDownSetMicAudioGain)
		Me.frmMicAudioDev.Controls.Add(Me.cmdSetMicAudioGain)
		Me.frmMicAudioDev.Controls.Add(Me.cmdSetupMicAudioDev)
		Me.frmMicAudioDev.Controls.Add(Me.LineMicAudioDev)
		Me.frmMicAudioDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmMicAudioDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmMicAudioDev.Location = New System.Drawing.Point(88, 40)
		Me.frmMicAudioDev.Name = "frmMicAudioDev"
		Me.frmMicAudioDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmMicAudioDev.Size = New System.Drawing.Size(73, 97)
		Me.frmMicAudioDev.TabIndex = 9
		Me.frmMicAudioDev.TabStop = False
		Me.frmMicAudioDev.Text = "Mic Audio "
		'
		'UpDownSetMicAudioGain
		'
		Me.UpDownSetMicAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetMicAudioGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetMicAudioGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.UpDownSetMicAudioGain.Name = "UpDownSetMicAudioGain"
		Me.UpDownSetMicAudioGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetMicAudioGain.TabIndex = 15
		Me.UpDownSetMicAudioGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetMicAudioGain.Value = New Decimal(New Integer() {7, 0, 0, 0})
		'
		'cmdSetMicAudioGain
		'
		Me.cmdSetMicAudioGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetMicAudioGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetMicAudioGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetMicAudioGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetMicAudioGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetMicAudioGain.Name = "cmdSetMicAudioGain"
		Me.cmdSetMicAudioGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetMicAudioGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetMicAudioGain.TabIndex = 12
		Me.cmdSetMicAudioGain.Text = "Set Gain"
		'
		'cmdSetupMicAudioDev
		'
		Me.cmdSetupMicAudioDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupMicAudioDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupMicAudioDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupMicAudioDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupMicAudioDev.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupMicAudioDev.Name = "cmdSetupMicAudioDev"
		Me.cmdSetupMicAudioDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupMicAudioDev.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupMicAudioDev.TabIndex = 10
		Me.cmdSetupMicAudioDev.Text = "Setup"
		'
		'LineMicAudioDev
		'
		Me.LineMicAudioDev.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineMicAudioDev.Location = New System.Drawing.Point(8, 40)
		Me.LineMicAudioDev.Name = "LineMicAudioDev"
		Me.LineMicAudioDev.Size = New System.Drawing.Size(56, 1)
		Me.LineMicAudioDev.TabIndex = 14
		'
		'frmMaxDev
		'
		Me.frmMaxDev.BackColor = System.Drawing.SystemColors.Control
		Me.frmMaxDev.Controls.Add(Me.UpDownSetModGain)
		Me.frmMaxDev.Controls.Add(Me.cmdSetupMaxDev)
		Me.frmMaxDev.Controls.Add(Me.cmdSetModGain)
		Me.frmMaxDev.Controls.Add(Me.LineMaxDev)
		Me.frmMaxDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmMaxDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmMaxDev.Location = New System.Drawing.Point(8, 40)
		Me.frmMaxDev.Name = "frmMaxDev"
		Me.frmMaxDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmMaxDev.Size = New System.Drawing.Size(73, 97)
		Me.frmMaxDev.TabIndex = 4
		Me.frmMaxDev.TabStop = False
		Me.frmMaxDev.Text = "Max Dev"
		'
		'UpDownSetModGain
		'
		Me.UpDownSetModGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownSetModGain.Location = New System.Drawing.Point(16, 48)
		Me.UpDownSetModGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.UpDownSetModGain.Name = "UpDownSetModGain"
		Me.UpDownSetModGain.Size = New System.Drawing.Size(48, 20)
		Me.UpDownSetModGain.TabIndex = 10
		Me.UpDownSetModGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.UpDownSetModGain.Value = New Decimal(New Integer() {7, 0, 0, 0})
		'
		'cmdSetupMaxDev
		'
		Me.cmdSetupMaxDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetupMaxDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetupMaxDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetupMaxDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetupMaxDev.Location = New System.Drawing.Point(8, 16)
		Me.cmdSetupMaxDev.Name = "cmdSetupMaxDev"
		Me.cmdSetupMaxDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetupMaxDev.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetupMaxDev.TabIndex = 7
		Me.cmdSetupMaxDev.Text = "Setup"
		'
		'cmdSetModGain
		'
		Me.cmdSetModGain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetModGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetModGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetModGain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetModGain.Location = New System.Drawing.Point(8, 72)
		Me.cmdSetModGain.Name = "cmdSetModGain"
		Me.cmdSetModGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetModGain.Size = New System.Drawing.Size(57, 19)
		Me.cmdSetModGain.TabIndex = 5
		Me.cmdSetModGain.Text = "Set Gain"
		'
		'LineMaxDev
		'
		Me.LineMaxDev.BackColor = System.Drawing.SystemColors.WindowText
		Me.LineMaxDev.Location = New System.Drawing.Point(8, 40)
		Me.LineMaxDev.Name = "LineMaxDev"
		Me.LineMaxDev.Size = New System.Drawing.Size(56, 1)
		Me.LineMaxDev.TabIndex = 9
		'
		'txtAudioChannel
		'
		Me.txtAudioChannel.AcceptsReturn = True
		Me.txtAudioChannel.AutoSize = False
		Me.txtAudioChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtAudioChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAudioChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAudioChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAudioChannel.Location = New System.Drawing.Point(56, 16)
		Me.txtAudioChannel.MaxLength = 0
		Me.txtAudioChannel.Name = "txtAudioChannel"
		Me.txtAudioChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAudioChannel.Size = New System.Drawing.Size(44, 19)
		Me.txtAudioChannel.TabIndex = 3
		Me.txtAudioChannel.Text = "350"
		Me.txtAudioChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblAudioChannel
		'
		Me.lblAudioChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblAudioChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAudioChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAudioChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAudioChannel.Location = New System.Drawing.Point(8, 19)
		Me.lblAudioChannel.Name = "lblAudioChannel"
		Me.lblAudioChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAudioChannel.Size = New System.Drawing.Size(44, 17)
		Me.lblAudioChannel.TabIndex = 2
		Me.lblAudioChannel.Text = "Channel:"
		Me.lblAudioChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCDMATests
		'
		Me.lblCDMATests.BackColor = System.Drawing.SystemColors.Control
		Me.lblCDMATests.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCDMATests.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCDMATests.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCDMATests.Location = New System.Drawing.Point(123, 0)
		Me.lblCDMATests.Name = "lblCDMATests"
		Me.lblCDMATests.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCDMATests.Size = New System.Drawing.Size(667, 33)
		Me.lblCDMATests.TabIndex = 0
		Me.lblCDMATests.Text = "Any Test Scripts listed below set up the  RADIO ONLY for various tests.  They do no" & _
		            "t control any test equipment.   Execute the 'Setup' button to set up the radio a" & _
		            "s per 12M."
		Me.lblCDMATests.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'FormCDMA_Tests
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 530)
		Me.Controls.Add(Me.frmDSRPoll)
		Me.Controls.Add(Me.frmCEBUS)
		Me.Controls.Add(Me.frmCEModuleBus)
		Me.Controls.Add(Me.frmRTCBattVerify)
		Me.Controls.Add(Me.frmRTCVerify)
		Me.Controls.Add(Me.FrmClLpPMIN)
		Me.Controls.Add(Me.frmAudioTests)
		Me.Controls.Add(Me.lblCDMATests)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormCDMA_Tests"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.frmDSRPoll.ResumeLayout(False)
		Me.frmCEBUS.ResumeLayout(False)
		Me.frmCEModuleBus.ResumeLayout(False)
		Me.frmRTCBattVerify.ResumeLayout(False)
		Me.frmRTCVerify.ResumeLayout(False)
		Me.FrmClLpPMIN.ResumeLayout(False)
		Me.frmAudioTests.ResumeLayout(False)
		Me.frmRxMute.ResumeLayout(False)
		Me.frmRxDistortion.ResumeLayout(False)
		Me.frmRXResponse.ResumeLayout(False)
		Me.frmRXHum.ResumeLayout(False)
		Me.frmSinad.ResumeLayout(False)
		Me.frmTxMute.ResumeLayout(False)
		Me.frmTxDistortion.ResumeLayout(False)
		Me.frmTxResponse.ResumeLayout(False)
		Me.frmTxHum.ResumeLayout(False)
		Me.frmRXAudio.ResumeLayout(False)
		CType(Me.UpDownSetRXAudioGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmSATDev.ResumeLayout(False)
		CType(Me.UpDownSetSATGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmDTMFDev.ResumeLayout(False)
		CType(Me.UpDownSetDTMFGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmSTDev.ResumeLayout(False)
		CType(Me.UpDownSetSTGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmMicAudioDev.ResumeLayout(False)
		CType(Me.UpDownSetMicAudioGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmMaxDev.ResumeLayout(False)
		CType(Me.UpDownSetModGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
