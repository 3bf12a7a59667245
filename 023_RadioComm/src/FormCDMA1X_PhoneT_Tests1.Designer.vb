Partial Class FormCDMA1X_PhoneT_Tests1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>Private Sub InitializeComponent()
        Me.frmRTCCheck = New System.Windows.Forms.GroupBox()
        Me.cmdRTCCheck = New System.Windows.Forms.Button()
        Me.txtRTCCheck = New System.Windows.Forms.TextBox()
        Me.frmAudioTests = New System.Windows.Forms.GroupBox()
        Me.UpDownTrackLoAdj = New System.Windows.Forms.NumericUpDown()
        Me.UpDownRxAudLev = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTxPDM = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTxAudLev = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTxFSG = New System.Windows.Forms.NumericUpDown()
        Me.UpDownFSG = New System.Windows.Forms.NumericUpDown()
        Me.frmGPSSINAD = New System.Windows.Forms.GroupBox()
        Me.cmdGPSSINAD = New System.Windows.Forms.Button()
        Me.frmRxMute = New System.Windows.Forms.GroupBox()
        Me.cmdRxMute2 = New System.Windows.Forms.Button()
        Me.cmdRxMute1 = New System.Windows.Forms.Button()
        Me.frmRxDistortion = New System.Windows.Forms.GroupBox()
        Me.cmdRxDistortion = New System.Windows.Forms.Button()
        Me.frmRXResponse = New System.Windows.Forms.GroupBox()
        Me.cmdRxResponse = New System.Windows.Forms.Button()
        Me.frmRXHum = New System.Windows.Forms.GroupBox()
        Me.cmdRxHum = New System.Windows.Forms.Button()
        Me.frmSinad = New System.Windows.Forms.GroupBox()
        Me.cmdSinad = New System.Windows.Forms.Button()
        Me.frmTxMute = New System.Windows.Forms.GroupBox()
        Me.cmdTxMute2 = New System.Windows.Forms.Button()
        Me.cmdTxMute1 = New System.Windows.Forms.Button()
        Me.frmTxDistortion = New System.Windows.Forms.GroupBox()
        Me.cmdTxDistortion = New System.Windows.Forms.Button()
        Me.frmTxResponse = New System.Windows.Forms.GroupBox()
        Me.cmdTxResponse = New System.Windows.Forms.Button()
        Me.frmTxHum = New System.Windows.Forms.GroupBox()
        Me.cmdTxHum = New System.Windows.Forms.Button()
        Me.frmRXAudio = New System.Windows.Forms.GroupBox()
        Me.UpDownRxAudioLev = New System.Windows.Forms.NumericUpDown()
        Me.cmdSetupRXAudio = New System.Windows.Forms.Button()
        Me.LineRXAudio = New System.Windows.Forms.Label()
        Me.lblRxAudioLev = New System.Windows.Forms.Label()
        Me.frmSATDev = New System.Windows.Forms.GroupBox()
        Me.UpDownSATDevLev = New System.Windows.Forms.NumericUpDown()
        Me.cmdSetupSATDev = New System.Windows.Forms.Button()
        Me.LineSATDev = New System.Windows.Forms.Label()
        Me.lblSATDevLev = New System.Windows.Forms.Label()
        Me.frmDTMFDev = New System.Windows.Forms.GroupBox()
        Me.UpDownDTMFDevLev = New System.Windows.Forms.NumericUpDown()
        Me.cmdSetupDTMFDev = New System.Windows.Forms.Button()
        Me.LineDTMFDev = New System.Windows.Forms.Label()
        Me.lblDTMFDevLev = New System.Windows.Forms.Label()
        Me.frmSTDev = New System.Windows.Forms.GroupBox()
        Me.cmdSetupSTDev = New System.Windows.Forms.Button()
        Me.LineSTDev = New System.Windows.Forms.Label()
        Me.frmMicDev = New System.Windows.Forms.GroupBox()
        Me.UpDownMicDevAudLev = New System.Windows.Forms.NumericUpDown()
        Me.cmdSetupMicDev = New System.Windows.Forms.Button()
        Me.LineMaxDev = New System.Windows.Forms.Label()
        Me.lblMaxDevAudLev = New System.Windows.Forms.Label()
        Me.txtAudioChannel = New System.Windows.Forms.TextBox()
        Me.txtPDM = New System.Windows.Forms.TextBox()
        Me.lblFSG = New System.Windows.Forms.Label()
        Me.lblAudioChannel = New System.Windows.Forms.Label()
        Me.lblTxFSG = New System.Windows.Forms.Label()
        Me.lblTxAudLev = New System.Windows.Forms.Label()
        Me.lblRxAudLev = New System.Windows.Forms.Label()
        Me.lblTxPDM = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.lblPDM = New System.Windows.Forms.Label()
        Me.lblTrackLoAdj = New System.Windows.Forms.Label()
        Me.frmRTCCheck.SuspendLayout()
        Me.frmAudioTests.SuspendLayout()
        CType(Me.UpDownTrackLoAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownRxAudLev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxPDM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxAudLev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxFSG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownFSG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGPSSINAD.SuspendLayout()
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
        CType(Me.UpDownRxAudioLev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmSATDev.SuspendLayout()
        CType(Me.UpDownSATDevLev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmDTMFDev.SuspendLayout()
        CType(Me.UpDownDTMFDevLev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmSTDev.SuspendLayout()
        Me.frmMicDev.SuspendLayout()
        CType(Me.UpDownMicDevAudLev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmRTCCheck
        '
        Me.frmRTCCheck.BackColor = System.Drawing.SystemColors.Control
        Me.frmRTCCheck.Controls.Add(Me.cmdRTCCheck)
        Me.frmRTCCheck.Controls.Add(Me.txtRTCCheck)
        Me.frmRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRTCCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRTCCheck.Location = New System.Drawing.Point(24, 40)
        Me.frmRTCCheck.Name = "frmRTCCheck"
        Me.frmRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRTCCheck.Size = New System.Drawing.Size(105, 73)
        Me.frmRTCCheck.TabIndex = 62
        Me.frmRTCCheck.TabStop = False
        Me.frmRTCCheck.Text = "RTC Test"
        '
        'cmdRTCCheck
        '
        Me.cmdRTCCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRTCCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRTCCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRTCCheck.Location = New System.Drawing.Point(16, 16)
        Me.cmdRTCCheck.Name = "cmdRTCCheck"
        Me.cmdRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRTCCheck.Size = New System.Drawing.Size(73, 19)
        Me.cmdRTCCheck.TabIndex = 64
        Me.cmdRTCCheck.Text = "Execute"
        Me.cmdRTCCheck.UseVisualStyleBackColor = False
        '
        'txtRTCCheck
        '
        Me.txtRTCCheck.AcceptsReturn = True
        Me.txtRTCCheck.BackColor = System.Drawing.SystemColors.Window
        Me.txtRTCCheck.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRTCCheck.Enabled = False
        Me.txtRTCCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTCCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRTCCheck.Location = New System.Drawing.Point(24, 40)
        Me.txtRTCCheck.MaxLength = 0
        Me.txtRTCCheck.Name = "txtRTCCheck"
        Me.txtRTCCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRTCCheck.Size = New System.Drawing.Size(57, 19)
        Me.txtRTCCheck.TabIndex = 63
        Me.txtRTCCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmAudioTests
        '
        Me.frmAudioTests.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudioTests.Controls.Add(Me.UpDownTrackLoAdj)
        Me.frmAudioTests.Controls.Add(Me.UpDownRxAudLev)
        Me.frmAudioTests.Controls.Add(Me.UpDownTxPDM)
        Me.frmAudioTests.Controls.Add(Me.UpDownTxAudLev)
        Me.frmAudioTests.Controls.Add(Me.UpDownTxFSG)
        Me.frmAudioTests.Controls.Add(Me.UpDownFSG)
        Me.frmAudioTests.Controls.Add(Me.frmGPSSINAD)
        Me.frmAudioTests.Controls.Add(Me.frmRxMute)
        Me.frmAudioTests.Controls.Add(Me.frmRxDistortion)
        Me.frmAudioTests.Controls.Add(Me.frmRXResponse)
        Me.frmAudioTests.Controls.Add(Me.frmRXHum)
        Me.frmAudioTests.Controls.Add(Me.frmSinad)
        Me.frmAudioTests.Controls.Add(Me.frmTxMute)
        Me.frmAudioTests.Controls.Add(Me.frmTxDistortion)
        Me.frmAudioTests.Controls.Add(Me.frmTxResponse)
        Me.frmAudioTests.Controls.Add(Me.frmTxHum)
        Me.frmAudioTests.Controls.Add(Me.frmRXAudio)
        Me.frmAudioTests.Controls.Add(Me.frmSATDev)
        Me.frmAudioTests.Controls.Add(Me.frmDTMFDev)
        Me.frmAudioTests.Controls.Add(Me.frmSTDev)
        Me.frmAudioTests.Controls.Add(Me.frmMicDev)
        Me.frmAudioTests.Controls.Add(Me.txtAudioChannel)
        Me.frmAudioTests.Controls.Add(Me.txtPDM)
        Me.frmAudioTests.Controls.Add(Me.lblFSG)
        Me.frmAudioTests.Controls.Add(Me.lblAudioChannel)
        Me.frmAudioTests.Controls.Add(Me.lblTxFSG)
        Me.frmAudioTests.Controls.Add(Me.lblTxAudLev)
        Me.frmAudioTests.Controls.Add(Me.lblRxAudLev)
        Me.frmAudioTests.Controls.Add(Me.lblTxPDM)
        Me.frmAudioTests.Controls.Add(Me.Line2)
        Me.frmAudioTests.Controls.Add(Me.lblPDM)
        Me.frmAudioTests.Controls.Add(Me.lblTrackLoAdj)
        Me.frmAudioTests.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudioTests.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudioTests.Location = New System.Drawing.Point(192, 32)
        Me.frmAudioTests.Name = "frmAudioTests"
        Me.frmAudioTests.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudioTests.Size = New System.Drawing.Size(433, 361)
        Me.frmAudioTests.TabIndex = 0
        Me.frmAudioTests.TabStop = False
        Me.frmAudioTests.Text = "Audio Tests"
        '
        'UpDownTrackLoAdj
        '
        Me.UpDownTrackLoAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTrackLoAdj.Location = New System.Drawing.Point(336, 216)
        Me.UpDownTrackLoAdj.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownTrackLoAdj.Name = "UpDownTrackLoAdj"
        Me.UpDownTrackLoAdj.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTrackLoAdj.TabIndex = 80
        Me.UpDownTrackLoAdj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownTrackLoAdj.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'UpDownRxAudLev
        '
        Me.UpDownRxAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownRxAudLev.Location = New System.Drawing.Point(336, 176)
        Me.UpDownRxAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownRxAudLev.Name = "UpDownRxAudLev"
        Me.UpDownRxAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownRxAudLev.TabIndex = 79
        Me.UpDownRxAudLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownRxAudLev.Value = New Decimal(New Integer() {9929, 0, 0, 0})
        '
        'UpDownTxPDM
        '
        Me.UpDownTxPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxPDM.Location = New System.Drawing.Point(120, 240)
        Me.UpDownTxPDM.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownTxPDM.Name = "UpDownTxPDM"
        Me.UpDownTxPDM.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTxPDM.TabIndex = 78
        Me.UpDownTxPDM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownTxPDM.Value = New Decimal(New Integer() {325, 0, 0, 0})
        '
        'UpDownTxAudLev
        '
        Me.UpDownTxAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxAudLev.Location = New System.Drawing.Point(120, 200)
        Me.UpDownTxAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownTxAudLev.Name = "UpDownTxAudLev"
        Me.UpDownTxAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTxAudLev.TabIndex = 77
        Me.UpDownTxAudLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownTxAudLev.Value = New Decimal(New Integer() {21598, 0, 0, 0})
        '
        'UpDownTxFSG
        '
        Me.UpDownTxFSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxFSG.Location = New System.Drawing.Point(120, 160)
        Me.UpDownTxFSG.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownTxFSG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTxFSG.Name = "UpDownTxFSG"
        Me.UpDownTxFSG.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxFSG.TabIndex = 76
        Me.UpDownTxFSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownTxFSG.Value = New Decimal(New Integer() {61, 0, 0, 0})
        '
        'UpDownFSG
        '
        Me.UpDownFSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownFSG.Location = New System.Drawing.Point(288, 16)
        Me.UpDownFSG.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownFSG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownFSG.Name = "UpDownFSG"
        Me.UpDownFSG.Size = New System.Drawing.Size(48, 20)
        Me.UpDownFSG.TabIndex = 71
        Me.UpDownFSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownFSG.Value = New Decimal(New Integer() {61, 0, 0, 0})
        '
        'frmGPSSINAD
        '
        Me.frmGPSSINAD.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSSINAD.Controls.Add(Me.cmdGPSSINAD)
        Me.frmGPSSINAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSSINAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSSINAD.Location = New System.Drawing.Point(328, 304)
        Me.frmGPSSINAD.Name = "frmGPSSINAD"
        Me.frmGPSSINAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSSINAD.Size = New System.Drawing.Size(94, 41)
        Me.frmGPSSINAD.TabIndex = 65
        Me.frmGPSSINAD.TabStop = False
        Me.frmGPSSINAD.Text = "GPS SINAD"
        '
        'cmdGPSSINAD
        '
        Me.cmdGPSSINAD.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSSINAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSSINAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSSINAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSSINAD.Location = New System.Drawing.Point(16, 16)
        Me.cmdGPSSINAD.Name = "cmdGPSSINAD"
        Me.cmdGPSSINAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSSINAD.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSSINAD.TabIndex = 66
        Me.cmdGPSSINAD.Text = "Setup"
        Me.cmdGPSSINAD.UseVisualStyleBackColor = False
        '
        'frmRxMute
        '
        Me.frmRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.frmRxMute.Controls.Add(Me.cmdRxMute2)
        Me.frmRxMute.Controls.Add(Me.cmdRxMute1)
        Me.frmRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRxMute.Location = New System.Drawing.Point(215, 296)
        Me.frmRxMute.Name = "frmRxMute"
        Me.frmRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRxMute.Size = New System.Drawing.Size(107, 59)
        Me.frmRxMute.TabIndex = 47
        Me.frmRxMute.TabStop = False
        Me.frmRxMute.Text = "RX Audio Muting"
        '
        'cmdRxMute2
        '
        Me.cmdRxMute2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxMute2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxMute2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxMute2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxMute2.Location = New System.Drawing.Point(17, 34)
        Me.cmdRxMute2.Name = "cmdRxMute2"
        Me.cmdRxMute2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxMute2.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxMute2.TabIndex = 48
        Me.cmdRxMute2.Text = "Mute RX"
        Me.cmdRxMute2.UseVisualStyleBackColor = False
        '
        'cmdRxMute1
        '
        Me.cmdRxMute1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxMute1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxMute1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxMute1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxMute1.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxMute1.Name = "cmdRxMute1"
        Me.cmdRxMute1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxMute1.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxMute1.TabIndex = 49
        Me.cmdRxMute1.Text = "Setup"
        Me.cmdRxMute1.UseVisualStyleBackColor = False
        '
        'frmRxDistortion
        '
        Me.frmRxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.frmRxDistortion.Controls.Add(Me.cmdRxDistortion)
        Me.frmRxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRxDistortion.Location = New System.Drawing.Point(215, 152)
        Me.frmRxDistortion.Name = "frmRxDistortion"
        Me.frmRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRxDistortion.Size = New System.Drawing.Size(103, 41)
        Me.frmRxDistortion.TabIndex = 45
        Me.frmRxDistortion.TabStop = False
        Me.frmRxDistortion.Text = "RX Distortion"
        '
        'cmdRxDistortion
        '
        Me.cmdRxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxDistortion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxDistortion.Name = "cmdRxDistortion"
        Me.cmdRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxDistortion.TabIndex = 46
        Me.cmdRxDistortion.Text = "Setup"
        Me.cmdRxDistortion.UseVisualStyleBackColor = False
        '
        'frmRXResponse
        '
        Me.frmRXResponse.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXResponse.Controls.Add(Me.cmdRxResponse)
        Me.frmRXResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXResponse.Location = New System.Drawing.Point(215, 200)
        Me.frmRXResponse.Name = "frmRXResponse"
        Me.frmRXResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXResponse.Size = New System.Drawing.Size(103, 41)
        Me.frmRXResponse.TabIndex = 43
        Me.frmRXResponse.TabStop = False
        Me.frmRXResponse.Text = "RX Response"
        '
        'cmdRxResponse
        '
        Me.cmdRxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxResponse.Name = "cmdRxResponse"
        Me.cmdRxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxResponse.TabIndex = 44
        Me.cmdRxResponse.Text = "Setup"
        Me.cmdRxResponse.UseVisualStyleBackColor = False
        '
        'frmRXHum
        '
        Me.frmRXHum.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXHum.Controls.Add(Me.cmdRxHum)
        Me.frmRXHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXHum.Location = New System.Drawing.Point(215, 248)
        Me.frmRXHum.Name = "frmRXHum"
        Me.frmRXHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXHum.Size = New System.Drawing.Size(103, 41)
        Me.frmRXHum.TabIndex = 41
        Me.frmRXHum.TabStop = False
        Me.frmRXHum.Text = "RX Hum&&Noise"
        '
        'cmdRxHum
        '
        Me.cmdRxHum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxHum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxHum.Name = "cmdRxHum"
        Me.cmdRxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxHum.TabIndex = 42
        Me.cmdRxHum.Text = "Setup"
        Me.cmdRxHum.UseVisualStyleBackColor = False
        '
        'frmSinad
        '
        Me.frmSinad.BackColor = System.Drawing.SystemColors.Control
        Me.frmSinad.Controls.Add(Me.cmdSinad)
        Me.frmSinad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSinad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSinad.Location = New System.Drawing.Point(328, 248)
        Me.frmSinad.Name = "frmSinad"
        Me.frmSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSinad.Size = New System.Drawing.Size(94, 41)
        Me.frmSinad.TabIndex = 39
        Me.frmSinad.TabStop = False
        Me.frmSinad.Text = "SINAD"
        '
        'cmdSinad
        '
        Me.cmdSinad.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSinad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSinad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSinad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSinad.Location = New System.Drawing.Point(16, 16)
        Me.cmdSinad.Name = "cmdSinad"
        Me.cmdSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSinad.Size = New System.Drawing.Size(57, 19)
        Me.cmdSinad.TabIndex = 40
        Me.cmdSinad.Text = "Setup"
        Me.cmdSinad.UseVisualStyleBackColor = False
        '
        'frmTxMute
        '
        Me.frmTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxMute.Controls.Add(Me.cmdTxMute2)
        Me.frmTxMute.Controls.Add(Me.cmdTxMute1)
        Me.frmTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxMute.Location = New System.Drawing.Point(8, 152)
        Me.frmTxMute.Name = "frmTxMute"
        Me.frmTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxMute.Size = New System.Drawing.Size(100, 59)
        Me.frmTxMute.TabIndex = 36
        Me.frmTxMute.TabStop = False
        Me.frmTxMute.Text = "TX Audio Muting"
        '
        'cmdTxMute2
        '
        Me.cmdTxMute2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxMute2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxMute2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxMute2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxMute2.Location = New System.Drawing.Point(17, 34)
        Me.cmdTxMute2.Name = "cmdTxMute2"
        Me.cmdTxMute2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxMute2.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute2.TabIndex = 37
        Me.cmdTxMute2.Text = "Mute TX"
        Me.cmdTxMute2.UseVisualStyleBackColor = False
        '
        'cmdTxMute1
        '
        Me.cmdTxMute1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxMute1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxMute1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxMute1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxMute1.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxMute1.Name = "cmdTxMute1"
        Me.cmdTxMute1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxMute1.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute1.TabIndex = 38
        Me.cmdTxMute1.Text = "Setup"
        Me.cmdTxMute1.UseVisualStyleBackColor = False
        '
        'frmTxDistortion
        '
        Me.frmTxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxDistortion.Controls.Add(Me.cmdTxDistortion)
        Me.frmTxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxDistortion.Location = New System.Drawing.Point(8, 312)
        Me.frmTxDistortion.Name = "frmTxDistortion"
        Me.frmTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxDistortion.Size = New System.Drawing.Size(100, 41)
        Me.frmTxDistortion.TabIndex = 34
        Me.frmTxDistortion.TabStop = False
        Me.frmTxDistortion.Text = "TX Distortion"
        '
        'cmdTxDistortion
        '
        Me.cmdTxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxDistortion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxDistortion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxDistortion.Name = "cmdTxDistortion"
        Me.cmdTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxDistortion.TabIndex = 35
        Me.cmdTxDistortion.Text = "Setup"
        Me.cmdTxDistortion.UseVisualStyleBackColor = False
        '
        'frmTxResponse
        '
        Me.frmTxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxResponse.Controls.Add(Me.cmdTxResponse)
        Me.frmTxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxResponse.Location = New System.Drawing.Point(8, 264)
        Me.frmTxResponse.Name = "frmTxResponse"
        Me.frmTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxResponse.Size = New System.Drawing.Size(100, 41)
        Me.frmTxResponse.TabIndex = 32
        Me.frmTxResponse.TabStop = False
        Me.frmTxResponse.Text = "TX Response"
        '
        'cmdTxResponse
        '
        Me.cmdTxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxResponse.Name = "cmdTxResponse"
        Me.cmdTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxResponse.TabIndex = 33
        Me.cmdTxResponse.Text = "Setup"
        Me.cmdTxResponse.UseVisualStyleBackColor = False
        '
        'frmTxHum
        '
        Me.frmTxHum.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxHum.Controls.Add(Me.cmdTxHum)
        Me.frmTxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxHum.Location = New System.Drawing.Point(8, 216)
        Me.frmTxHum.Name = "frmTxHum"
        Me.frmTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxHum.Size = New System.Drawing.Size(100, 41)
        Me.frmTxHum.TabIndex = 30
        Me.frmTxHum.TabStop = False
        Me.frmTxHum.Text = "TX Hum&&Noise"
        '
        'cmdTxHum
        '
        Me.cmdTxHum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxHum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxHum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxHum.Name = "cmdTxHum"
        Me.cmdTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxHum.TabIndex = 31
        Me.cmdTxHum.Text = "Setup"
        Me.cmdTxHum.UseVisualStyleBackColor = False
        '
        'frmRXAudio
        '
        Me.frmRXAudio.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXAudio.Controls.Add(Me.UpDownRxAudioLev)
        Me.frmRXAudio.Controls.Add(Me.cmdSetupRXAudio)
        Me.frmRXAudio.Controls.Add(Me.LineRXAudio)
        Me.frmRXAudio.Controls.Add(Me.lblRxAudioLev)
        Me.frmRXAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXAudio.Location = New System.Drawing.Point(296, 40)
        Me.frmRXAudio.Name = "frmRXAudio"
        Me.frmRXAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXAudio.Size = New System.Drawing.Size(73, 89)
        Me.frmRXAudio.TabIndex = 25
        Me.frmRXAudio.TabStop = False
        Me.frmRXAudio.Text = "RX Audio"
        '
        'UpDownRxAudioLev
        '
        Me.UpDownRxAudioLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownRxAudioLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownRxAudioLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownRxAudioLev.Name = "UpDownRxAudioLev"
        Me.UpDownRxAudioLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownRxAudioLev.TabIndex = 73
        Me.UpDownRxAudioLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownRxAudioLev.Value = New Decimal(New Integer() {9929, 0, 0, 0})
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
        Me.cmdSetupRXAudio.TabIndex = 27
        Me.cmdSetupRXAudio.Text = "Setup"
        Me.cmdSetupRXAudio.UseVisualStyleBackColor = False
        '
        'LineRXAudio
        '
        Me.LineRXAudio.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineRXAudio.Location = New System.Drawing.Point(8, 40)
        Me.LineRXAudio.Name = "LineRXAudio"
        Me.LineRXAudio.Size = New System.Drawing.Size(56, 1)
        Me.LineRXAudio.TabIndex = 29
        '
        'lblRxAudioLev
        '
        Me.lblRxAudioLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAudioLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAudioLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAudioLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAudioLev.Location = New System.Drawing.Point(8, 48)
        Me.lblRxAudioLev.Name = "lblRxAudioLev"
        Me.lblRxAudioLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAudioLev.Size = New System.Drawing.Size(57, 17)
        Me.lblRxAudioLev.TabIndex = 29
        Me.lblRxAudioLev.Text = "Aud Lev"
        '
        'frmSATDev
        '
        Me.frmSATDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmSATDev.Controls.Add(Me.UpDownSATDevLev)
        Me.frmSATDev.Controls.Add(Me.cmdSetupSATDev)
        Me.frmSATDev.Controls.Add(Me.LineSATDev)
        Me.frmSATDev.Controls.Add(Me.lblSATDevLev)
        Me.frmSATDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSATDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSATDev.Location = New System.Drawing.Point(224, 40)
        Me.frmSATDev.Name = "frmSATDev"
        Me.frmSATDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSATDev.Size = New System.Drawing.Size(73, 89)
        Me.frmSATDev.TabIndex = 20
        Me.frmSATDev.TabStop = False
        Me.frmSATDev.Text = "SAT Dev"
        '
        'UpDownSATDevLev
        '
        Me.UpDownSATDevLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSATDevLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownSATDevLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownSATDevLev.Name = "UpDownSATDevLev"
        Me.UpDownSATDevLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownSATDevLev.TabIndex = 73
        Me.UpDownSATDevLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSATDevLev.Value = New Decimal(New Integer() {218, 0, 0, 0})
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
        Me.cmdSetupSATDev.TabIndex = 22
        Me.cmdSetupSATDev.Text = "Setup"
        Me.cmdSetupSATDev.UseVisualStyleBackColor = False
        '
        'LineSATDev
        '
        Me.LineSATDev.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineSATDev.Location = New System.Drawing.Point(8, 40)
        Me.LineSATDev.Name = "LineSATDev"
        Me.LineSATDev.Size = New System.Drawing.Size(56, 1)
        Me.LineSATDev.TabIndex = 24
        '
        'lblSATDevLev
        '
        Me.lblSATDevLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblSATDevLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSATDevLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSATDevLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSATDevLev.Location = New System.Drawing.Point(8, 48)
        Me.lblSATDevLev.Name = "lblSATDevLev"
        Me.lblSATDevLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSATDevLev.Size = New System.Drawing.Size(57, 17)
        Me.lblSATDevLev.TabIndex = 24
        Me.lblSATDevLev.Text = "SAT Lev"
        '
        'frmDTMFDev
        '
        Me.frmDTMFDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmDTMFDev.Controls.Add(Me.UpDownDTMFDevLev)
        Me.frmDTMFDev.Controls.Add(Me.cmdSetupDTMFDev)
        Me.frmDTMFDev.Controls.Add(Me.LineDTMFDev)
        Me.frmDTMFDev.Controls.Add(Me.lblDTMFDevLev)
        Me.frmDTMFDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDTMFDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDTMFDev.Location = New System.Drawing.Point(152, 40)
        Me.frmDTMFDev.Name = "frmDTMFDev"
        Me.frmDTMFDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDTMFDev.Size = New System.Drawing.Size(73, 89)
        Me.frmDTMFDev.TabIndex = 15
        Me.frmDTMFDev.TabStop = False
        Me.frmDTMFDev.Text = "DTMF Dev"
        '
        'UpDownDTMFDevLev
        '
        Me.UpDownDTMFDevLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDTMFDevLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownDTMFDevLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownDTMFDevLev.Name = "UpDownDTMFDevLev"
        Me.UpDownDTMFDevLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownDTMFDevLev.TabIndex = 73
        Me.UpDownDTMFDevLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownDTMFDevLev.Value = New Decimal(New Integer() {4352, 0, 0, 0})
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
        Me.cmdSetupDTMFDev.TabIndex = 17
        Me.cmdSetupDTMFDev.Text = "Setup"
        Me.cmdSetupDTMFDev.UseVisualStyleBackColor = False
        '
        'LineDTMFDev
        '
        Me.LineDTMFDev.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineDTMFDev.Location = New System.Drawing.Point(8, 40)
        Me.LineDTMFDev.Name = "LineDTMFDev"
        Me.LineDTMFDev.Size = New System.Drawing.Size(56, 1)
        Me.LineDTMFDev.TabIndex = 19
        '
        'lblDTMFDevLev
        '
        Me.lblDTMFDevLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblDTMFDevLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDTMFDevLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTMFDevLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDTMFDevLev.Location = New System.Drawing.Point(8, 48)
        Me.lblDTMFDevLev.Name = "lblDTMFDevLev"
        Me.lblDTMFDevLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDTMFDevLev.Size = New System.Drawing.Size(57, 17)
        Me.lblDTMFDevLev.TabIndex = 19
        Me.lblDTMFDevLev.Text = "DTMF Lev"
        '
        'frmSTDev
        '
        Me.frmSTDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmSTDev.Controls.Add(Me.cmdSetupSTDev)
        Me.frmSTDev.Controls.Add(Me.LineSTDev)
        Me.frmSTDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSTDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSTDev.Location = New System.Drawing.Point(80, 40)
        Me.frmSTDev.Name = "frmSTDev"
        Me.frmSTDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSTDev.Size = New System.Drawing.Size(73, 89)
        Me.frmSTDev.TabIndex = 13
        Me.frmSTDev.TabStop = False
        Me.frmSTDev.Text = "ST Dev"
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
        Me.cmdSetupSTDev.TabIndex = 14
        Me.cmdSetupSTDev.Text = "Setup"
        Me.cmdSetupSTDev.UseVisualStyleBackColor = False
        '
        'LineSTDev
        '
        Me.LineSTDev.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineSTDev.Location = New System.Drawing.Point(8, 40)
        Me.LineSTDev.Name = "LineSTDev"
        Me.LineSTDev.Size = New System.Drawing.Size(56, 1)
        Me.LineSTDev.TabIndex = 15
        '
        'frmMicDev
        '
        Me.frmMicDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmMicDev.Controls.Add(Me.UpDownMicDevAudLev)
        Me.frmMicDev.Controls.Add(Me.cmdSetupMicDev)
        Me.frmMicDev.Controls.Add(Me.LineMaxDev)
        Me.frmMicDev.Controls.Add(Me.lblMaxDevAudLev)
        Me.frmMicDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMicDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMicDev.Location = New System.Drawing.Point(8, 40)
        Me.frmMicDev.Name = "frmMicDev"
        Me.frmMicDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMicDev.Size = New System.Drawing.Size(73, 89)
        Me.frmMicDev.TabIndex = 8
        Me.frmMicDev.TabStop = False
        Me.frmMicDev.Text = "Mic Dev"
        '
        'UpDownMicDevAudLev
        '
        Me.UpDownMicDevAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownMicDevAudLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownMicDevAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownMicDevAudLev.Name = "UpDownMicDevAudLev"
        Me.UpDownMicDevAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownMicDevAudLev.TabIndex = 72
        Me.UpDownMicDevAudLev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownMicDevAudLev.Value = New Decimal(New Integer() {21598, 0, 0, 0})
        '
        'cmdSetupMicDev
        '
        Me.cmdSetupMicDev.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupMicDev.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupMicDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupMicDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupMicDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupMicDev.Name = "cmdSetupMicDev"
        Me.cmdSetupMicDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupMicDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupMicDev.TabIndex = 10
        Me.cmdSetupMicDev.Text = "Setup"
        Me.cmdSetupMicDev.UseVisualStyleBackColor = False
        '
        'LineMaxDev
        '
        Me.LineMaxDev.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineMaxDev.Location = New System.Drawing.Point(8, 40)
        Me.LineMaxDev.Name = "LineMaxDev"
        Me.LineMaxDev.Size = New System.Drawing.Size(56, 1)
        Me.LineMaxDev.TabIndex = 12
        '
        'lblMaxDevAudLev
        '
        Me.lblMaxDevAudLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxDevAudLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxDevAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxDevAudLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxDevAudLev.Location = New System.Drawing.Point(8, 48)
        Me.lblMaxDevAudLev.Name = "lblMaxDevAudLev"
        Me.lblMaxDevAudLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxDevAudLev.Size = New System.Drawing.Size(41, 17)
        Me.lblMaxDevAudLev.TabIndex = 12
        Me.lblMaxDevAudLev.Text = "Aud Lev"
        '
        'txtAudioChannel
        '
        Me.txtAudioChannel.AcceptsReturn = True
        Me.txtAudioChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtAudioChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAudioChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAudioChannel.Location = New System.Drawing.Point(56, 16)
        Me.txtAudioChannel.MaxLength = 0
        Me.txtAudioChannel.Name = "txtAudioChannel"
        Me.txtAudioChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudioChannel.Size = New System.Drawing.Size(44, 19)
        Me.txtAudioChannel.TabIndex = 7
        Me.txtAudioChannel.Text = "300"
        Me.txtAudioChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPDM
        '
        Me.txtPDM.AcceptsReturn = True
        Me.txtPDM.BackColor = System.Drawing.SystemColors.Window
        Me.txtPDM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPDM.Location = New System.Drawing.Point(176, 16)
        Me.txtPDM.MaxLength = 0
        Me.txtPDM.Name = "txtPDM"
        Me.txtPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPDM.Size = New System.Drawing.Size(41, 19)
        Me.txtPDM.TabIndex = 2
        Me.txtPDM.Text = "325"
        Me.txtPDM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFSG
        '
        Me.lblFSG.BackColor = System.Drawing.SystemColors.Control
        Me.lblFSG.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFSG.Location = New System.Drawing.Point(232, 19)
        Me.lblFSG.Name = "lblFSG"
        Me.lblFSG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFSG.Size = New System.Drawing.Size(49, 17)
        Me.lblFSG.TabIndex = 67
        Me.lblFSG.Text = "FSG:"
        Me.lblFSG.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblAudioChannel.Size = New System.Drawing.Size(49, 17)
        Me.lblAudioChannel.TabIndex = 61
        Me.lblAudioChannel.Text = "Channel:"
        Me.lblAudioChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTxFSG
        '
        Me.lblTxFSG.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxFSG.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxFSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxFSG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxFSG.Location = New System.Drawing.Point(120, 147)
        Me.lblTxFSG.Name = "lblTxFSG"
        Me.lblTxFSG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxFSG.Size = New System.Drawing.Size(65, 17)
        Me.lblTxFSG.TabIndex = 60
        Me.lblTxFSG.Text = "Tx FSG"
        '
        'lblTxAudLev
        '
        Me.lblTxAudLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAudLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAudLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAudLev.Location = New System.Drawing.Point(120, 184)
        Me.lblTxAudLev.Name = "lblTxAudLev"
        Me.lblTxAudLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAudLev.Size = New System.Drawing.Size(57, 17)
        Me.lblTxAudLev.TabIndex = 59
        Me.lblTxAudLev.Text = "Tx Aud Lev"
        '
        'lblRxAudLev
        '
        Me.lblRxAudLev.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAudLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAudLev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAudLev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAudLev.Location = New System.Drawing.Point(336, 160)
        Me.lblRxAudLev.Name = "lblRxAudLev"
        Me.lblRxAudLev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAudLev.Size = New System.Drawing.Size(65, 17)
        Me.lblRxAudLev.TabIndex = 58
        Me.lblRxAudLev.Text = "Rx Aud Lev"
        '
        'lblTxPDM
        '
        Me.lblTxPDM.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxPDM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxPDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxPDM.Location = New System.Drawing.Point(120, 224)
        Me.lblTxPDM.Name = "lblTxPDM"
        Me.lblTxPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxPDM.Size = New System.Drawing.Size(65, 17)
        Me.lblTxPDM.TabIndex = 57
        Me.lblTxPDM.Text = "Tx PDM"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(8, 136)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(416, 1)
        Me.Line2.TabIndex = 70
        '
        'lblPDM
        '
        Me.lblPDM.BackColor = System.Drawing.SystemColors.Control
        Me.lblPDM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPDM.Location = New System.Drawing.Point(128, 19)
        Me.lblPDM.Name = "lblPDM"
        Me.lblPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPDM.Size = New System.Drawing.Size(49, 17)
        Me.lblPDM.TabIndex = 56
        Me.lblPDM.Text = "Tx PDM:"
        '
        'lblTrackLoAdj
        '
        Me.lblTrackLoAdj.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrackLoAdj.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrackLoAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackLoAdj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrackLoAdj.Location = New System.Drawing.Point(336, 200)
        Me.lblTrackLoAdj.Name = "lblTrackLoAdj"
        Me.lblTrackLoAdj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrackLoAdj.Size = New System.Drawing.Size(73, 17)
        Me.lblTrackLoAdj.TabIndex = 55
        Me.lblTrackLoAdj.Text = "Track LO Adj"
        '
        'FormCDMA1X_PhoneT_Tests1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frmRTCCheck)
        Me.Controls.Add(Me.frmAudioTests)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_PhoneT_Tests1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmRTCCheck.ResumeLayout(False)
        Me.frmAudioTests.ResumeLayout(False)
        CType(Me.UpDownTrackLoAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownRxAudLev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxPDM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxAudLev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxFSG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownFSG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGPSSINAD.ResumeLayout(False)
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
        CType(Me.UpDownRxAudioLev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSATDev.ResumeLayout(False)
        CType(Me.UpDownSATDevLev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmDTMFDev.ResumeLayout(False)
        CType(Me.UpDownDTMFDevLev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSTDev.ResumeLayout(False)
        Me.frmMicDev.ResumeLayout(False)
        CType(Me.UpDownMicDevAudLev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents frmRTCCheck As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRTCCheck As System.Windows.Forms.Button
    Friend WithEvents txtRTCCheck As System.Windows.Forms.TextBox
    Friend WithEvents frmAudioTests As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownTrackLoAdj As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownRxAudLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownFSG As System.Windows.Forms.NumericUpDown
    Friend WithEvents frmGPSSINAD As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGPSSINAD As System.Windows.Forms.Button
    Friend WithEvents frmRxMute As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRxMute2 As System.Windows.Forms.Button
    Friend WithEvents cmdRxMute1 As System.Windows.Forms.Button
    Friend WithEvents frmRxDistortion As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRxDistortion As System.Windows.Forms.Button
    Friend WithEvents frmRXResponse As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRxResponse As System.Windows.Forms.Button
    Friend WithEvents frmRXHum As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRxHum As System.Windows.Forms.Button
    Friend WithEvents frmSinad As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSinad As System.Windows.Forms.Button
    Friend WithEvents frmTxMute As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTxMute2 As System.Windows.Forms.Button
    Friend WithEvents cmdTxMute1 As System.Windows.Forms.Button
    Friend WithEvents frmTxDistortion As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTxDistortion As System.Windows.Forms.Button
    Friend WithEvents frmTxResponse As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTxResponse As System.Windows.Forms.Button
    Friend WithEvents frmTxHum As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTxHum As System.Windows.Forms.Button
    Friend WithEvents frmRXAudio As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownRxAudioLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetupRXAudio As System.Windows.Forms.Button
    Friend WithEvents LineRXAudio As System.Windows.Forms.Label
    Friend WithEvents lblRxAudioLev As System.Windows.Forms.Label
    Friend WithEvents frmSATDev As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownSATDevLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetupSATDev As System.Windows.Forms.Button
    Friend WithEvents LineSATDev As System.Windows.Forms.Label
    Friend WithEvents lblSATDevLev As System.Windows.Forms.Label
    Friend WithEvents frmDTMFDev As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownDTMFDevLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetupDTMFDev As System.Windows.Forms.Button
    Friend WithEvents LineDTMFDev As System.Windows.Forms.Label
    Friend WithEvents lblDTMFDevLev As System.Windows.Forms.Label
    Friend WithEvents frmSTDev As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetupSTDev As System.Windows.Forms.Button
    Friend WithEvents LineSTDev As System.Windows.Forms.Label
    Friend WithEvents frmMicDev As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownMicDevAudLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetupMicDev As System.Windows.Forms.Button
    Friend WithEvents LineMaxDev As System.Windows.Forms.Label
    Friend WithEvents lblMaxDevAudLev As System.Windows.Forms.Label
    Friend WithEvents txtPDM As System.Windows.Forms.TextBox
    Friend WithEvents lblFSG As System.Windows.Forms.Label
    Friend WithEvents lblAudioChannel As System.Windows.Forms.Label
    Friend WithEvents lblTxFSG As System.Windows.Forms.Label
    Friend WithEvents lblTxAudLev As System.Windows.Forms.Label
    Friend WithEvents lblRxAudLev As System.Windows.Forms.Label
    Friend WithEvents lblTxPDM As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents lblPDM As System.Windows.Forms.Label
    Friend WithEvents lblTrackLoAdj As System.Windows.Forms.Label

End Class
