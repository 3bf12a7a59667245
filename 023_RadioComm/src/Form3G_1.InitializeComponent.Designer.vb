Partial Class Form3G_1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmRQEP = New System.Windows.Forms.GroupBox
        Me.txtRQEP = New System.Windows.Forms.TextBox
        Me.cmdRQEP = New System.Windows.Forms.Button
        Me.lblRQEP = New System.Windows.Forms.Label
        Me.frmL1T_TFTS = New System.Windows.Forms.GroupBox
        Me.cmdL1T_TFTSGSM = New System.Windows.Forms.Button
        Me.cmdL1T_TFTSWCDMA = New System.Windows.Forms.Button
        Me.txtL1T_TFTSResult = New System.Windows.Forms.TextBox
        Me.txtL1T_TFTSFrameID = New System.Windows.Forms.TextBox
        Me.frmL1T_TFTSFrame = New System.Windows.Forms.GroupBox
        Me.optL1T_TFTSFrameManual = New System.Windows.Forms.RadioButton
        Me.optL1T_TFTSFrameIDPre = New System.Windows.Forms.RadioButton
        Me.txtL1T_TFTSFrameData = New System.Windows.Forms.TextBox
        Me.txtL1T_TFTSLength = New System.Windows.Forms.TextBox
        Me.lblL1T_TFTSResult = New System.Windows.Forms.Label
        Me.lblFrameID = New System.Windows.Forms.Label
        Me.lblL1T_TFTSFrameData = New System.Windows.Forms.Label
        Me.lblL1T_TFTSLength = New System.Windows.Forms.Label
        Me.frmL1T_TWRC = New System.Windows.Forms.GroupBox
        Me.cmdL1T_TWRCGSM = New System.Windows.Forms.Button
        Me.cmdL1T_TWRCWCDMA = New System.Windows.Forms.Button
        Me.txtL1T_TWRCData = New System.Windows.Forms.TextBox
        Me.txtL1T_TWRCOffset = New System.Windows.Forms.TextBox
        Me.ComboL1T_TWRC = New System.Windows.Forms.ComboBox
        Me.lblL1T_TWRCData = New System.Windows.Forms.Label
        Me.lblL1T_TWRCOffset = New System.Windows.Forms.Label
        Me.lblL1T_TWRCWriteType = New System.Windows.Forms.Label
        Me.frmL1T_TOLS = New System.Windows.Forms.GroupBox
        Me.cmdL1T_TOLSGSM = New System.Windows.Forms.Button
        Me.cmdL1T_TOLSWCDMA = New System.Windows.Forms.Button
        Me.txtL1T_TOLSState = New System.Windows.Forms.TextBox
        Me.txtL1T_TOLSSelect = New System.Windows.Forms.TextBox
        Me.lblL1T_TOLSState = New System.Windows.Forms.Label
        Me.lblL1T_TOLSSelect = New System.Windows.Forms.Label
        Me.frmL1T_TRRC = New System.Windows.Forms.GroupBox
        Me.cmdL1T_TRRCGSM = New System.Windows.Forms.Button
        Me.cmdL1T_TRRCWCDMA = New System.Windows.Forms.Button
        Me.txtL1T_TRRCResponse = New System.Windows.Forms.TextBox
        Me.txtL1T_TRRCOffset = New System.Windows.Forms.TextBox
        Me.lblL1T_TRRCResponse = New System.Windows.Forms.Label
        Me.lblL1T_TRRCOffset = New System.Windows.Forms.Label
        Me.frmL1T_THEG = New System.Windows.Forms.GroupBox
        Me.cmdL1T_THEGGSM = New System.Windows.Forms.Button
        Me.cmdL1T_THEGWCDMA = New System.Windows.Forms.Button
        Me.frmL1T_TCCT = New System.Windows.Forms.GroupBox
        Me.cmdL1T_TCCTGSM = New System.Windows.Forms.Button
        Me.cmdL1T_TCCTWCDMA = New System.Windows.Forms.Button
        Me.txtL1T_TCCT = New System.Windows.Forms.TextBox
        Me.ComboL1T_TCCT = New System.Windows.Forms.ComboBox
        Me.lblL1T_TCCTMode = New System.Windows.Forms.Label
        Me.lblL1T_TCCTData = New System.Windows.Forms.Label
        Me.frmRSSI_RSCP = New System.Windows.Forms.GroupBox
        Me.ComboRSSI_RSCP = New System.Windows.Forms.ComboBox
        Me.txtRSSI_RSCP = New System.Windows.Forms.TextBox
        Me.cmdRSSI_RSCP = New System.Windows.Forms.Button
        Me.frmGPRS_SEND = New System.Windows.Forms.GroupBox
        Me.UpDownPeak = New System.Windows.Forms.NumericUpDown
        Me.UpDownPriority = New System.Windows.Forms.NumericUpDown
        Me.UpDownRLC = New System.Windows.Forms.NumericUpDown
        Me.UpDownLLCPDU = New System.Windows.Forms.NumericUpDown
        Me.cmdGPRS_SEND = New System.Windows.Forms.Button
        Me.optLLCFrameUnack = New System.Windows.Forms.RadioButton
        Me.optLLCFrameAck = New System.Windows.Forms.RadioButton
        Me.lblPeak = New System.Windows.Forms.Label
        Me.lblPriority = New System.Windows.Forms.Label
        Me.lblRLC = New System.Windows.Forms.Label
        Me.lblLLCPDU = New System.Windows.Forms.Label
        Me.frmEGPM = New System.Windows.Forms.GroupBox
        Me.txtEGPM = New System.Windows.Forms.TextBox
        Me.cmdEGPMDisable = New System.Windows.Forms.Button
        Me.cmdEGPMEnable = New System.Windows.Forms.Button
        Me.frmGPRSLPB = New System.Windows.Forms.GroupBox
        Me.UpDownGPRSTavg = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSAlpha = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTSC = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTiming = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN7 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN6 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN5 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN4 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN3 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN2 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN1 = New System.Windows.Forms.NumericUpDown
        Me.UpDownGPRSTN0 = New System.Windows.Forms.NumericUpDown
        Me.cmdGPRSExecute = New System.Windows.Forms.Button
        Me.ComboGPRSChanMeas = New System.Windows.Forms.ComboBox
        Me.txtGPRSUplink = New System.Windows.Forms.TextBox
        Me.txtGPRSDownlink = New System.Windows.Forms.TextBox
        Me.ComboGPRSCodingScheme = New System.Windows.Forms.ComboBox
        Me.txtGPRSChannel = New System.Windows.Forms.TextBox
        Me.lblGPRSTN7 = New System.Windows.Forms.Label
        Me.lblGPRSTN6 = New System.Windows.Forms.Label
        Me.lblGPRSTN5 = New System.Windows.Forms.Label
        Me.lblGPRSTN4 = New System.Windows.Forms.Label
        Me.lblGPRSTN3 = New System.Windows.Forms.Label
        Me.lblGPRSTN2 = New System.Windows.Forms.Label
        Me.lblGPRSTN1 = New System.Windows.Forms.Label
        Me.lblGPRSTN0 = New System.Windows.Forms.Label
        Me.lblGPRSTavg = New System.Windows.Forms.Label
        Me.lblGPRSAlpha = New System.Windows.Forms.Label
        Me.lblGPRSUplink = New System.Windows.Forms.Label
        Me.lblGPRSDownlink = New System.Windows.Forms.Label
        Me.lblGPRSTiming = New System.Windows.Forms.Label
        Me.lblGPRSTSC = New System.Windows.Forms.Label
        Me.lblGPRSChannel = New System.Windows.Forms.Label
        Me.frmTLPB = New System.Windows.Forms.GroupBox
        Me.UpDownTLPB = New System.Windows.Forms.NumericUpDown
        Me.txtTLPBChannel = New System.Windows.Forms.TextBox
        Me.cmdTLPBStop = New System.Windows.Forms.Button
        Me.cmdTLPBStart = New System.Windows.Forms.Button
        Me.lblTLPBPALev = New System.Windows.Forms.Label
        Me.lblTLPBChannel = New System.Windows.Forms.Label
        Me.frmSCMP = New System.Windows.Forms.GroupBox
        Me.txtSCMPChannel = New System.Windows.Forms.TextBox
        Me.cmdSCMPStop = New System.Windows.Forms.Button
        Me.cmdSCMPInit = New System.Windows.Forms.Button
        Me.lblSCMPChannel = New System.Windows.Forms.Label
        Me.frmSmartcard = New System.Windows.Forms.GroupBox
        Me.optSmartTestUSIM = New System.Windows.Forms.RadioButton
        Me.optSmartUSIMDetect = New System.Windows.Forms.RadioButton
        Me.txtADFindex = New System.Windows.Forms.TextBox
        Me.optSmartWrite = New System.Windows.Forms.RadioButton
        Me.optSmartRead = New System.Windows.Forms.RadioButton
        Me.txtSmartRecOffset = New System.Windows.Forms.TextBox
        Me.cmdSmartExecute = New System.Windows.Forms.Button
        Me.txtSmartData = New System.Windows.Forms.TextBox
        Me.txtSmartLength = New System.Windows.Forms.TextBox
        Me.txtSmartRecNum = New System.Windows.Forms.TextBox
        Me.txtSmartFile = New System.Windows.Forms.TextBox
        Me.txtSmartID = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSmartRecordOffset = New System.Windows.Forms.Label
        Me.lblRdelemReturnData = New System.Windows.Forms.Label
        Me.lblSmartLength = New System.Windows.Forms.Label
        Me.lblSmartRecordNumber = New System.Windows.Forms.Label
        Me.lblSmartFile = New System.Windows.Forms.Label
        Me.lblSmartID = New System.Windows.Forms.Label
        Me.frmWriteDA = New System.Windows.Forms.GroupBox
        Me.cmdWriteDA = New System.Windows.Forms.Button
        Me.txtWriteDAData = New System.Windows.Forms.TextBox
        Me.comboWriteDA = New System.Windows.Forms.ComboBox
        Me.lblWriteDAData = New System.Windows.Forms.Label
        Me.frmRTCC = New System.Windows.Forms.GroupBox
        Me.lblRTCCTime = New System.Windows.Forms.Label
        Me.cmdRTCCExecute = New System.Windows.Forms.Button
        Me.txtRTCCTime = New System.Windows.Forms.TextBox
        Me.txtRTCCDay = New System.Windows.Forms.TextBox
        Me.OptRTCCGet = New System.Windows.Forms.RadioButton
        Me.OptRTCCSet = New System.Windows.Forms.RadioButton
        Me.lblRTCCDay = New System.Windows.Forms.Label
        Me.frmAD = New System.Windows.Forms.GroupBox
        Me.ComboAD = New System.Windows.Forms.ComboBox
        Me.cmdAD = New System.Windows.Forms.Button
        Me.txtADData = New System.Windows.Forms.TextBox
        Me.lblADData = New System.Windows.Forms.Label
        Me.lblADParameter = New System.Windows.Forms.Label
        Me.FrmPhase = New System.Windows.Forms.GroupBox
        Me.chkPhaseFormatting = New System.Windows.Forms.CheckBox
        Me.txtRecordNumber = New System.Windows.Forms.TextBox
        Me.comboPhase = New System.Windows.Forms.ComboBox
        Me.cmdPhaseExecute = New System.Windows.Forms.Button
        Me.optPhaseGet = New System.Windows.Forms.RadioButton
        Me.optPhaseSet = New System.Windows.Forms.RadioButton
        Me.txtPhaseData = New System.Windows.Forms.TextBox
        Me.cmdClearPhaseData = New System.Windows.Forms.Button
        Me.lblRecordNumber = New System.Windows.Forms.Label
        Me.lblPhaseParameter = New System.Windows.Forms.Label
        Me.frmCarrier = New System.Windows.Forms.GroupBox
        Me.txtCarrierDataSequence = New System.Windows.Forms.TextBox
        Me.lblCarrierDataSequence = New System.Windows.Forms.Label
        Me.ComboCarrier = New System.Windows.Forms.ComboBox
        Me.cmdCarrierOff = New System.Windows.Forms.Button
        Me.cmdCarrierOn = New System.Windows.Forms.Button
        Me.frmSetRFPower = New System.Windows.Forms.GroupBox
        Me.UpDownSET_RF_PWR = New System.Windows.Forms.NumericUpDown
        Me.cmdSetRFPower = New System.Windows.Forms.Button
        Me.lblPowerStep = New System.Windows.Forms.Label
        Me.frmRQEP.SuspendLayout()
        Me.frmL1T_TFTS.SuspendLayout()
        Me.frmL1T_TFTSFrame.SuspendLayout()
        Me.frmL1T_TWRC.SuspendLayout()
        Me.frmL1T_TOLS.SuspendLayout()
        Me.frmL1T_TRRC.SuspendLayout()
        Me.frmL1T_THEG.SuspendLayout()
        Me.frmL1T_TCCT.SuspendLayout()
        Me.frmRSSI_RSCP.SuspendLayout()
        Me.frmGPRS_SEND.SuspendLayout()
        CType(Me.UpDownPeak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownRLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLLCPDU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmEGPM.SuspendLayout()
        Me.frmGPRSLPB.SuspendLayout()
        CType(Me.UpDownGPRSTavg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTiming, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGPRSTN0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmTLPB.SuspendLayout()
        CType(Me.UpDownTLPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmSCMP.SuspendLayout()
        Me.frmSmartcard.SuspendLayout()
        Me.frmWriteDA.SuspendLayout()
        Me.frmRTCC.SuspendLayout()
        Me.frmAD.SuspendLayout()
        Me.FrmPhase.SuspendLayout()
        Me.frmCarrier.SuspendLayout()
        Me.frmSetRFPower.SuspendLayout()
        CType(Me.UpDownSET_RF_PWR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmRQEP
        '
        Me.frmRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.frmRQEP.Controls.Add(Me.txtRQEP)
        Me.frmRQEP.Controls.Add(Me.cmdRQEP)
        Me.frmRQEP.Controls.Add(Me.lblRQEP)
        Me.frmRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRQEP.Location = New System.Drawing.Point(464, 80)
        Me.frmRQEP.Name = "frmRQEP"
        Me.frmRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQEP.Size = New System.Drawing.Size(72, 81)
        Me.frmRQEP.TabIndex = 186
        Me.frmRQEP.TabStop = False
        Me.frmRQEP.Text = "RQEP"
        '
        'txtRQEP
        '
        Me.txtRQEP.AcceptsReturn = True
        Me.txtRQEP.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQEP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQEP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQEP.Location = New System.Drawing.Point(16, 56)
        Me.txtRQEP.MaxLength = 0
        Me.txtRQEP.Name = "txtRQEP"
        Me.txtRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQEP.Size = New System.Drawing.Size(41, 20)
        Me.txtRQEP.TabIndex = 188
        Me.txtRQEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdRQEP
        '
        Me.cmdRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQEP.Location = New System.Drawing.Point(8, 16)
        Me.cmdRQEP.Name = "cmdRQEP"
        Me.cmdRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQEP.Size = New System.Drawing.Size(57, 21)
        Me.cmdRQEP.TabIndex = 187
        Me.cmdRQEP.Text = "Execute"
        Me.cmdRQEP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRQEP.UseVisualStyleBackColor = False
        '
        'lblRQEP
        '
        Me.lblRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQEP.Location = New System.Drawing.Point(24, 40)
        Me.lblRQEP.Name = "lblRQEP"
        Me.lblRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQEP.Size = New System.Drawing.Size(33, 17)
        Me.lblRQEP.TabIndex = 189
        Me.lblRQEP.Text = "dBm"
        '
        'frmL1T_TFTS
        '
        Me.frmL1T_TFTS.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TFTS.Controls.Add(Me.cmdL1T_TFTSGSM)
        Me.frmL1T_TFTS.Controls.Add(Me.cmdL1T_TFTSWCDMA)
        Me.frmL1T_TFTS.Controls.Add(Me.txtL1T_TFTSResult)
        Me.frmL1T_TFTS.Controls.Add(Me.txtL1T_TFTSFrameID)
        Me.frmL1T_TFTS.Controls.Add(Me.frmL1T_TFTSFrame)
        Me.frmL1T_TFTS.Controls.Add(Me.txtL1T_TFTSFrameData)
        Me.frmL1T_TFTS.Controls.Add(Me.txtL1T_TFTSLength)
        Me.frmL1T_TFTS.Controls.Add(Me.lblL1T_TFTSResult)
        Me.frmL1T_TFTS.Controls.Add(Me.lblFrameID)
        Me.frmL1T_TFTS.Controls.Add(Me.lblL1T_TFTSFrameData)
        Me.frmL1T_TFTS.Controls.Add(Me.lblL1T_TFTSLength)
        Me.frmL1T_TFTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TFTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TFTS.Location = New System.Drawing.Point(703, 382)
        Me.frmL1T_TFTS.Name = "frmL1T_TFTS"
        Me.frmL1T_TFTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TFTS.Size = New System.Drawing.Size(201, 106)
        Me.frmL1T_TFTS.TabIndex = 161
        Me.frmL1T_TFTS.TabStop = False
        Me.frmL1T_TFTS.Text = "L1T_TFTS"
        '
        'cmdL1T_TFTSGSM
        '
        Me.cmdL1T_TFTSGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TFTSGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TFTSGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TFTSGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TFTSGSM.Location = New System.Drawing.Point(8, 38)
        Me.cmdL1T_TFTSGSM.Name = "cmdL1T_TFTSGSM"
        Me.cmdL1T_TFTSGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TFTSGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TFTSGSM.TabIndex = 174
        Me.cmdL1T_TFTSGSM.Text = "GSM"
        Me.cmdL1T_TFTSGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_TFTSWCDMA
        '
        Me.cmdL1T_TFTSWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TFTSWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TFTSWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TFTSWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TFTSWCDMA.Location = New System.Drawing.Point(8, 24)
        Me.cmdL1T_TFTSWCDMA.Name = "cmdL1T_TFTSWCDMA"
        Me.cmdL1T_TFTSWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TFTSWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TFTSWCDMA.TabIndex = 175
        Me.cmdL1T_TFTSWCDMA.Text = "WCDMA"
        Me.cmdL1T_TFTSWCDMA.UseVisualStyleBackColor = False
        '
        'txtL1T_TFTSResult
        '
        Me.txtL1T_TFTSResult.AcceptsReturn = True
        Me.txtL1T_TFTSResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TFTSResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TFTSResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TFTSResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TFTSResult.Location = New System.Drawing.Point(168, 32)
        Me.txtL1T_TFTSResult.MaxLength = 0
        Me.txtL1T_TFTSResult.Name = "txtL1T_TFTSResult"
        Me.txtL1T_TFTSResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TFTSResult.Size = New System.Drawing.Size(22, 20)
        Me.txtL1T_TFTSResult.TabIndex = 172
        Me.txtL1T_TFTSResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtL1T_TFTSFrameID
        '
        Me.txtL1T_TFTSFrameID.AcceptsReturn = True
        Me.txtL1T_TFTSFrameID.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TFTSFrameID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TFTSFrameID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TFTSFrameID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TFTSFrameID.Location = New System.Drawing.Point(16, 80)
        Me.txtL1T_TFTSFrameID.MaxLength = 0
        Me.txtL1T_TFTSFrameID.Name = "txtL1T_TFTSFrameID"
        Me.txtL1T_TFTSFrameID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TFTSFrameID.Size = New System.Drawing.Size(22, 20)
        Me.txtL1T_TFTSFrameID.TabIndex = 170
        Me.txtL1T_TFTSFrameID.Text = "00"
        Me.txtL1T_TFTSFrameID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmL1T_TFTSFrame
        '
        Me.frmL1T_TFTSFrame.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TFTSFrame.Controls.Add(Me.optL1T_TFTSFrameManual)
        Me.frmL1T_TFTSFrame.Controls.Add(Me.optL1T_TFTSFrameIDPre)
        Me.frmL1T_TFTSFrame.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TFTSFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TFTSFrame.Location = New System.Drawing.Point(72, 8)
        Me.frmL1T_TFTSFrame.Name = "frmL1T_TFTSFrame"
        Me.frmL1T_TFTSFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TFTSFrame.Size = New System.Drawing.Size(81, 54)
        Me.frmL1T_TFTSFrame.TabIndex = 166
        Me.frmL1T_TFTSFrame.TabStop = False
        Me.frmL1T_TFTSFrame.Text = "Frame ID"
        '
        'optL1T_TFTSFrameManual
        '
        Me.optL1T_TFTSFrameManual.BackColor = System.Drawing.SystemColors.Control
        Me.optL1T_TFTSFrameManual.Cursor = System.Windows.Forms.Cursors.Default
        Me.optL1T_TFTSFrameManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optL1T_TFTSFrameManual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optL1T_TFTSFrameManual.Location = New System.Drawing.Point(4, 30)
        Me.optL1T_TFTSFrameManual.Name = "optL1T_TFTSFrameManual"
        Me.optL1T_TFTSFrameManual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optL1T_TFTSFrameManual.Size = New System.Drawing.Size(74, 17)
        Me.optL1T_TFTSFrameManual.TabIndex = 168
        Me.optL1T_TFTSFrameManual.TabStop = True
        Me.optL1T_TFTSFrameManual.Text = "Manual"
        Me.optL1T_TFTSFrameManual.UseVisualStyleBackColor = False
        '
        'optL1T_TFTSFrameIDPre
        '
        Me.optL1T_TFTSFrameIDPre.BackColor = System.Drawing.SystemColors.Control
        Me.optL1T_TFTSFrameIDPre.Checked = True
        Me.optL1T_TFTSFrameIDPre.Cursor = System.Windows.Forms.Cursors.Default
        Me.optL1T_TFTSFrameIDPre.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optL1T_TFTSFrameIDPre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optL1T_TFTSFrameIDPre.Location = New System.Drawing.Point(4, 14)
        Me.optL1T_TFTSFrameIDPre.Name = "optL1T_TFTSFrameIDPre"
        Me.optL1T_TFTSFrameIDPre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optL1T_TFTSFrameIDPre.Size = New System.Drawing.Size(74, 17)
        Me.optL1T_TFTSFrameIDPre.TabIndex = 167
        Me.optL1T_TFTSFrameIDPre.TabStop = True
        Me.optL1T_TFTSFrameIDPre.Text = "Predefined"
        Me.optL1T_TFTSFrameIDPre.UseVisualStyleBackColor = False
        '
        'txtL1T_TFTSFrameData
        '
        Me.txtL1T_TFTSFrameData.AcceptsReturn = True
        Me.txtL1T_TFTSFrameData.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TFTSFrameData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TFTSFrameData.Enabled = False
        Me.txtL1T_TFTSFrameData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TFTSFrameData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TFTSFrameData.Location = New System.Drawing.Point(112, 80)
        Me.txtL1T_TFTSFrameData.MaxLength = 0
        Me.txtL1T_TFTSFrameData.Name = "txtL1T_TFTSFrameData"
        Me.txtL1T_TFTSFrameData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TFTSFrameData.Size = New System.Drawing.Size(65, 20)
        Me.txtL1T_TFTSFrameData.TabIndex = 164
        '
        'txtL1T_TFTSLength
        '
        Me.txtL1T_TFTSLength.AcceptsReturn = True
        Me.txtL1T_TFTSLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TFTSLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TFTSLength.Enabled = False
        Me.txtL1T_TFTSLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TFTSLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TFTSLength.Location = New System.Drawing.Point(72, 80)
        Me.txtL1T_TFTSLength.MaxLength = 0
        Me.txtL1T_TFTSLength.Name = "txtL1T_TFTSLength"
        Me.txtL1T_TFTSLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TFTSLength.Size = New System.Drawing.Size(22, 20)
        Me.txtL1T_TFTSLength.TabIndex = 162
        Me.txtL1T_TFTSLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblL1T_TFTSResult
        '
        Me.lblL1T_TFTSResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TFTSResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TFTSResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TFTSResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TFTSResult.Location = New System.Drawing.Point(155, 16)
        Me.lblL1T_TFTSResult.Name = "lblL1T_TFTSResult"
        Me.lblL1T_TFTSResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TFTSResult.Size = New System.Drawing.Size(37, 17)
        Me.lblL1T_TFTSResult.TabIndex = 173
        Me.lblL1T_TFTSResult.Text = "Result"
        '
        'lblFrameID
        '
        Me.lblFrameID.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrameID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrameID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrameID.Location = New System.Drawing.Point(8, 64)
        Me.lblFrameID.Name = "lblFrameID"
        Me.lblFrameID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrameID.Size = New System.Drawing.Size(49, 17)
        Me.lblFrameID.TabIndex = 171
        Me.lblFrameID.Text = "Frame ID"
        '
        'lblL1T_TFTSFrameData
        '
        Me.lblL1T_TFTSFrameData.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TFTSFrameData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TFTSFrameData.Enabled = False
        Me.lblL1T_TFTSFrameData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TFTSFrameData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TFTSFrameData.Location = New System.Drawing.Point(112, 64)
        Me.lblL1T_TFTSFrameData.Name = "lblL1T_TFTSFrameData"
        Me.lblL1T_TFTSFrameData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TFTSFrameData.Size = New System.Drawing.Size(57, 17)
        Me.lblL1T_TFTSFrameData.TabIndex = 165
        Me.lblL1T_TFTSFrameData.Text = "Frame Data"
        '
        'lblL1T_TFTSLength
        '
        Me.lblL1T_TFTSLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TFTSLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TFTSLength.Enabled = False
        Me.lblL1T_TFTSLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TFTSLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TFTSLength.Location = New System.Drawing.Point(64, 64)
        Me.lblL1T_TFTSLength.Name = "lblL1T_TFTSLength"
        Me.lblL1T_TFTSLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TFTSLength.Size = New System.Drawing.Size(40, 17)
        Me.lblL1T_TFTSLength.TabIndex = 163
        Me.lblL1T_TFTSLength.Text = "Length"
        '
        'frmL1T_TWRC
        '
        Me.frmL1T_TWRC.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TWRC.Controls.Add(Me.cmdL1T_TWRCGSM)
        Me.frmL1T_TWRC.Controls.Add(Me.cmdL1T_TWRCWCDMA)
        Me.frmL1T_TWRC.Controls.Add(Me.txtL1T_TWRCData)
        Me.frmL1T_TWRC.Controls.Add(Me.txtL1T_TWRCOffset)
        Me.frmL1T_TWRC.Controls.Add(Me.ComboL1T_TWRC)
        Me.frmL1T_TWRC.Controls.Add(Me.lblL1T_TWRCData)
        Me.frmL1T_TWRC.Controls.Add(Me.lblL1T_TWRCOffset)
        Me.frmL1T_TWRC.Controls.Add(Me.lblL1T_TWRCWriteType)
        Me.frmL1T_TWRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TWRC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TWRC.Location = New System.Drawing.Point(620, 304)
        Me.frmL1T_TWRC.Name = "frmL1T_TWRC"
        Me.frmL1T_TWRC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TWRC.Size = New System.Drawing.Size(80, 169)
        Me.frmL1T_TWRC.TabIndex = 153
        Me.frmL1T_TWRC.TabStop = False
        Me.frmL1T_TWRC.Text = "L1T_TWRC"
        '
        'cmdL1T_TWRCGSM
        '
        Me.cmdL1T_TWRCGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TWRCGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TWRCGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TWRCGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TWRCGSM.Location = New System.Drawing.Point(8, 30)
        Me.cmdL1T_TWRCGSM.Name = "cmdL1T_TWRCGSM"
        Me.cmdL1T_TWRCGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TWRCGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TWRCGSM.TabIndex = 177
        Me.cmdL1T_TWRCGSM.Text = "GSM"
        Me.cmdL1T_TWRCGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_TWRCWCDMA
        '
        Me.cmdL1T_TWRCWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TWRCWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TWRCWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TWRCWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TWRCWCDMA.Location = New System.Drawing.Point(8, 16)
        Me.cmdL1T_TWRCWCDMA.Name = "cmdL1T_TWRCWCDMA"
        Me.cmdL1T_TWRCWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TWRCWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TWRCWCDMA.TabIndex = 176
        Me.cmdL1T_TWRCWCDMA.Text = "WCDMA"
        Me.cmdL1T_TWRCWCDMA.UseVisualStyleBackColor = False
        '
        'txtL1T_TWRCData
        '
        Me.txtL1T_TWRCData.AcceptsReturn = True
        Me.txtL1T_TWRCData.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TWRCData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TWRCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TWRCData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TWRCData.Location = New System.Drawing.Point(16, 142)
        Me.txtL1T_TWRCData.MaxLength = 4
        Me.txtL1T_TWRCData.Name = "txtL1T_TWRCData"
        Me.txtL1T_TWRCData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TWRCData.Size = New System.Drawing.Size(33, 20)
        Me.txtL1T_TWRCData.TabIndex = 159
        Me.txtL1T_TWRCData.Text = "0000"
        '
        'txtL1T_TWRCOffset
        '
        Me.txtL1T_TWRCOffset.AcceptsReturn = True
        Me.txtL1T_TWRCOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TWRCOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TWRCOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TWRCOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TWRCOffset.Location = New System.Drawing.Point(16, 108)
        Me.txtL1T_TWRCOffset.MaxLength = 4
        Me.txtL1T_TWRCOffset.Name = "txtL1T_TWRCOffset"
        Me.txtL1T_TWRCOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TWRCOffset.Size = New System.Drawing.Size(33, 20)
        Me.txtL1T_TWRCOffset.TabIndex = 158
        Me.txtL1T_TWRCOffset.Text = "0000"
        '
        'ComboL1T_TWRC
        '
        Me.ComboL1T_TWRC.BackColor = System.Drawing.SystemColors.Window
        Me.ComboL1T_TWRC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboL1T_TWRC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboL1T_TWRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboL1T_TWRC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboL1T_TWRC.Items.AddRange(New Object() {"00 - AND", "01 - OR", "02 - Replace"})
        Me.ComboL1T_TWRC.Location = New System.Drawing.Point(8, 72)
        Me.ComboL1T_TWRC.Name = "ComboL1T_TWRC"
        Me.ComboL1T_TWRC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboL1T_TWRC.Size = New System.Drawing.Size(65, 21)
        Me.ComboL1T_TWRC.TabIndex = 154
        '
        'lblL1T_TWRCData
        '
        Me.lblL1T_TWRCData.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TWRCData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TWRCData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TWRCData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TWRCData.Location = New System.Drawing.Point(16, 128)
        Me.lblL1T_TWRCData.Name = "lblL1T_TWRCData"
        Me.lblL1T_TWRCData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TWRCData.Size = New System.Drawing.Size(33, 17)
        Me.lblL1T_TWRCData.TabIndex = 160
        Me.lblL1T_TWRCData.Text = "Data"
        '
        'lblL1T_TWRCOffset
        '
        Me.lblL1T_TWRCOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TWRCOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TWRCOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TWRCOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TWRCOffset.Location = New System.Drawing.Point(16, 96)
        Me.lblL1T_TWRCOffset.Name = "lblL1T_TWRCOffset"
        Me.lblL1T_TWRCOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TWRCOffset.Size = New System.Drawing.Size(41, 17)
        Me.lblL1T_TWRCOffset.TabIndex = 157
        Me.lblL1T_TWRCOffset.Text = "Reg Off."
        '
        'lblL1T_TWRCWriteType
        '
        Me.lblL1T_TWRCWriteType.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TWRCWriteType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TWRCWriteType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TWRCWriteType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TWRCWriteType.Location = New System.Drawing.Point(8, 56)
        Me.lblL1T_TWRCWriteType.Name = "lblL1T_TWRCWriteType"
        Me.lblL1T_TWRCWriteType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TWRCWriteType.Size = New System.Drawing.Size(57, 17)
        Me.lblL1T_TWRCWriteType.TabIndex = 156
        Me.lblL1T_TWRCWriteType.Text = "Write Type"
        '
        'frmL1T_TOLS
        '
        Me.frmL1T_TOLS.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TOLS.Controls.Add(Me.cmdL1T_TOLSGSM)
        Me.frmL1T_TOLS.Controls.Add(Me.cmdL1T_TOLSWCDMA)
        Me.frmL1T_TOLS.Controls.Add(Me.txtL1T_TOLSState)
        Me.frmL1T_TOLS.Controls.Add(Me.txtL1T_TOLSSelect)
        Me.frmL1T_TOLS.Controls.Add(Me.lblL1T_TOLSState)
        Me.frmL1T_TOLS.Controls.Add(Me.lblL1T_TOLSSelect)
        Me.frmL1T_TOLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TOLS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TOLS.Location = New System.Drawing.Point(703, 304)
        Me.frmL1T_TOLS.Name = "frmL1T_TOLS"
        Me.frmL1T_TOLS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TOLS.Size = New System.Drawing.Size(209, 77)
        Me.frmL1T_TOLS.TabIndex = 148
        Me.frmL1T_TOLS.TabStop = False
        Me.frmL1T_TOLS.Text = "L1T_TOLS"
        '
        'cmdL1T_TOLSGSM
        '
        Me.cmdL1T_TOLSGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TOLSGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TOLSGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TOLSGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TOLSGSM.Location = New System.Drawing.Point(16, 30)
        Me.cmdL1T_TOLSGSM.Name = "cmdL1T_TOLSGSM"
        Me.cmdL1T_TOLSGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TOLSGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TOLSGSM.TabIndex = 181
        Me.cmdL1T_TOLSGSM.Text = "GSM"
        Me.cmdL1T_TOLSGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_TOLSWCDMA
        '
        Me.cmdL1T_TOLSWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TOLSWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TOLSWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TOLSWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TOLSWCDMA.Location = New System.Drawing.Point(16, 16)
        Me.cmdL1T_TOLSWCDMA.Name = "cmdL1T_TOLSWCDMA"
        Me.cmdL1T_TOLSWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TOLSWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TOLSWCDMA.TabIndex = 180
        Me.cmdL1T_TOLSWCDMA.Text = "WCDMA"
        Me.cmdL1T_TOLSWCDMA.UseVisualStyleBackColor = False
        '
        'txtL1T_TOLSState
        '
        Me.txtL1T_TOLSState.AcceptsReturn = True
        Me.txtL1T_TOLSState.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TOLSState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TOLSState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TOLSState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TOLSState.Location = New System.Drawing.Point(96, 52)
        Me.txtL1T_TOLSState.MaxLength = 16
        Me.txtL1T_TOLSState.Name = "txtL1T_TOLSState"
        Me.txtL1T_TOLSState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TOLSState.Size = New System.Drawing.Size(105, 20)
        Me.txtL1T_TOLSState.TabIndex = 150
        Me.txtL1T_TOLSState.Text = "0000000000000000"
        Me.txtL1T_TOLSState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtL1T_TOLSSelect
        '
        Me.txtL1T_TOLSSelect.AcceptsReturn = True
        Me.txtL1T_TOLSSelect.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TOLSSelect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TOLSSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TOLSSelect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TOLSSelect.Location = New System.Drawing.Point(96, 24)
        Me.txtL1T_TOLSSelect.MaxLength = 16
        Me.txtL1T_TOLSSelect.Name = "txtL1T_TOLSSelect"
        Me.txtL1T_TOLSSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TOLSSelect.Size = New System.Drawing.Size(104, 20)
        Me.txtL1T_TOLSSelect.TabIndex = 149
        Me.txtL1T_TOLSSelect.Text = "0000000000000000"
        Me.txtL1T_TOLSSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblL1T_TOLSState
        '
        Me.lblL1T_TOLSState.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TOLSState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TOLSState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TOLSState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TOLSState.Location = New System.Drawing.Point(8, 56)
        Me.lblL1T_TOLSState.Name = "lblL1T_TOLSState"
        Me.lblL1T_TOLSState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TOLSState.Size = New System.Drawing.Size(89, 17)
        Me.lblL1T_TOLSState.TabIndex = 152
        Me.lblL1T_TOLSState.Text = "Signal State Mask"
        '
        'lblL1T_TOLSSelect
        '
        Me.lblL1T_TOLSSelect.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TOLSSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TOLSSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TOLSSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TOLSSelect.Location = New System.Drawing.Point(96, 8)
        Me.lblL1T_TOLSSelect.Name = "lblL1T_TOLSSelect"
        Me.lblL1T_TOLSSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TOLSSelect.Size = New System.Drawing.Size(97, 17)
        Me.lblL1T_TOLSSelect.TabIndex = 151
        Me.lblL1T_TOLSSelect.Text = "Signal Select Mask"
        '
        'frmL1T_TRRC
        '
        Me.frmL1T_TRRC.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TRRC.Controls.Add(Me.cmdL1T_TRRCGSM)
        Me.frmL1T_TRRC.Controls.Add(Me.cmdL1T_TRRCWCDMA)
        Me.frmL1T_TRRC.Controls.Add(Me.txtL1T_TRRCResponse)
        Me.frmL1T_TRRC.Controls.Add(Me.txtL1T_TRRCOffset)
        Me.frmL1T_TRRC.Controls.Add(Me.lblL1T_TRRCResponse)
        Me.frmL1T_TRRC.Controls.Add(Me.lblL1T_TRRCOffset)
        Me.frmL1T_TRRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TRRC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TRRC.Location = New System.Drawing.Point(794, 215)
        Me.frmL1T_TRRC.Name = "frmL1T_TRRC"
        Me.frmL1T_TRRC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TRRC.Size = New System.Drawing.Size(97, 90)
        Me.frmL1T_TRRC.TabIndex = 143
        Me.frmL1T_TRRC.TabStop = False
        Me.frmL1T_TRRC.Text = "L1T_TRRC"
        '
        'cmdL1T_TRRCGSM
        '
        Me.cmdL1T_TRRCGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TRRCGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TRRCGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TRRCGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TRRCGSM.Location = New System.Drawing.Point(8, 30)
        Me.cmdL1T_TRRCGSM.Name = "cmdL1T_TRRCGSM"
        Me.cmdL1T_TRRCGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TRRCGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TRRCGSM.TabIndex = 183
        Me.cmdL1T_TRRCGSM.Text = "GSM"
        Me.cmdL1T_TRRCGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_TRRCWCDMA
        '
        Me.cmdL1T_TRRCWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TRRCWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TRRCWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TRRCWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TRRCWCDMA.Location = New System.Drawing.Point(8, 16)
        Me.cmdL1T_TRRCWCDMA.Name = "cmdL1T_TRRCWCDMA"
        Me.cmdL1T_TRRCWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TRRCWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TRRCWCDMA.TabIndex = 182
        Me.cmdL1T_TRRCWCDMA.Text = "WCDMA"
        Me.cmdL1T_TRRCWCDMA.UseVisualStyleBackColor = False
        '
        'txtL1T_TRRCResponse
        '
        Me.txtL1T_TRRCResponse.AcceptsReturn = True
        Me.txtL1T_TRRCResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TRRCResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TRRCResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TRRCResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TRRCResponse.Location = New System.Drawing.Point(56, 64)
        Me.txtL1T_TRRCResponse.MaxLength = 0
        Me.txtL1T_TRRCResponse.Name = "txtL1T_TRRCResponse"
        Me.txtL1T_TRRCResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TRRCResponse.Size = New System.Drawing.Size(33, 20)
        Me.txtL1T_TRRCResponse.TabIndex = 145
        '
        'txtL1T_TRRCOffset
        '
        Me.txtL1T_TRRCOffset.AcceptsReturn = True
        Me.txtL1T_TRRCOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TRRCOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TRRCOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TRRCOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TRRCOffset.Location = New System.Drawing.Point(8, 64)
        Me.txtL1T_TRRCOffset.MaxLength = 4
        Me.txtL1T_TRRCOffset.Name = "txtL1T_TRRCOffset"
        Me.txtL1T_TRRCOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TRRCOffset.Size = New System.Drawing.Size(33, 20)
        Me.txtL1T_TRRCOffset.TabIndex = 144
        Me.txtL1T_TRRCOffset.Text = "0000"
        '
        'lblL1T_TRRCResponse
        '
        Me.lblL1T_TRRCResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TRRCResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TRRCResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TRRCResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TRRCResponse.Location = New System.Drawing.Point(56, 50)
        Me.lblL1T_TRRCResponse.Name = "lblL1T_TRRCResponse"
        Me.lblL1T_TRRCResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TRRCResponse.Size = New System.Drawing.Size(33, 17)
        Me.lblL1T_TRRCResponse.TabIndex = 147
        Me.lblL1T_TRRCResponse.Text = "Result"
        '
        'lblL1T_TRRCOffset
        '
        Me.lblL1T_TRRCOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TRRCOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TRRCOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TRRCOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TRRCOffset.Location = New System.Drawing.Point(8, 50)
        Me.lblL1T_TRRCOffset.Name = "lblL1T_TRRCOffset"
        Me.lblL1T_TRRCOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TRRCOffset.Size = New System.Drawing.Size(41, 17)
        Me.lblL1T_TRRCOffset.TabIndex = 146
        Me.lblL1T_TRRCOffset.Text = "Reg Off."
        '
        'frmL1T_THEG
        '
        Me.frmL1T_THEG.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_THEG.Controls.Add(Me.cmdL1T_THEGGSM)
        Me.frmL1T_THEG.Controls.Add(Me.cmdL1T_THEGWCDMA)
        Me.frmL1T_THEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_THEG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_THEG.Location = New System.Drawing.Point(529, 422)
        Me.frmL1T_THEG.Name = "frmL1T_THEG"
        Me.frmL1T_THEG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_THEG.Size = New System.Drawing.Size(89, 52)
        Me.frmL1T_THEG.TabIndex = 141
        Me.frmL1T_THEG.TabStop = False
        Me.frmL1T_THEG.Text = "L1T_THEG"
        '
        'cmdL1T_THEGGSM
        '
        Me.cmdL1T_THEGGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_THEGGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_THEGGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_THEGGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_THEGGSM.Location = New System.Drawing.Point(16, 30)
        Me.cmdL1T_THEGGSM.Name = "cmdL1T_THEGGSM"
        Me.cmdL1T_THEGGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_THEGGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_THEGGSM.TabIndex = 169
        Me.cmdL1T_THEGGSM.Text = "GSM"
        Me.cmdL1T_THEGGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_THEGWCDMA
        '
        Me.cmdL1T_THEGWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_THEGWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_THEGWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_THEGWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_THEGWCDMA.Location = New System.Drawing.Point(16, 16)
        Me.cmdL1T_THEGWCDMA.Name = "cmdL1T_THEGWCDMA"
        Me.cmdL1T_THEGWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_THEGWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_THEGWCDMA.TabIndex = 142
        Me.cmdL1T_THEGWCDMA.Text = "WCDMA"
        Me.cmdL1T_THEGWCDMA.UseVisualStyleBackColor = False
        '
        'frmL1T_TCCT
        '
        Me.frmL1T_TCCT.BackColor = System.Drawing.SystemColors.Control
        Me.frmL1T_TCCT.Controls.Add(Me.cmdL1T_TCCTGSM)
        Me.frmL1T_TCCT.Controls.Add(Me.cmdL1T_TCCTWCDMA)
        Me.frmL1T_TCCT.Controls.Add(Me.txtL1T_TCCT)
        Me.frmL1T_TCCT.Controls.Add(Me.ComboL1T_TCCT)
        Me.frmL1T_TCCT.Controls.Add(Me.lblL1T_TCCTMode)
        Me.frmL1T_TCCT.Controls.Add(Me.lblL1T_TCCTData)
        Me.frmL1T_TCCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmL1T_TCCT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmL1T_TCCT.Location = New System.Drawing.Point(529, 304)
        Me.frmL1T_TCCT.Name = "frmL1T_TCCT"
        Me.frmL1T_TCCT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmL1T_TCCT.Size = New System.Drawing.Size(89, 112)
        Me.frmL1T_TCCT.TabIndex = 137
        Me.frmL1T_TCCT.TabStop = False
        Me.frmL1T_TCCT.Text = "L1T_TCCT"
        '
        'cmdL1T_TCCTGSM
        '
        Me.cmdL1T_TCCTGSM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TCCTGSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TCCTGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TCCTGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TCCTGSM.Location = New System.Drawing.Point(16, 30)
        Me.cmdL1T_TCCTGSM.Name = "cmdL1T_TCCTGSM"
        Me.cmdL1T_TCCTGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TCCTGSM.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TCCTGSM.TabIndex = 179
        Me.cmdL1T_TCCTGSM.Text = "GSM"
        Me.cmdL1T_TCCTGSM.UseVisualStyleBackColor = False
        '
        'cmdL1T_TCCTWCDMA
        '
        Me.cmdL1T_TCCTWCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdL1T_TCCTWCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdL1T_TCCTWCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdL1T_TCCTWCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdL1T_TCCTWCDMA.Location = New System.Drawing.Point(16, 16)
        Me.cmdL1T_TCCTWCDMA.Name = "cmdL1T_TCCTWCDMA"
        Me.cmdL1T_TCCTWCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdL1T_TCCTWCDMA.Size = New System.Drawing.Size(57, 15)
        Me.cmdL1T_TCCTWCDMA.TabIndex = 178
        Me.cmdL1T_TCCTWCDMA.Text = "WCDMA"
        Me.cmdL1T_TCCTWCDMA.UseVisualStyleBackColor = False
        '
        'txtL1T_TCCT
        '
        Me.txtL1T_TCCT.AcceptsReturn = True
        Me.txtL1T_TCCT.BackColor = System.Drawing.SystemColors.Window
        Me.txtL1T_TCCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL1T_TCCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL1T_TCCT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL1T_TCCT.Location = New System.Drawing.Point(48, 88)
        Me.txtL1T_TCCT.MaxLength = 4
        Me.txtL1T_TCCT.Name = "txtL1T_TCCT"
        Me.txtL1T_TCCT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL1T_TCCT.Size = New System.Drawing.Size(33, 20)
        Me.txtL1T_TCCT.TabIndex = 139
        Me.txtL1T_TCCT.Text = "0000"
        Me.txtL1T_TCCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboL1T_TCCT
        '
        Me.ComboL1T_TCCT.BackColor = System.Drawing.SystemColors.Window
        Me.ComboL1T_TCCT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboL1T_TCCT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboL1T_TCCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboL1T_TCCT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboL1T_TCCT.Items.AddRange(New Object() {"00 - Asynch", "01 - Inc. CFI", "02 - Dec. CFI", "03 - Upd. CFI", "04 - Upd. RFI", "05 - Upd. UDT", "06 - Upd. @ Evnt", "07 - Early Upd."})
        Me.ComboL1T_TCCT.Location = New System.Drawing.Point(8, 64)
        Me.ComboL1T_TCCT.Name = "ComboL1T_TCCT"
        Me.ComboL1T_TCCT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboL1T_TCCT.Size = New System.Drawing.Size(73, 21)
        Me.ComboL1T_TCCT.TabIndex = 138
        '
        'lblL1T_TCCTMode
        '
        Me.lblL1T_TCCTMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TCCTMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TCCTMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TCCTMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TCCTMode.Location = New System.Drawing.Point(8, 48)
        Me.lblL1T_TCCTMode.Name = "lblL1T_TCCTMode"
        Me.lblL1T_TCCTMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TCCTMode.Size = New System.Drawing.Size(65, 17)
        Me.lblL1T_TCCTMode.TabIndex = 155
        Me.lblL1T_TCCTMode.Text = "Mode"
        '
        'lblL1T_TCCTData
        '
        Me.lblL1T_TCCTData.BackColor = System.Drawing.SystemColors.Control
        Me.lblL1T_TCCTData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL1T_TCCTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1T_TCCTData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL1T_TCCTData.Location = New System.Drawing.Point(16, 88)
        Me.lblL1T_TCCTData.Name = "lblL1T_TCCTData"
        Me.lblL1T_TCCTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL1T_TCCTData.Size = New System.Drawing.Size(33, 17)
        Me.lblL1T_TCCTData.TabIndex = 140
        Me.lblL1T_TCCTData.Text = "Data:"
        '
        'frmRSSI_RSCP
        '
        Me.frmRSSI_RSCP.BackColor = System.Drawing.SystemColors.Control
        Me.frmRSSI_RSCP.Controls.Add(Me.ComboRSSI_RSCP)
        Me.frmRSSI_RSCP.Controls.Add(Me.txtRSSI_RSCP)
        Me.frmRSSI_RSCP.Controls.Add(Me.cmdRSSI_RSCP)
        Me.frmRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRSSI_RSCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRSSI_RSCP.Location = New System.Drawing.Point(408, 0)
        Me.frmRSSI_RSCP.Name = "frmRSSI_RSCP"
        Me.frmRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRSSI_RSCP.Size = New System.Drawing.Size(129, 68)
        Me.frmRSSI_RSCP.TabIndex = 133
        Me.frmRSSI_RSCP.TabStop = False
        Me.frmRSSI_RSCP.Text = "RSSI_RSCP"
        '
        'ComboRSSI_RSCP
        '
        Me.ComboRSSI_RSCP.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRSSI_RSCP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRSSI_RSCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRSSI_RSCP.Items.AddRange(New Object() {"00 - RSSI_RAW", "01 - RSSI_COMP", "02 - RSCP", "FF - ALL"})
        Me.ComboRSSI_RSCP.Location = New System.Drawing.Point(4, 14)
        Me.ComboRSSI_RSCP.Name = "ComboRSSI_RSCP"
        Me.ComboRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRSSI_RSCP.Size = New System.Drawing.Size(117, 21)
        Me.ComboRSSI_RSCP.TabIndex = 136
        '
        'txtRSSI_RSCP
        '
        Me.txtRSSI_RSCP.AcceptsReturn = True
        Me.txtRSSI_RSCP.BackColor = System.Drawing.SystemColors.Window
        Me.txtRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSSI_RSCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRSSI_RSCP.Location = New System.Drawing.Point(4, 40)
        Me.txtRSSI_RSCP.MaxLength = 0
        Me.txtRSSI_RSCP.Name = "txtRSSI_RSCP"
        Me.txtRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRSSI_RSCP.Size = New System.Drawing.Size(81, 20)
        Me.txtRSSI_RSCP.TabIndex = 135
        '
        'cmdRSSI_RSCP
        '
        Me.cmdRSSI_RSCP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRSSI_RSCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRSSI_RSCP.Location = New System.Drawing.Point(87, 40)
        Me.cmdRSSI_RSCP.Name = "cmdRSSI_RSCP"
        Me.cmdRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRSSI_RSCP.Size = New System.Drawing.Size(37, 21)
        Me.cmdRSSI_RSCP.TabIndex = 134
        Me.cmdRSSI_RSCP.Text = "Get"
        Me.cmdRSSI_RSCP.UseVisualStyleBackColor = False
        '
        'frmGPRS_SEND
        '
        Me.frmGPRS_SEND.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPRS_SEND.Controls.Add(Me.UpDownPeak)
        Me.frmGPRS_SEND.Controls.Add(Me.UpDownPriority)
        Me.frmGPRS_SEND.Controls.Add(Me.UpDownRLC)
        Me.frmGPRS_SEND.Controls.Add(Me.UpDownLLCPDU)
        Me.frmGPRS_SEND.Controls.Add(Me.cmdGPRS_SEND)
        Me.frmGPRS_SEND.Controls.Add(Me.optLLCFrameUnack)
        Me.frmGPRS_SEND.Controls.Add(Me.optLLCFrameAck)
        Me.frmGPRS_SEND.Controls.Add(Me.lblPeak)
        Me.frmGPRS_SEND.Controls.Add(Me.lblPriority)
        Me.frmGPRS_SEND.Controls.Add(Me.lblRLC)
        Me.frmGPRS_SEND.Controls.Add(Me.lblLLCPDU)
        Me.frmGPRS_SEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPRS_SEND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPRS_SEND.Location = New System.Drawing.Point(784, 0)
        Me.frmGPRS_SEND.Name = "frmGPRS_SEND"
        Me.frmGPRS_SEND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPRS_SEND.Size = New System.Drawing.Size(129, 153)
        Me.frmGPRS_SEND.TabIndex = 117
        Me.frmGPRS_SEND.TabStop = False
        Me.frmGPRS_SEND.Text = "GPRS_SEND"
        '
        'UpDownPeak
        '
        Me.UpDownPeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownPeak.Location = New System.Drawing.Point(8, 128)
        Me.UpDownPeak.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.UpDownPeak.Name = "UpDownPeak"
        Me.UpDownPeak.Size = New System.Drawing.Size(48, 20)
        Me.UpDownPeak.TabIndex = 136
        Me.UpDownPeak.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownPriority
        '
        Me.UpDownPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownPriority.Location = New System.Drawing.Point(8, 104)
        Me.UpDownPriority.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.UpDownPriority.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownPriority.Name = "UpDownPriority"
        Me.UpDownPriority.Size = New System.Drawing.Size(48, 20)
        Me.UpDownPriority.TabIndex = 135
        Me.UpDownPriority.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownPriority.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpDownRLC
        '
        Me.UpDownRLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownRLC.Location = New System.Drawing.Point(8, 80)
        Me.UpDownRLC.Maximum = New Decimal(New Integer() {1530, 0, 0, 0})
        Me.UpDownRLC.Name = "UpDownRLC"
        Me.UpDownRLC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownRLC.TabIndex = 134
        Me.UpDownRLC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownLLCPDU
        '
        Me.UpDownLLCPDU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownLLCPDU.Location = New System.Drawing.Point(8, 56)
        Me.UpDownLLCPDU.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownLLCPDU.Name = "UpDownLLCPDU"
        Me.UpDownLLCPDU.Size = New System.Drawing.Size(48, 20)
        Me.UpDownLLCPDU.TabIndex = 133
        Me.UpDownLLCPDU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGPRS_SEND
        '
        Me.cmdGPRS_SEND.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPRS_SEND.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPRS_SEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPRS_SEND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPRS_SEND.Location = New System.Drawing.Point(80, 16)
        Me.cmdGPRS_SEND.Name = "cmdGPRS_SEND"
        Me.cmdGPRS_SEND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPRS_SEND.Size = New System.Drawing.Size(33, 21)
        Me.cmdGPRS_SEND.TabIndex = 132
        Me.cmdGPRS_SEND.Text = "Set"
        Me.cmdGPRS_SEND.UseVisualStyleBackColor = False
        '
        'optLLCFrameUnack
        '
        Me.optLLCFrameUnack.BackColor = System.Drawing.SystemColors.Control
        Me.optLLCFrameUnack.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLLCFrameUnack.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLLCFrameUnack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLLCFrameUnack.Location = New System.Drawing.Point(4, 32)
        Me.optLLCFrameUnack.Name = "optLLCFrameUnack"
        Me.optLLCFrameUnack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLLCFrameUnack.Size = New System.Drawing.Size(83, 17)
        Me.optLLCFrameUnack.TabIndex = 119
        Me.optLLCFrameUnack.TabStop = True
        Me.optLLCFrameUnack.Text = "LLC UNACK"
        Me.optLLCFrameUnack.UseVisualStyleBackColor = False
        '
        'optLLCFrameAck
        '
        Me.optLLCFrameAck.BackColor = System.Drawing.SystemColors.Control
        Me.optLLCFrameAck.Checked = True
        Me.optLLCFrameAck.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLLCFrameAck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLLCFrameAck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLLCFrameAck.Location = New System.Drawing.Point(4, 16)
        Me.optLLCFrameAck.Name = "optLLCFrameAck"
        Me.optLLCFrameAck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLLCFrameAck.Size = New System.Drawing.Size(73, 17)
        Me.optLLCFrameAck.TabIndex = 118
        Me.optLLCFrameAck.TabStop = True
        Me.optLLCFrameAck.Text = "LLC ACK"
        Me.optLLCFrameAck.UseVisualStyleBackColor = False
        '
        'lblPeak
        '
        Me.lblPeak.BackColor = System.Drawing.SystemColors.Control
        Me.lblPeak.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeak.Location = New System.Drawing.Point(58, 124)
        Me.lblPeak.Name = "lblPeak"
        Me.lblPeak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeak.Size = New System.Drawing.Size(57, 25)
        Me.lblPeak.TabIndex = 131
        Me.lblPeak.Text = "Peak Throughput"
        '
        'lblPriority
        '
        Me.lblPriority.BackColor = System.Drawing.SystemColors.Control
        Me.lblPriority.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPriority.Location = New System.Drawing.Point(58, 106)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPriority.Size = New System.Drawing.Size(49, 17)
        Me.lblPriority.TabIndex = 127
        Me.lblPriority.Text = "Priority"
        '
        'lblRLC
        '
        Me.lblRLC.BackColor = System.Drawing.SystemColors.Control
        Me.lblRLC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRLC.Location = New System.Drawing.Point(58, 77)
        Me.lblRLC.Name = "lblRLC"
        Me.lblRLC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRLC.Size = New System.Drawing.Size(65, 25)
        Me.lblRLC.TabIndex = 125
        Me.lblRLC.Text = "Data Length RLC"
        '
        'lblLLCPDU
        '
        Me.lblLLCPDU.BackColor = System.Drawing.SystemColors.Control
        Me.lblLLCPDU.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLLCPDU.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLLCPDU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLLCPDU.Location = New System.Drawing.Point(58, 56)
        Me.lblLLCPDU.Name = "lblLLCPDU"
        Me.lblLLCPDU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLLCPDU.Size = New System.Drawing.Size(49, 17)
        Me.lblLLCPDU.TabIndex = 122
        Me.lblLLCPDU.Text = "LLC PDU"
        '
        'frmEGPM
        '
        Me.frmEGPM.BackColor = System.Drawing.SystemColors.Control
        Me.frmEGPM.Controls.Add(Me.txtEGPM)
        Me.frmEGPM.Controls.Add(Me.cmdEGPMDisable)
        Me.frmEGPM.Controls.Add(Me.cmdEGPMEnable)
        Me.frmEGPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEGPM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmEGPM.Location = New System.Drawing.Point(352, 0)
        Me.frmEGPM.Name = "frmEGPM"
        Me.frmEGPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmEGPM.Size = New System.Drawing.Size(56, 89)
        Me.frmEGPM.TabIndex = 111
        Me.frmEGPM.TabStop = False
        Me.frmEGPM.Text = "EGPM"
        '
        'txtEGPM
        '
        Me.txtEGPM.AcceptsReturn = True
        Me.txtEGPM.BackColor = System.Drawing.SystemColors.Window
        Me.txtEGPM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEGPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEGPM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEGPM.Location = New System.Drawing.Point(8, 58)
        Me.txtEGPM.MaxLength = 0
        Me.txtEGPM.Name = "txtEGPM"
        Me.txtEGPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEGPM.Size = New System.Drawing.Size(41, 20)
        Me.txtEGPM.TabIndex = 114
        '
        'cmdEGPMDisable
        '
        Me.cmdEGPMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMDisable.Location = New System.Drawing.Point(3, 32)
        Me.cmdEGPMDisable.Name = "cmdEGPMDisable"
        Me.cmdEGPMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMDisable.Size = New System.Drawing.Size(50, 21)
        Me.cmdEGPMDisable.TabIndex = 113
        Me.cmdEGPMDisable.Text = "Disable "
        Me.cmdEGPMDisable.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdEGPMDisable.UseVisualStyleBackColor = False
        '
        'cmdEGPMEnable
        '
        Me.cmdEGPMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMEnable.Location = New System.Drawing.Point(3, 12)
        Me.cmdEGPMEnable.Name = "cmdEGPMEnable"
        Me.cmdEGPMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMEnable.Size = New System.Drawing.Size(50, 21)
        Me.cmdEGPMEnable.TabIndex = 112
        Me.cmdEGPMEnable.Text = "Enable "
        Me.cmdEGPMEnable.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdEGPMEnable.UseVisualStyleBackColor = False
        '
        'frmGPRSLPB
        '
        Me.frmGPRSLPB.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTavg)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSAlpha)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTSC)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTiming)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN7)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN6)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN5)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN4)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN3)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN2)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN1)
        Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN0)
        Me.frmGPRSLPB.Controls.Add(Me.cmdGPRSExecute)
        Me.frmGPRSLPB.Controls.Add(Me.ComboGPRSChanMeas)
        Me.frmGPRSLPB.Controls.Add(Me.txtGPRSUplink)
        Me.frmGPRSLPB.Controls.Add(Me.txtGPRSDownlink)
        Me.frmGPRSLPB.Controls.Add(Me.ComboGPRSCodingScheme)
        Me.frmGPRSLPB.Controls.Add(Me.txtGPRSChannel)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN7)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN6)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN5)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN4)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN3)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN2)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN1)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN0)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTavg)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSAlpha)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSUplink)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSDownlink)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTiming)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTSC)
        Me.frmGPRSLPB.Controls.Add(Me.lblGPRSChannel)
        Me.frmGPRSLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPRSLPB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPRSLPB.Location = New System.Drawing.Point(537, 0)
        Me.frmGPRSLPB.Name = "frmGPRSLPB"
        Me.frmGPRSLPB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPRSLPB.Size = New System.Drawing.Size(248, 305)
        Me.frmGPRSLPB.TabIndex = 65
        Me.frmGPRSLPB.TabStop = False
        Me.frmGPRSLPB.Text = "GPRS_LPB"
        '
        'UpDownGPRSTavg
        '
        Me.UpDownGPRSTavg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTavg.Location = New System.Drawing.Point(56, 136)
        Me.UpDownGPRSTavg.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.UpDownGPRSTavg.Name = "UpDownGPRSTavg"
        Me.UpDownGPRSTavg.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTavg.TabIndex = 145
        Me.UpDownGPRSTavg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSAlpha
        '
        Me.UpDownGPRSAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSAlpha.Location = New System.Drawing.Point(56, 112)
        Me.UpDownGPRSAlpha.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.UpDownGPRSAlpha.Name = "UpDownGPRSAlpha"
        Me.UpDownGPRSAlpha.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSAlpha.TabIndex = 144
        Me.UpDownGPRSAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTSC
        '
        Me.UpDownGPRSTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTSC.Location = New System.Drawing.Point(56, 35)
        Me.UpDownGPRSTSC.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.UpDownGPRSTSC.Name = "UpDownGPRSTSC"
        Me.UpDownGPRSTSC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTSC.TabIndex = 143
        Me.UpDownGPRSTSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTiming
        '
        Me.UpDownGPRSTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTiming.Location = New System.Drawing.Point(195, 12)
        Me.UpDownGPRSTiming.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownGPRSTiming.Name = "UpDownGPRSTiming"
        Me.UpDownGPRSTiming.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTiming.TabIndex = 142
        Me.UpDownGPRSTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN7
        '
        Me.UpDownGPRSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN7.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN7.Location = New System.Drawing.Point(184, 280)
        Me.UpDownGPRSTN7.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN7.Name = "UpDownGPRSTN7"
        Me.UpDownGPRSTN7.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN7.TabIndex = 141
        Me.UpDownGPRSTN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN6
        '
        Me.UpDownGPRSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN6.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN6.Location = New System.Drawing.Point(184, 256)
        Me.UpDownGPRSTN6.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN6.Name = "UpDownGPRSTN6"
        Me.UpDownGPRSTN6.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN6.TabIndex = 140
        Me.UpDownGPRSTN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN5
        '
        Me.UpDownGPRSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN5.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN5.Location = New System.Drawing.Point(184, 232)
        Me.UpDownGPRSTN5.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN5.Name = "UpDownGPRSTN5"
        Me.UpDownGPRSTN5.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN5.TabIndex = 139
        Me.UpDownGPRSTN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN4
        '
        Me.UpDownGPRSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN4.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN4.Location = New System.Drawing.Point(184, 208)
        Me.UpDownGPRSTN4.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN4.Name = "UpDownGPRSTN4"
        Me.UpDownGPRSTN4.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN4.TabIndex = 138
        Me.UpDownGPRSTN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN3
        '
        Me.UpDownGPRSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN3.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN3.Location = New System.Drawing.Point(184, 184)
        Me.UpDownGPRSTN3.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN3.Name = "UpDownGPRSTN3"
        Me.UpDownGPRSTN3.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN3.TabIndex = 137
        Me.UpDownGPRSTN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN2
        '
        Me.UpDownGPRSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN2.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN2.Location = New System.Drawing.Point(184, 160)
        Me.UpDownGPRSTN2.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN2.Name = "UpDownGPRSTN2"
        Me.UpDownGPRSTN2.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN2.TabIndex = 136
        Me.UpDownGPRSTN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN1
        '
        Me.UpDownGPRSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN1.Location = New System.Drawing.Point(184, 136)
        Me.UpDownGPRSTN1.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN1.Name = "UpDownGPRSTN1"
        Me.UpDownGPRSTN1.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN1.TabIndex = 135
        Me.UpDownGPRSTN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownGPRSTN0
        '
        Me.UpDownGPRSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownGPRSTN0.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownGPRSTN0.Location = New System.Drawing.Point(184, 112)
        Me.UpDownGPRSTN0.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.UpDownGPRSTN0.Name = "UpDownGPRSTN0"
        Me.UpDownGPRSTN0.Size = New System.Drawing.Size(48, 20)
        Me.UpDownGPRSTN0.TabIndex = 134
        Me.UpDownGPRSTN0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGPRSExecute
        '
        Me.cmdGPRSExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPRSExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPRSExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPRSExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPRSExecute.Location = New System.Drawing.Point(16, 216)
        Me.cmdGPRSExecute.Name = "cmdGPRSExecute"
        Me.cmdGPRSExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPRSExecute.Size = New System.Drawing.Size(73, 21)
        Me.cmdGPRSExecute.TabIndex = 110
        Me.cmdGPRSExecute.Text = "Execute"
        Me.cmdGPRSExecute.UseVisualStyleBackColor = False
        '
        'ComboGPRSChanMeas
        '
        Me.ComboGPRSChanMeas.BackColor = System.Drawing.SystemColors.Window
        Me.ComboGPRSChanMeas.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboGPRSChanMeas.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGPRSChanMeas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboGPRSChanMeas.Items.AddRange(New Object() {"00 - BCCH", "01 - PDCH"})
        Me.ComboGPRSChanMeas.Location = New System.Drawing.Point(8, 160)
        Me.ComboGPRSChanMeas.Name = "ComboGPRSChanMeas"
        Me.ComboGPRSChanMeas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboGPRSChanMeas.Size = New System.Drawing.Size(105, 21)
        Me.ComboGPRSChanMeas.TabIndex = 85
        Me.ComboGPRSChanMeas.Text = "Channel Meas"
        '
        'txtGPRSUplink
        '
        Me.txtGPRSUplink.AcceptsReturn = True
        Me.txtGPRSUplink.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPRSUplink.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPRSUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPRSUplink.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPRSUplink.Location = New System.Drawing.Point(167, 85)
        Me.txtGPRSUplink.MaxLength = 8
        Me.txtGPRSUplink.Name = "txtGPRSUplink"
        Me.txtGPRSUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPRSUplink.Size = New System.Drawing.Size(62, 20)
        Me.txtGPRSUplink.TabIndex = 77
        Me.txtGPRSUplink.Text = "00000000"
        Me.txtGPRSUplink.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPRSDownlink
        '
        Me.txtGPRSDownlink.AcceptsReturn = True
        Me.txtGPRSDownlink.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPRSDownlink.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPRSDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPRSDownlink.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPRSDownlink.Location = New System.Drawing.Point(167, 61)
        Me.txtGPRSDownlink.MaxLength = 8
        Me.txtGPRSDownlink.Name = "txtGPRSDownlink"
        Me.txtGPRSDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPRSDownlink.Size = New System.Drawing.Size(62, 20)
        Me.txtGPRSDownlink.TabIndex = 76
        Me.txtGPRSDownlink.Text = "00000000"
        Me.txtGPRSDownlink.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboGPRSCodingScheme
        '
        Me.ComboGPRSCodingScheme.BackColor = System.Drawing.SystemColors.Window
        Me.ComboGPRSCodingScheme.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboGPRSCodingScheme.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGPRSCodingScheme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboGPRSCodingScheme.Items.AddRange(New Object() {"00 - CS-1", "01 - CS-2", "02 - CS-3", "03 - CS-4"})
        Me.ComboGPRSCodingScheme.Location = New System.Drawing.Point(118, 36)
        Me.ComboGPRSCodingScheme.Name = "ComboGPRSCodingScheme"
        Me.ComboGPRSCodingScheme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboGPRSCodingScheme.Size = New System.Drawing.Size(124, 21)
        Me.ComboGPRSCodingScheme.TabIndex = 74
        Me.ComboGPRSCodingScheme.Text = "Coding Scheme"
        '
        'txtGPRSChannel
        '
        Me.txtGPRSChannel.AcceptsReturn = True
        Me.txtGPRSChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPRSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPRSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPRSChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPRSChannel.Location = New System.Drawing.Point(64, 14)
        Me.txtGPRSChannel.MaxLength = 0
        Me.txtGPRSChannel.Name = "txtGPRSChannel"
        Me.txtGPRSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPRSChannel.Size = New System.Drawing.Size(41, 20)
        Me.txtGPRSChannel.TabIndex = 67
        Me.txtGPRSChannel.Text = "0"
        Me.txtGPRSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGPRSTN7
        '
        Me.lblGPRSTN7.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN7.Location = New System.Drawing.Point(120, 283)
        Me.lblGPRSTN7.Name = "lblGPRSTN7"
        Me.lblGPRSTN7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN7.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN7.TabIndex = 109
        Me.lblGPRSTN7.Text = "Gamma TN7:"
        Me.lblGPRSTN7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN6
        '
        Me.lblGPRSTN6.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN6.Location = New System.Drawing.Point(119, 259)
        Me.lblGPRSTN6.Name = "lblGPRSTN6"
        Me.lblGPRSTN6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN6.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN6.TabIndex = 106
        Me.lblGPRSTN6.Text = "Gamma TN6:"
        Me.lblGPRSTN6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN5
        '
        Me.lblGPRSTN5.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN5.Location = New System.Drawing.Point(119, 235)
        Me.lblGPRSTN5.Name = "lblGPRSTN5"
        Me.lblGPRSTN5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN5.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN5.TabIndex = 103
        Me.lblGPRSTN5.Text = "Gamma TN5:"
        Me.lblGPRSTN5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN4
        '
        Me.lblGPRSTN4.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN4.Location = New System.Drawing.Point(119, 211)
        Me.lblGPRSTN4.Name = "lblGPRSTN4"
        Me.lblGPRSTN4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN4.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN4.TabIndex = 100
        Me.lblGPRSTN4.Text = "Gamma TN4:"
        Me.lblGPRSTN4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN3
        '
        Me.lblGPRSTN3.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN3.Location = New System.Drawing.Point(119, 187)
        Me.lblGPRSTN3.Name = "lblGPRSTN3"
        Me.lblGPRSTN3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN3.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN3.TabIndex = 97
        Me.lblGPRSTN3.Text = "Gamma TN3:"
        Me.lblGPRSTN3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN2
        '
        Me.lblGPRSTN2.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN2.Location = New System.Drawing.Point(119, 163)
        Me.lblGPRSTN2.Name = "lblGPRSTN2"
        Me.lblGPRSTN2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN2.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN2.TabIndex = 94
        Me.lblGPRSTN2.Text = "Gamma TN2:"
        Me.lblGPRSTN2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN1
        '
        Me.lblGPRSTN1.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN1.Location = New System.Drawing.Point(119, 139)
        Me.lblGPRSTN1.Name = "lblGPRSTN1"
        Me.lblGPRSTN1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN1.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN1.TabIndex = 91
        Me.lblGPRSTN1.Text = "Gamma TN1:"
        Me.lblGPRSTN1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTN0
        '
        Me.lblGPRSTN0.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTN0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTN0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTN0.Location = New System.Drawing.Point(119, 115)
        Me.lblGPRSTN0.Name = "lblGPRSTN0"
        Me.lblGPRSTN0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTN0.Size = New System.Drawing.Size(64, 17)
        Me.lblGPRSTN0.TabIndex = 88
        Me.lblGPRSTN0.Text = "Gamma TN0:"
        Me.lblGPRSTN0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTavg
        '
        Me.lblGPRSTavg.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTavg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTavg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTavg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTavg.Location = New System.Drawing.Point(5, 139)
        Me.lblGPRSTavg.Name = "lblGPRSTavg"
        Me.lblGPRSTavg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTavg.Size = New System.Drawing.Size(47, 17)
        Me.lblGPRSTavg.TabIndex = 84
        Me.lblGPRSTavg.Text = "T avg_t:"
        Me.lblGPRSTavg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSAlpha
        '
        Me.lblGPRSAlpha.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSAlpha.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSAlpha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSAlpha.Location = New System.Drawing.Point(5, 115)
        Me.lblGPRSAlpha.Name = "lblGPRSAlpha"
        Me.lblGPRSAlpha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSAlpha.Size = New System.Drawing.Size(47, 17)
        Me.lblGPRSAlpha.TabIndex = 81
        Me.lblGPRSAlpha.Text = "Alpha:"
        Me.lblGPRSAlpha.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSUplink
        '
        Me.lblGPRSUplink.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSUplink.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSUplink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSUplink.Location = New System.Drawing.Point(5, 88)
        Me.lblGPRSUplink.Name = "lblGPRSUplink"
        Me.lblGPRSUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSUplink.Size = New System.Drawing.Size(153, 17)
        Me.lblGPRSUplink.TabIndex = 78
        Me.lblGPRSUplink.Text = "Uplink Timeslot Assignment:"
        Me.lblGPRSUplink.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSDownlink
        '
        Me.lblGPRSDownlink.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSDownlink.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSDownlink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSDownlink.Location = New System.Drawing.Point(5, 64)
        Me.lblGPRSDownlink.Name = "lblGPRSDownlink"
        Me.lblGPRSDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSDownlink.Size = New System.Drawing.Size(153, 17)
        Me.lblGPRSDownlink.TabIndex = 75
        Me.lblGPRSDownlink.Text = "Downlink Timeslot Assignment:"
        Me.lblGPRSDownlink.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTiming
        '
        Me.lblGPRSTiming.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTiming.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTiming.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTiming.Location = New System.Drawing.Point(107, 16)
        Me.lblGPRSTiming.Name = "lblGPRSTiming"
        Me.lblGPRSTiming.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTiming.Size = New System.Drawing.Size(87, 17)
        Me.lblGPRSTiming.TabIndex = 73
        Me.lblGPRSTiming.Text = "Timing Advance:"
        Me.lblGPRSTiming.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSTSC
        '
        Me.lblGPRSTSC.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSTSC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSTSC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSTSC.Location = New System.Drawing.Point(29, 39)
        Me.lblGPRSTSC.Name = "lblGPRSTSC"
        Me.lblGPRSTSC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSTSC.Size = New System.Drawing.Size(27, 17)
        Me.lblGPRSTSC.TabIndex = 70
        Me.lblGPRSTSC.Text = "TSC:"
        Me.lblGPRSTSC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPRSChannel
        '
        Me.lblGPRSChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPRSChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPRSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPRSChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPRSChannel.Location = New System.Drawing.Point(8, 16)
        Me.lblGPRSChannel.Name = "lblGPRSChannel"
        Me.lblGPRSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPRSChannel.Size = New System.Drawing.Size(49, 17)
        Me.lblGPRSChannel.TabIndex = 66
        Me.lblGPRSChannel.Text = "Channel:"
        Me.lblGPRSChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmTLPB
        '
        Me.frmTLPB.BackColor = System.Drawing.SystemColors.Control
        Me.frmTLPB.Controls.Add(Me.UpDownTLPB)
        Me.frmTLPB.Controls.Add(Me.txtTLPBChannel)
        Me.frmTLPB.Controls.Add(Me.cmdTLPBStop)
        Me.frmTLPB.Controls.Add(Me.cmdTLPBStart)
        Me.frmTLPB.Controls.Add(Me.lblTLPBPALev)
        Me.frmTLPB.Controls.Add(Me.lblTLPBChannel)
        Me.frmTLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTLPB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTLPB.Location = New System.Drawing.Point(320, 88)
        Me.frmTLPB.Name = "frmTLPB"
        Me.frmTLPB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTLPB.Size = New System.Drawing.Size(145, 73)
        Me.frmTLPB.TabIndex = 57
        Me.frmTLPB.TabStop = False
        Me.frmTLPB.Text = "TLPB"
        '
        'UpDownTLPB
        '
        Me.UpDownTLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTLPB.Location = New System.Drawing.Point(99, 43)
        Me.UpDownTLPB.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.UpDownTLPB.Name = "UpDownTLPB"
        Me.UpDownTLPB.Size = New System.Drawing.Size(40, 20)
        Me.UpDownTLPB.TabIndex = 65
        Me.UpDownTLPB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTLPBChannel
        '
        Me.txtTLPBChannel.AcceptsReturn = True
        Me.txtTLPBChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtTLPBChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLPBChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTLPBChannel.Location = New System.Drawing.Point(52, 43)
        Me.txtTLPBChannel.MaxLength = 4
        Me.txtTLPBChannel.Name = "txtTLPBChannel"
        Me.txtTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTLPBChannel.Size = New System.Drawing.Size(41, 20)
        Me.txtTLPBChannel.TabIndex = 58
        Me.txtTLPBChannel.Text = "0"
        Me.txtTLPBChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTLPBStop
        '
        Me.cmdTLPBStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTLPBStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTLPBStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTLPBStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTLPBStop.Location = New System.Drawing.Point(6, 40)
        Me.cmdTLPBStop.Name = "cmdTLPBStop"
        Me.cmdTLPBStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTLPBStop.Size = New System.Drawing.Size(40, 25)
        Me.cmdTLPBStop.TabIndex = 59
        Me.cmdTLPBStop.Text = "Stop"
        Me.cmdTLPBStop.UseVisualStyleBackColor = False
        '
        'cmdTLPBStart
        '
        Me.cmdTLPBStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTLPBStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTLPBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTLPBStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTLPBStart.Location = New System.Drawing.Point(6, 16)
        Me.cmdTLPBStart.Name = "cmdTLPBStart"
        Me.cmdTLPBStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTLPBStart.Size = New System.Drawing.Size(40, 25)
        Me.cmdTLPBStart.TabIndex = 60
        Me.cmdTLPBStart.Text = "Start"
        Me.cmdTLPBStart.UseVisualStyleBackColor = False
        '
        'lblTLPBPALev
        '
        Me.lblTLPBPALev.BackColor = System.Drawing.SystemColors.Control
        Me.lblTLPBPALev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTLPBPALev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLPBPALev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTLPBPALev.Location = New System.Drawing.Point(104, 14)
        Me.lblTLPBPALev.Name = "lblTLPBPALev"
        Me.lblTLPBPALev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTLPBPALev.Size = New System.Drawing.Size(33, 33)
        Me.lblTLPBPALev.TabIndex = 64
        Me.lblTLPBPALev.Text = "PA Level"
        Me.lblTLPBPALev.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTLPBChannel
        '
        Me.lblTLPBChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblTLPBChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLPBChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTLPBChannel.Location = New System.Drawing.Point(52, 21)
        Me.lblTLPBChannel.Name = "lblTLPBChannel"
        Me.lblTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTLPBChannel.Size = New System.Drawing.Size(41, 17)
        Me.lblTLPBChannel.TabIndex = 61
        Me.lblTLPBChannel.Text = "Channel:"
        Me.lblTLPBChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSCMP
        '
        Me.frmSCMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmSCMP.Controls.Add(Me.txtSCMPChannel)
        Me.frmSCMP.Controls.Add(Me.cmdSCMPStop)
        Me.frmSCMP.Controls.Add(Me.cmdSCMPInit)
        Me.frmSCMP.Controls.Add(Me.lblSCMPChannel)
        Me.frmSCMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSCMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSCMP.Location = New System.Drawing.Point(296, 0)
        Me.frmSCMP.Name = "frmSCMP"
        Me.frmSCMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSCMP.Size = New System.Drawing.Size(56, 89)
        Me.frmSCMP.TabIndex = 52
        Me.frmSCMP.TabStop = False
        Me.frmSCMP.Text = "SCMP"
        '
        'txtSCMPChannel
        '
        Me.txtSCMPChannel.AcceptsReturn = True
        Me.txtSCMPChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtSCMPChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSCMPChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSCMPChannel.Location = New System.Drawing.Point(8, 66)
        Me.txtSCMPChannel.MaxLength = 4
        Me.txtSCMPChannel.Name = "txtSCMPChannel"
        Me.txtSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSCMPChannel.Size = New System.Drawing.Size(41, 20)
        Me.txtSCMPChannel.TabIndex = 55
        Me.txtSCMPChannel.Text = "0"
        Me.txtSCMPChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSCMPStop
        '
        Me.cmdSCMPStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSCMPStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSCMPStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSCMPStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSCMPStop.Location = New System.Drawing.Point(8, 32)
        Me.cmdSCMPStop.Name = "cmdSCMPStop"
        Me.cmdSCMPStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSCMPStop.Size = New System.Drawing.Size(41, 21)
        Me.cmdSCMPStop.TabIndex = 54
        Me.cmdSCMPStop.Text = "Stop"
        Me.cmdSCMPStop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSCMPStop.UseVisualStyleBackColor = False
        '
        'cmdSCMPInit
        '
        Me.cmdSCMPInit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSCMPInit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSCMPInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSCMPInit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSCMPInit.Location = New System.Drawing.Point(8, 12)
        Me.cmdSCMPInit.Name = "cmdSCMPInit"
        Me.cmdSCMPInit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSCMPInit.Size = New System.Drawing.Size(41, 21)
        Me.cmdSCMPInit.TabIndex = 53
        Me.cmdSCMPInit.Text = "INIT"
        Me.cmdSCMPInit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSCMPInit.UseVisualStyleBackColor = False
        '
        'lblSCMPChannel
        '
        Me.lblSCMPChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCMPChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSCMPChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCMPChannel.Location = New System.Drawing.Point(3, 52)
        Me.lblSCMPChannel.Name = "lblSCMPChannel"
        Me.lblSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCMPChannel.Size = New System.Drawing.Size(47, 17)
        Me.lblSCMPChannel.TabIndex = 56
        Me.lblSCMPChannel.Text = "Channel:"
        Me.lblSCMPChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSmartcard
        '
        Me.frmSmartcard.BackColor = System.Drawing.SystemColors.Control
        Me.frmSmartcard.Controls.Add(Me.optSmartTestUSIM)
        Me.frmSmartcard.Controls.Add(Me.optSmartUSIMDetect)
        Me.frmSmartcard.Controls.Add(Me.txtADFindex)
        Me.frmSmartcard.Controls.Add(Me.optSmartWrite)
        Me.frmSmartcard.Controls.Add(Me.optSmartRead)
        Me.frmSmartcard.Controls.Add(Me.txtSmartRecOffset)
        Me.frmSmartcard.Controls.Add(Me.cmdSmartExecute)
        Me.frmSmartcard.Controls.Add(Me.txtSmartData)
        Me.frmSmartcard.Controls.Add(Me.txtSmartLength)
        Me.frmSmartcard.Controls.Add(Me.txtSmartRecNum)
        Me.frmSmartcard.Controls.Add(Me.txtSmartFile)
        Me.frmSmartcard.Controls.Add(Me.txtSmartID)
        Me.frmSmartcard.Controls.Add(Me.Label1)
        Me.frmSmartcard.Controls.Add(Me.lblSmartRecordOffset)
        Me.frmSmartcard.Controls.Add(Me.lblRdelemReturnData)
        Me.frmSmartcard.Controls.Add(Me.lblSmartLength)
        Me.frmSmartcard.Controls.Add(Me.lblSmartRecordNumber)
        Me.frmSmartcard.Controls.Add(Me.lblSmartFile)
        Me.frmSmartcard.Controls.Add(Me.lblSmartID)
        Me.frmSmartcard.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSmartcard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSmartcard.Location = New System.Drawing.Point(0, 235)
        Me.frmSmartcard.Name = "frmSmartcard"
        Me.frmSmartcard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSmartcard.Size = New System.Drawing.Size(489, 98)
        Me.frmSmartcard.TabIndex = 36
        Me.frmSmartcard.TabStop = False
        Me.frmSmartcard.Text = "SMARTCARD"
        '
        'optSmartTestUSIM
        '
        Me.optSmartTestUSIM.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartTestUSIM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartTestUSIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartTestUSIM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartTestUSIM.Location = New System.Drawing.Point(192, 72)
        Me.optSmartTestUSIM.Name = "optSmartTestUSIM"
        Me.optSmartTestUSIM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartTestUSIM.Size = New System.Drawing.Size(72, 17)
        Me.optSmartTestUSIM.TabIndex = 187
        Me.optSmartTestUSIM.Text = "Test USIM"
        Me.optSmartTestUSIM.UseVisualStyleBackColor = False
        '
        'optSmartUSIMDetect
        '
        Me.optSmartUSIMDetect.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartUSIMDetect.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartUSIMDetect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartUSIMDetect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartUSIMDetect.Location = New System.Drawing.Point(112, 72)
        Me.optSmartUSIMDetect.Name = "optSmartUSIMDetect"
        Me.optSmartUSIMDetect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartUSIMDetect.Size = New System.Drawing.Size(80, 17)
        Me.optSmartUSIMDetect.TabIndex = 186
        Me.optSmartUSIMDetect.Text = "USIM Detect"
        Me.optSmartUSIMDetect.UseVisualStyleBackColor = False
        '
        'txtADFindex
        '
        Me.txtADFindex.AcceptsReturn = True
        Me.txtADFindex.BackColor = System.Drawing.SystemColors.Window
        Me.txtADFindex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADFindex.Enabled = False
        Me.txtADFindex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADFindex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADFindex.Location = New System.Drawing.Point(72, 43)
        Me.txtADFindex.MaxLength = 2
        Me.txtADFindex.Name = "txtADFindex"
        Me.txtADFindex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADFindex.Size = New System.Drawing.Size(25, 20)
        Me.txtADFindex.TabIndex = 184
        Me.txtADFindex.Text = "00"
        Me.txtADFindex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optSmartWrite
        '
        Me.optSmartWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartWrite.Location = New System.Drawing.Point(64, 72)
        Me.optSmartWrite.Name = "optSmartWrite"
        Me.optSmartWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartWrite.Size = New System.Drawing.Size(49, 17)
        Me.optSmartWrite.TabIndex = 51
        Me.optSmartWrite.Text = "Write"
        Me.optSmartWrite.UseVisualStyleBackColor = False
        '
        'optSmartRead
        '
        Me.optSmartRead.BackColor = System.Drawing.SystemColors.Control
        Me.optSmartRead.Checked = True
        Me.optSmartRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSmartRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmartRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSmartRead.Location = New System.Drawing.Point(16, 72)
        Me.optSmartRead.Name = "optSmartRead"
        Me.optSmartRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSmartRead.Size = New System.Drawing.Size(52, 17)
        Me.optSmartRead.TabIndex = 50
        Me.optSmartRead.TabStop = True
        Me.optSmartRead.Text = "Read"
        Me.optSmartRead.UseVisualStyleBackColor = False
        '
        'txtSmartRecOffset
        '
        Me.txtSmartRecOffset.AcceptsReturn = True
        Me.txtSmartRecOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartRecOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartRecOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartRecOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartRecOffset.Location = New System.Drawing.Point(192, 43)
        Me.txtSmartRecOffset.MaxLength = 4
        Me.txtSmartRecOffset.Name = "txtSmartRecOffset"
        Me.txtSmartRecOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartRecOffset.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartRecOffset.TabIndex = 48
        Me.txtSmartRecOffset.Text = "0000"
        Me.txtSmartRecOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSmartExecute
        '
        Me.cmdSmartExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSmartExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSmartExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSmartExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSmartExecute.Location = New System.Drawing.Point(400, 16)
        Me.cmdSmartExecute.Name = "cmdSmartExecute"
        Me.cmdSmartExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSmartExecute.Size = New System.Drawing.Size(73, 21)
        Me.cmdSmartExecute.TabIndex = 42
        Me.cmdSmartExecute.Text = "Execute"
        Me.cmdSmartExecute.UseVisualStyleBackColor = False
        '
        'txtSmartData
        '
        Me.txtSmartData.AcceptsReturn = True
        Me.txtSmartData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartData.Location = New System.Drawing.Point(328, 56)
        Me.txtSmartData.MaxLength = 0
        Me.txtSmartData.Multiline = True
        Me.txtSmartData.Name = "txtSmartData"
        Me.txtSmartData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSmartData.Size = New System.Drawing.Size(153, 37)
        Me.txtSmartData.TabIndex = 41
        Me.txtSmartData.WordWrap = False
        '
        'txtSmartLength
        '
        Me.txtSmartLength.AcceptsReturn = True
        Me.txtSmartLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartLength.Location = New System.Drawing.Point(232, 43)
        Me.txtSmartLength.MaxLength = 4
        Me.txtSmartLength.Name = "txtSmartLength"
        Me.txtSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartLength.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartLength.TabIndex = 40
        Me.txtSmartLength.Text = "0000"
        Me.txtSmartLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartRecNum
        '
        Me.txtSmartRecNum.AcceptsReturn = True
        Me.txtSmartRecNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartRecNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartRecNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartRecNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartRecNum.Location = New System.Drawing.Point(144, 43)
        Me.txtSmartRecNum.MaxLength = 2
        Me.txtSmartRecNum.Name = "txtSmartRecNum"
        Me.txtSmartRecNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartRecNum.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartRecNum.TabIndex = 39
        Me.txtSmartRecNum.Text = "00"
        Me.txtSmartRecNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartFile
        '
        Me.txtSmartFile.AcceptsReturn = True
        Me.txtSmartFile.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartFile.Location = New System.Drawing.Point(104, 43)
        Me.txtSmartFile.MaxLength = 2
        Me.txtSmartFile.Name = "txtSmartFile"
        Me.txtSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartFile.Size = New System.Drawing.Size(25, 20)
        Me.txtSmartFile.TabIndex = 38
        Me.txtSmartFile.Text = "00"
        Me.txtSmartFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSmartID
        '
        Me.txtSmartID.AcceptsReturn = True
        Me.txtSmartID.BackColor = System.Drawing.SystemColors.Window
        Me.txtSmartID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmartID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSmartID.Location = New System.Drawing.Point(16, 43)
        Me.txtSmartID.MaxLength = 2
        Me.txtSmartID.Name = "txtSmartID"
        Me.txtSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSmartID.Size = New System.Drawing.Size(33, 20)
        Me.txtSmartID.TabIndex = 37
        Me.txtSmartID.Text = "00"
        Me.txtSmartID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(72, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 27)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "ADF Index"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartRecordOffset
        '
        Me.lblSmartRecordOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartRecordOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartRecordOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartRecordOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartRecordOffset.Location = New System.Drawing.Point(184, 16)
        Me.lblSmartRecordOffset.Name = "lblSmartRecordOffset"
        Me.lblSmartRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartRecordOffset.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartRecordOffset.TabIndex = 49
        Me.lblSmartRecordOffset.Text = "Record Offset"
        Me.lblSmartRecordOffset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRdelemReturnData
        '
        Me.lblRdelemReturnData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRdelemReturnData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRdelemReturnData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRdelemReturnData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRdelemReturnData.Location = New System.Drawing.Point(296, 56)
        Me.lblRdelemReturnData.Name = "lblRdelemReturnData"
        Me.lblRdelemReturnData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRdelemReturnData.Size = New System.Drawing.Size(30, 19)
        Me.lblRdelemReturnData.TabIndex = 47
        Me.lblRdelemReturnData.Text = "Data:"
        Me.lblRdelemReturnData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSmartLength
        '
        Me.lblSmartLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartLength.Location = New System.Drawing.Point(229, 21)
        Me.lblSmartLength.Name = "lblSmartLength"
        Me.lblSmartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartLength.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartLength.TabIndex = 46
        Me.lblSmartLength.Text = "Length"
        Me.lblSmartLength.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartRecordNumber
        '
        Me.lblSmartRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartRecordNumber.Location = New System.Drawing.Point(136, 16)
        Me.lblSmartRecordNumber.Name = "lblSmartRecordNumber"
        Me.lblSmartRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartRecordNumber.Size = New System.Drawing.Size(43, 27)
        Me.lblSmartRecordNumber.TabIndex = 45
        Me.lblSmartRecordNumber.Text = "Record Number"
        Me.lblSmartRecordNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartFile
        '
        Me.lblSmartFile.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartFile.Location = New System.Drawing.Point(104, 16)
        Me.lblSmartFile.Name = "lblSmartFile"
        Me.lblSmartFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartFile.Size = New System.Drawing.Size(27, 27)
        Me.lblSmartFile.TabIndex = 44
        Me.lblSmartFile.Text = "File"
        Me.lblSmartFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSmartID
        '
        Me.lblSmartID.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmartID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmartID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSmartID.Location = New System.Drawing.Point(8, 16)
        Me.lblSmartID.Name = "lblSmartID"
        Me.lblSmartID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmartID.Size = New System.Drawing.Size(49, 27)
        Me.lblSmartID.TabIndex = 43
        Me.lblSmartID.Text = "Card Reader ID"
        Me.lblSmartID.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmWriteDA
        '
        Me.frmWriteDA.BackColor = System.Drawing.SystemColors.Control
        Me.frmWriteDA.Controls.Add(Me.cmdWriteDA)
        Me.frmWriteDA.Controls.Add(Me.txtWriteDAData)
        Me.frmWriteDA.Controls.Add(Me.comboWriteDA)
        Me.frmWriteDA.Controls.Add(Me.lblWriteDAData)
        Me.frmWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWriteDA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWriteDA.Location = New System.Drawing.Point(0, 168)
        Me.frmWriteDA.Name = "frmWriteDA"
        Me.frmWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWriteDA.Size = New System.Drawing.Size(201, 65)
        Me.frmWriteDA.TabIndex = 31
        Me.frmWriteDA.TabStop = False
        Me.frmWriteDA.Text = "WRITE_DA"
        '
        'cmdWriteDA
        '
        Me.cmdWriteDA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWriteDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWriteDA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWriteDA.Location = New System.Drawing.Point(120, 41)
        Me.cmdWriteDA.Name = "cmdWriteDA"
        Me.cmdWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWriteDA.Size = New System.Drawing.Size(73, 21)
        Me.cmdWriteDA.TabIndex = 35
        Me.cmdWriteDA.Text = "Write"
        Me.cmdWriteDA.UseVisualStyleBackColor = False
        '
        'txtWriteDAData
        '
        Me.txtWriteDAData.AcceptsReturn = True
        Me.txtWriteDAData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWriteDAData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWriteDAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWriteDAData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWriteDAData.Location = New System.Drawing.Point(40, 40)
        Me.txtWriteDAData.MaxLength = 0
        Me.txtWriteDAData.Name = "txtWriteDAData"
        Me.txtWriteDAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWriteDAData.Size = New System.Drawing.Size(60, 20)
        Me.txtWriteDAData.TabIndex = 34
        '
        'comboWriteDA
        '
        Me.comboWriteDA.BackColor = System.Drawing.SystemColors.Window
        Me.comboWriteDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboWriteDA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboWriteDA.Items.AddRange(New Object() {"99 - (Manual Entry)", "01 - Set AGC DAC", "03 - Set AFC DAC (MAGIC, TX)", "04 - Set AFC DAC (MAGIC, RX)", "07 - Set Chrgr DAC GCAPIII", "08 - Set Chrgr DAC PCAP", "09 - Set AFC DAC Harmony Lite", "0A - Set DAC0 Harmony Lite", "0B - Set DAC1 Harmony Lite", "0C - Set DAC2 Harmony Lite", "0D - Set DAC3 Harmony Lite", "0E - Set DAC4 Harmony Lite", "0F - Set AGC DAC Harmony Lite"})
        Me.comboWriteDA.Location = New System.Drawing.Point(8, 16)
        Me.comboWriteDA.Name = "comboWriteDA"
        Me.comboWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboWriteDA.Size = New System.Drawing.Size(185, 21)
        Me.comboWriteDA.TabIndex = 32
        Me.comboWriteDA.Text = "Select DA Parameter"
        '
        'lblWriteDAData
        '
        Me.lblWriteDAData.BackColor = System.Drawing.SystemColors.Control
        Me.lblWriteDAData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWriteDAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWriteDAData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWriteDAData.Location = New System.Drawing.Point(8, 44)
        Me.lblWriteDAData.Name = "lblWriteDAData"
        Me.lblWriteDAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWriteDAData.Size = New System.Drawing.Size(27, 17)
        Me.lblWriteDAData.TabIndex = 33
        Me.lblWriteDAData.Text = "Data:"
        Me.lblWriteDAData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmRTCC
        '
        Me.frmRTCC.BackColor = System.Drawing.SystemColors.Control
        Me.frmRTCC.Controls.Add(Me.lblRTCCTime)
        Me.frmRTCC.Controls.Add(Me.cmdRTCCExecute)
        Me.frmRTCC.Controls.Add(Me.txtRTCCTime)
        Me.frmRTCC.Controls.Add(Me.txtRTCCDay)
        Me.frmRTCC.Controls.Add(Me.OptRTCCGet)
        Me.frmRTCC.Controls.Add(Me.OptRTCCSet)
        Me.frmRTCC.Controls.Add(Me.lblRTCCDay)
        Me.frmRTCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRTCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRTCC.Location = New System.Drawing.Point(205, 168)
        Me.frmRTCC.Name = "frmRTCC"
        Me.frmRTCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRTCC.Size = New System.Drawing.Size(225, 65)
        Me.frmRTCC.TabIndex = 23
        Me.frmRTCC.TabStop = False
        Me.frmRTCC.Text = "RTCC"
        '
        'lblRTCCTime
        '
        Me.lblRTCCTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCTime.Location = New System.Drawing.Point(48, 40)
        Me.lblRTCCTime.Name = "lblRTCCTime"
        Me.lblRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCTime.Size = New System.Drawing.Size(65, 17)
        Me.lblRTCCTime.TabIndex = 27
        Me.lblRTCCTime.Text = "Time of Day:"
        Me.lblRTCCTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdRTCCExecute
        '
        Me.cmdRTCCExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRTCCExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRTCCExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRTCCExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRTCCExecute.Location = New System.Drawing.Point(160, 16)
        Me.cmdRTCCExecute.Name = "cmdRTCCExecute"
        Me.cmdRTCCExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRTCCExecute.Size = New System.Drawing.Size(54, 21)
        Me.cmdRTCCExecute.TabIndex = 30
        Me.cmdRTCCExecute.Text = "Execute"
        Me.cmdRTCCExecute.UseVisualStyleBackColor = False
        '
        'txtRTCCTime
        '
        Me.txtRTCCTime.AcceptsReturn = True
        Me.txtRTCCTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtRTCCTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTCCTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRTCCTime.Location = New System.Drawing.Point(112, 39)
        Me.txtRTCCTime.MaxLength = 8
        Me.txtRTCCTime.Name = "txtRTCCTime"
        Me.txtRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRTCCTime.Size = New System.Drawing.Size(60, 20)
        Me.txtRTCCTime.TabIndex = 29
        Me.txtRTCCTime.Text = "00"
        '
        'txtRTCCDay
        '
        Me.txtRTCCDay.AcceptsReturn = True
        Me.txtRTCCDay.BackColor = System.Drawing.SystemColors.Window
        Me.txtRTCCDay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTCCDay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRTCCDay.Location = New System.Drawing.Point(112, 16)
        Me.txtRTCCDay.MaxLength = 4
        Me.txtRTCCDay.Name = "txtRTCCDay"
        Me.txtRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRTCCDay.Size = New System.Drawing.Size(41, 20)
        Me.txtRTCCDay.TabIndex = 28
        '
        'OptRTCCGet
        '
        Me.OptRTCCGet.BackColor = System.Drawing.SystemColors.Control
        Me.OptRTCCGet.Checked = True
        Me.OptRTCCGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptRTCCGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptRTCCGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptRTCCGet.Location = New System.Drawing.Point(8, 32)
        Me.OptRTCCGet.Name = "OptRTCCGet"
        Me.OptRTCCGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptRTCCGet.Size = New System.Drawing.Size(45, 17)
        Me.OptRTCCGet.TabIndex = 25
        Me.OptRTCCGet.TabStop = True
        Me.OptRTCCGet.Text = "Get"
        Me.OptRTCCGet.UseVisualStyleBackColor = False
        '
        'OptRTCCSet
        '
        Me.OptRTCCSet.BackColor = System.Drawing.SystemColors.Control
        Me.OptRTCCSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptRTCCSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptRTCCSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptRTCCSet.Location = New System.Drawing.Point(8, 16)
        Me.OptRTCCSet.Name = "OptRTCCSet"
        Me.OptRTCCSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptRTCCSet.Size = New System.Drawing.Size(41, 17)
        Me.OptRTCCSet.TabIndex = 24
        Me.OptRTCCSet.TabStop = True
        Me.OptRTCCSet.Text = "Set"
        Me.OptRTCCSet.UseVisualStyleBackColor = False
        '
        'lblRTCCDay
        '
        Me.lblRTCCDay.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCDay.Location = New System.Drawing.Point(44, 18)
        Me.lblRTCCDay.Name = "lblRTCCDay"
        Me.lblRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCDay.Size = New System.Drawing.Size(70, 17)
        Me.lblRTCCDay.TabIndex = 26
        Me.lblRTCCDay.Text = "Day Counter:"
        Me.lblRTCCDay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAD
        '
        Me.frmAD.BackColor = System.Drawing.SystemColors.Control
        Me.frmAD.Controls.Add(Me.ComboAD)
        Me.frmAD.Controls.Add(Me.cmdAD)
        Me.frmAD.Controls.Add(Me.txtADData)
        Me.frmAD.Controls.Add(Me.lblADData)
        Me.frmAD.Controls.Add(Me.lblADParameter)
        Me.frmAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAD.Location = New System.Drawing.Point(0, 88)
        Me.frmAD.Name = "frmAD"
        Me.frmAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAD.Size = New System.Drawing.Size(321, 73)
        Me.frmAD.TabIndex = 8
        Me.frmAD.TabStop = False
        Me.frmAD.Text = "A/D"
        '
        'ComboAD
        '
        Me.ComboAD.BackColor = System.Drawing.SystemColors.Window
        Me.ComboAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboAD.Items.AddRange(New Object() {"99 - (Manual Entry)", "06 - RF Detect", "0A - B+ Sense", "0B - Phased B+ Sense", "0C - Batt Sense", "0D - Phased Batt Sense", "0E - Lithium Cell", "10 - MPB Sense", "11 - Phased MPB Sense", "12 - BATT_THERM", "14 - CG_DF1,2", "16 - AD6", "18 - AD7", "1A - AD8", "1C - AD9", "1E - Touch Screen X1", "20 - Touch Screen X2", "22 - Touch Screen Y1", "24 - Touch Screen Y2", "32 - Current Sense Charge", "33 - Phased Current Sense", "34 - Current Sense Discharge", "40 - Harmony Lite TXADC_0", "41 - Harmony Lite TXADC_1", "FF - ALL Parameters"})
        Me.ComboAD.Location = New System.Drawing.Point(88, 19)
        Me.ComboAD.Name = "ComboAD"
        Me.ComboAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboAD.Size = New System.Drawing.Size(170, 21)
        Me.ComboAD.TabIndex = 11
        Me.ComboAD.Text = "Select AD Parameter"
        '
        'cmdAD
        '
        Me.cmdAD.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAD.Location = New System.Drawing.Point(260, 19)
        Me.cmdAD.Name = "cmdAD"
        Me.cmdAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAD.Size = New System.Drawing.Size(54, 21)
        Me.cmdAD.TabIndex = 10
        Me.cmdAD.Text = "Execute"
        Me.cmdAD.UseVisualStyleBackColor = False
        '
        'txtADData
        '
        Me.txtADData.AcceptsReturn = True
        Me.txtADData.BackColor = System.Drawing.SystemColors.Window
        Me.txtADData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADData.Location = New System.Drawing.Point(88, 46)
        Me.txtADData.MaxLength = 0
        Me.txtADData.Name = "txtADData"
        Me.txtADData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADData.Size = New System.Drawing.Size(225, 20)
        Me.txtADData.TabIndex = 9
        '
        'lblADData
        '
        Me.lblADData.BackColor = System.Drawing.SystemColors.Control
        Me.lblADData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADData.Location = New System.Drawing.Point(48, 48)
        Me.lblADData.Name = "lblADData"
        Me.lblADData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADData.Size = New System.Drawing.Size(32, 17)
        Me.lblADData.TabIndex = 13
        Me.lblADData.Text = "Data"
        Me.lblADData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblADParameter
        '
        Me.lblADParameter.BackColor = System.Drawing.SystemColors.Control
        Me.lblADParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADParameter.Location = New System.Drawing.Point(8, 23)
        Me.lblADParameter.Name = "lblADParameter"
        Me.lblADParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADParameter.Size = New System.Drawing.Size(72, 13)
        Me.lblADParameter.TabIndex = 12
        Me.lblADParameter.Text = "A/D Parameter"
        Me.lblADParameter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrmPhase
        '
        Me.FrmPhase.BackColor = System.Drawing.SystemColors.Control
        Me.FrmPhase.Controls.Add(Me.chkPhaseFormatting)
        Me.FrmPhase.Controls.Add(Me.txtRecordNumber)
        Me.FrmPhase.Controls.Add(Me.comboPhase)
        Me.FrmPhase.Controls.Add(Me.cmdPhaseExecute)
        Me.FrmPhase.Controls.Add(Me.optPhaseGet)
        Me.FrmPhase.Controls.Add(Me.optPhaseSet)
        Me.FrmPhase.Controls.Add(Me.txtPhaseData)
        Me.FrmPhase.Controls.Add(Me.cmdClearPhaseData)
        Me.FrmPhase.Controls.Add(Me.lblRecordNumber)
        Me.FrmPhase.Controls.Add(Me.lblPhaseParameter)
        Me.FrmPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrmPhase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmPhase.Location = New System.Drawing.Point(0, 336)
        Me.FrmPhase.Name = "FrmPhase"
        Me.FrmPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmPhase.Size = New System.Drawing.Size(529, 184)
        Me.FrmPhase.TabIndex = 0
        Me.FrmPhase.TabStop = False
        Me.FrmPhase.Text = "PHASE"
        '
        'chkPhaseFormatting
        '
        Me.chkPhaseFormatting.Location = New System.Drawing.Point(8, 152)
        Me.chkPhaseFormatting.Name = "chkPhaseFormatting"
        Me.chkPhaseFormatting.Size = New System.Drawing.Size(104, 24)
        Me.chkPhaseFormatting.TabIndex = 117
        Me.chkPhaseFormatting.Text = "Non-Formatted"
        '
        'txtRecordNumber
        '
        Me.txtRecordNumber.AcceptsReturn = True
        Me.txtRecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecordNumber.Location = New System.Drawing.Point(360, 24)
        Me.txtRecordNumber.MaxLength = 0
        Me.txtRecordNumber.Name = "txtRecordNumber"
        Me.txtRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecordNumber.Size = New System.Drawing.Size(33, 20)
        Me.txtRecordNumber.TabIndex = 115
        '
        'comboPhase
        '
        Me.comboPhase.BackColor = System.Drawing.SystemColors.Window
        Me.comboPhase.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPhase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboPhase.Items.AddRange(New Object() {"99 - (Manual Entry)", "5B - SEEM_PA_CALIBRATION", "5E - SEEM_AGC_TABLE", "61 - SEEM_AFC_ADJUST", "63 - SEEM_DTOA_PHASING_VALUES", "64 - SEEM_ATOD_PHASING_VALUES", "65 - SEEM_PA_PHASING_CONFIGURATION", "78 - SEEM_RX_IQ_BALANCE", "81 - SEEM_SACCH_FACCH_PA_BOOST", "87 - SEEM_DBG_STACK"})
        Me.comboPhase.Location = New System.Drawing.Point(8, 32)
        Me.comboPhase.Name = "comboPhase"
        Me.comboPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboPhase.Size = New System.Drawing.Size(229, 21)
        Me.comboPhase.TabIndex = 6
        Me.comboPhase.Text = "Select PHASE Parameter"
        '
        'cmdPhaseExecute
        '
        Me.cmdPhaseExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhaseExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhaseExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhaseExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhaseExecute.Location = New System.Drawing.Point(62, 82)
        Me.cmdPhaseExecute.Name = "cmdPhaseExecute"
        Me.cmdPhaseExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhaseExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdPhaseExecute.TabIndex = 5
        Me.cmdPhaseExecute.Text = "Execute"
        Me.cmdPhaseExecute.UseVisualStyleBackColor = False
        '
        'optPhaseGet
        '
        Me.optPhaseGet.BackColor = System.Drawing.SystemColors.Control
        Me.optPhaseGet.Checked = True
        Me.optPhaseGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhaseGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhaseGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhaseGet.Location = New System.Drawing.Point(8, 96)
        Me.optPhaseGet.Name = "optPhaseGet"
        Me.optPhaseGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhaseGet.Size = New System.Drawing.Size(45, 17)
        Me.optPhaseGet.TabIndex = 4
        Me.optPhaseGet.TabStop = True
        Me.optPhaseGet.Text = "Get"
        Me.optPhaseGet.UseVisualStyleBackColor = False
        '
        'optPhaseSet
        '
        Me.optPhaseSet.BackColor = System.Drawing.SystemColors.Control
        Me.optPhaseSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhaseSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhaseSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhaseSet.Location = New System.Drawing.Point(8, 80)
        Me.optPhaseSet.Name = "optPhaseSet"
        Me.optPhaseSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhaseSet.Size = New System.Drawing.Size(45, 17)
        Me.optPhaseSet.TabIndex = 3
        Me.optPhaseSet.TabStop = True
        Me.optPhaseSet.Text = "Set"
        Me.optPhaseSet.UseVisualStyleBackColor = False
        '
        'txtPhaseData
        '
        Me.txtPhaseData.AcceptsReturn = True
        Me.txtPhaseData.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhaseData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhaseData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhaseData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhaseData.Location = New System.Drawing.Point(168, 64)
        Me.txtPhaseData.MaxLength = 0
        Me.txtPhaseData.Multiline = True
        Me.txtPhaseData.Name = "txtPhaseData"
        Me.txtPhaseData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhaseData.Size = New System.Drawing.Size(332, 113)
        Me.txtPhaseData.TabIndex = 2
        '
        'cmdClearPhaseData
        '
        Me.cmdClearPhaseData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearPhaseData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearPhaseData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearPhaseData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearPhaseData.Location = New System.Drawing.Point(72, 120)
        Me.cmdClearPhaseData.Name = "cmdClearPhaseData"
        Me.cmdClearPhaseData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearPhaseData.Size = New System.Drawing.Size(41, 21)
        Me.cmdClearPhaseData.TabIndex = 1
        Me.cmdClearPhaseData.Text = "Clear"
        Me.cmdClearPhaseData.UseVisualStyleBackColor = False
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecordNumber.Location = New System.Drawing.Point(272, 24)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRecordNumber.Size = New System.Drawing.Size(81, 29)
        Me.lblRecordNumber.TabIndex = 116
        Me.lblRecordNumber.Text = "Record Number       (Decimal)"
        '
        'lblPhaseParameter
        '
        Me.lblPhaseParameter.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhaseParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhaseParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhaseParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhaseParameter.Location = New System.Drawing.Point(8, 16)
        Me.lblPhaseParameter.Name = "lblPhaseParameter"
        Me.lblPhaseParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhaseParameter.Size = New System.Drawing.Size(100, 14)
        Me.lblPhaseParameter.TabIndex = 7
        Me.lblPhaseParameter.Text = "Phase Parameter:"
        '
        'frmCarrier
        '
        Me.frmCarrier.BackColor = System.Drawing.SystemColors.Control
        Me.frmCarrier.Controls.Add(Me.txtCarrierDataSequence)
        Me.frmCarrier.Controls.Add(Me.lblCarrierDataSequence)
        Me.frmCarrier.Controls.Add(Me.ComboCarrier)
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOff)
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOn)
        Me.frmCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCarrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCarrier.Location = New System.Drawing.Point(0, 0)
        Me.frmCarrier.Name = "frmCarrier"
        Me.frmCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCarrier.Size = New System.Drawing.Size(296, 89)
        Me.frmCarrier.TabIndex = 14
        Me.frmCarrier.TabStop = False
        Me.frmCarrier.Text = "CARRIER"
        '
        'txtCarrierDataSequence
        '
        Me.txtCarrierDataSequence.AcceptsReturn = True
        Me.txtCarrierDataSequence.BackColor = System.Drawing.SystemColors.Window
        Me.txtCarrierDataSequence.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCarrierDataSequence.Enabled = False
        Me.txtCarrierDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCarrierDataSequence.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCarrierDataSequence.Location = New System.Drawing.Point(248, 16)
        Me.txtCarrierDataSequence.MaxLength = 4
        Me.txtCarrierDataSequence.Name = "txtCarrierDataSequence"
        Me.txtCarrierDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCarrierDataSequence.Size = New System.Drawing.Size(33, 20)
        Me.txtCarrierDataSequence.TabIndex = 64
        Me.txtCarrierDataSequence.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCarrierDataSequence
        '
        Me.lblCarrierDataSequence.BackColor = System.Drawing.SystemColors.Control
        Me.lblCarrierDataSequence.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCarrierDataSequence.Enabled = False
        Me.lblCarrierDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarrierDataSequence.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCarrierDataSequence.Location = New System.Drawing.Point(114, 16)
        Me.lblCarrierDataSequence.Name = "lblCarrierDataSequence"
        Me.lblCarrierDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCarrierDataSequence.Size = New System.Drawing.Size(137, 17)
        Me.lblCarrierDataSequence.TabIndex = 65
        Me.lblCarrierDataSequence.Text = "Data Sequence (if required)"
        '
        'ComboCarrier
        '
        Me.ComboCarrier.BackColor = System.Drawing.SystemColors.Window
        Me.ComboCarrier.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCarrier.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCarrier.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - All Zeroes", "01 - All Ones", "02 - Pseudo Random w/Midamble 0", "03 - Pseudo Random w/Midamble 1", "04 - Pseudo Random w/Midamble 2", "05 - Pseudo Random w/Midamble 3", "06 - Pseudo Random w/Midamble 4", "07 - Pseudo Random w/Midamble 5", "08 - Pseudo Random w/Midamble 6", "09 - Pseudo Random w/Midamble 7", "0A - RACH Burst", "0C - Pseudo Random w/Midamble 0, Two Time Slot", "0D - Pseudo Random w/Midamble 0, Three Time Slot", "12 - 8PSK pseudo random sequence w/midamble 0", "13 - 8PSK pseudo random sequence w/midamble 1", "14 - 8PSK pseudo random sequence w/midamble 2", "15 - 8PSK pseudo random sequence w/midamble 3", "16 - 8PSK pseudo random sequence w/midamble 4", "17 - 8PSK pseudo random sequence w/midamble 5", "18 - 8PSK pseudo random sequence w/midamble 6", "19 - 8PSK pseudo random sequence w/midamble 7", "22 - 8PSK modulation repeating sequence w/midamble 0", "23 - 8PSK modulation repeating sequence w/midamble 1", "24 - 8PSK modulation repeating sequence w/midamble 2", "25 - 8PSK modulation repeating sequence w/midamble 3", "26 - 8PSK modulation repeating sequence w/midamble 4", "27 - 8PSK modulation repeating sequence w/midamble 5", "28 - 8PSK modulation repeating sequence w/midamble 6", "29 - 8PSK modulation repeating sequence w/midamble 7", "- Below are for SACCH_FACCH PA Boost", "40 - All Zeroes", "41 - All Ones", "42 - Pseudo Random w/Midamble 0", "43 - Pseudo Random w/Midamble 1", "44 - Pseudo Random w/Midamble 2", "45 - Pseudo Random w/Midamble 3", "46 - Pseudo Random w/Midamble 4", "47 - Pseudo Random w/Midamble 5", "48 - Pseudo Random w/Midamble 6", "49 - Pseudo Random w/Midamble 7", "4A - RACH Burst", "4C - Pseudo Random w/Midamble 0, Two Time Slot", "4D - Pseudo Random w/Midamble 0, Three Time Slot"})
        Me.ComboCarrier.Location = New System.Drawing.Point(8, 48)
        Me.ComboCarrier.Name = "ComboCarrier"
        Me.ComboCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboCarrier.Size = New System.Drawing.Size(281, 21)
        Me.ComboCarrier.TabIndex = 17
        Me.ComboCarrier.Text = "Carrier Options"
        '
        'cmdCarrierOff
        '
        Me.cmdCarrierOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOff.Location = New System.Drawing.Point(72, 16)
        Me.cmdCarrierOff.Name = "cmdCarrierOff"
        Me.cmdCarrierOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOff.Size = New System.Drawing.Size(40, 21)
        Me.cmdCarrierOff.TabIndex = 15
        Me.cmdCarrierOff.Text = "OFF"
        Me.cmdCarrierOff.UseVisualStyleBackColor = False
        '
        'cmdCarrierOn
        '
        Me.cmdCarrierOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOn.Location = New System.Drawing.Point(24, 16)
        Me.cmdCarrierOn.Name = "cmdCarrierOn"
        Me.cmdCarrierOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOn.Size = New System.Drawing.Size(40, 21)
        Me.cmdCarrierOn.TabIndex = 16
        Me.cmdCarrierOn.Text = "ON"
        Me.cmdCarrierOn.UseVisualStyleBackColor = False
        '
        'frmSetRFPower
        '
        Me.frmSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetRFPower.Controls.Add(Me.UpDownSET_RF_PWR)
        Me.frmSetRFPower.Controls.Add(Me.cmdSetRFPower)
        Me.frmSetRFPower.Controls.Add(Me.lblPowerStep)
        Me.frmSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetRFPower.Location = New System.Drawing.Point(432, 168)
        Me.frmSetRFPower.Name = "frmSetRFPower"
        Me.frmSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetRFPower.Size = New System.Drawing.Size(105, 65)
        Me.frmSetRFPower.TabIndex = 18
        Me.frmSetRFPower.TabStop = False
        Me.frmSetRFPower.Text = "SET_RF_PWR"
        '
        'UpDownSET_RF_PWR
        '
        Me.UpDownSET_RF_PWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSET_RF_PWR.Location = New System.Drawing.Point(32, 16)
        Me.UpDownSET_RF_PWR.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.UpDownSET_RF_PWR.Name = "UpDownSET_RF_PWR"
        Me.UpDownSET_RF_PWR.Size = New System.Drawing.Size(40, 20)
        Me.UpDownSET_RF_PWR.TabIndex = 23
        Me.UpDownSET_RF_PWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetRFPower
        '
        Me.cmdSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetRFPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetRFPower.Location = New System.Drawing.Point(32, 40)
        Me.cmdSetRFPower.Name = "cmdSetRFPower"
        Me.cmdSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetRFPower.Size = New System.Drawing.Size(41, 21)
        Me.cmdSetRFPower.TabIndex = 21
        Me.cmdSetRFPower.Text = "Set"
        Me.cmdSetRFPower.UseVisualStyleBackColor = False
        '
        'lblPowerStep
        '
        Me.lblPowerStep.BackColor = System.Drawing.SystemColors.Control
        Me.lblPowerStep.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPowerStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerStep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPowerStep.Location = New System.Drawing.Point(8, 16)
        Me.lblPowerStep.Name = "lblPowerStep"
        Me.lblPowerStep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPowerStep.Size = New System.Drawing.Size(25, 33)
        Me.lblPowerStep.TabIndex = 22
        Me.lblPowerStep.Text = "PA Lvl"
        Me.lblPowerStep.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form3G_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(4, 10)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmRQEP)
        Me.Controls.Add(Me.frmL1T_TFTS)
        Me.Controls.Add(Me.frmL1T_TWRC)
        Me.Controls.Add(Me.frmL1T_TOLS)
        Me.Controls.Add(Me.frmL1T_TRRC)
        Me.Controls.Add(Me.frmL1T_THEG)
        Me.Controls.Add(Me.frmL1T_TCCT)
        Me.Controls.Add(Me.frmRSSI_RSCP)
        Me.Controls.Add(Me.frmGPRS_SEND)
        Me.Controls.Add(Me.frmEGPM)
        Me.Controls.Add(Me.frmGPRSLPB)
        Me.Controls.Add(Me.frmTLPB)
        Me.Controls.Add(Me.frmSCMP)
        Me.Controls.Add(Me.frmSmartcard)
        Me.Controls.Add(Me.frmWriteDA)
        Me.Controls.Add(Me.frmRTCC)
        Me.Controls.Add(Me.frmAD)
        Me.Controls.Add(Me.FrmPhase)
        Me.Controls.Add(Me.frmCarrier)
        Me.Controls.Add(Me.frmSetRFPower)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "Form3G_1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmRQEP.ResumeLayout(False)
        Me.frmRQEP.PerformLayout()
        Me.frmL1T_TFTS.ResumeLayout(False)
        Me.frmL1T_TFTS.PerformLayout()
        Me.frmL1T_TFTSFrame.ResumeLayout(False)
        Me.frmL1T_TWRC.ResumeLayout(False)
        Me.frmL1T_TWRC.PerformLayout()
        Me.frmL1T_TOLS.ResumeLayout(False)
        Me.frmL1T_TOLS.PerformLayout()
        Me.frmL1T_TRRC.ResumeLayout(False)
        Me.frmL1T_TRRC.PerformLayout()
        Me.frmL1T_THEG.ResumeLayout(False)
        Me.frmL1T_TCCT.ResumeLayout(False)
        Me.frmL1T_TCCT.PerformLayout()
        Me.frmRSSI_RSCP.ResumeLayout(False)
        Me.frmRSSI_RSCP.PerformLayout()
        Me.frmGPRS_SEND.ResumeLayout(False)
        CType(Me.UpDownPeak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownRLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLLCPDU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmEGPM.ResumeLayout(False)
        Me.frmEGPM.PerformLayout()
        Me.frmGPRSLPB.ResumeLayout(False)
        Me.frmGPRSLPB.PerformLayout()
        CType(Me.UpDownGPRSTavg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTiming, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGPRSTN0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTLPB.ResumeLayout(False)
        Me.frmTLPB.PerformLayout()
        CType(Me.UpDownTLPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSCMP.ResumeLayout(False)
        Me.frmSCMP.PerformLayout()
        Me.frmSmartcard.ResumeLayout(False)
        Me.frmSmartcard.PerformLayout()
        Me.frmWriteDA.ResumeLayout(False)
        Me.frmWriteDA.PerformLayout()
        Me.frmRTCC.ResumeLayout(False)
        Me.frmRTCC.PerformLayout()
        Me.frmAD.ResumeLayout(False)
        Me.frmAD.PerformLayout()
        Me.FrmPhase.ResumeLayout(False)
        Me.FrmPhase.PerformLayout()
        Me.frmCarrier.ResumeLayout(False)
        Me.frmCarrier.PerformLayout()
        Me.frmSetRFPower.ResumeLayout(False)
        CType(Me.UpDownSET_RF_PWR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
