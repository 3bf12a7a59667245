Partial Friend Class FormCDMA1X_FTM_Tests1
    Inherits System.Windows.Forms.Form

    Public WithEvents lblRxAudLev As System.Windows.Forms.Label
    Public WithEvents lblTxAudLev As System.Windows.Forms.Label
    Public WithEvents lblTxFSG As System.Windows.Forms.Label
    Public WithEvents lblAudioChannel As System.Windows.Forms.Label
    Public WithEvents frmAudioTests As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmAudioTests = New System.Windows.Forms.GroupBox
        Me.UpDownTrackLoAdj = New System.Windows.Forms.NumericUpDown
        Me.UpDownRxAudLev = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxPDM = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxAudLev = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxFSG = New System.Windows.Forms.NumericUpDown
        Me.UpDownFSG = New System.Windows.Forms.NumericUpDown
        Me.frmGPSSINAD = New System.Windows.Forms.GroupBox
        Me.cmdGPSSINAD = New System.Windows.Forms.Button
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
        Me.frmRXAudio = New System.Windows.Forms.GroupBox
        Me.UpDownRxAudioLev = New System.Windows.Forms.NumericUpDown
        Me.cmdSetupRXAudio = New System.Windows.Forms.Button
        Me.LineRXAudio = New System.Windows.Forms.Label
        Me.lblRxAudioLev = New System.Windows.Forms.Label
        Me.frmSATDev = New System.Windows.Forms.GroupBox
        Me.UpDownSATDevLev = New System.Windows.Forms.NumericUpDown
        Me.cmdSetupSATDev = New System.Windows.Forms.Button
        Me.LineSATDev = New System.Windows.Forms.Label
        Me.lblSATDevLev = New System.Windows.Forms.Label
        Me.frmDTMFDev = New System.Windows.Forms.GroupBox
        Me.UpDownDTMFDevLev = New System.Windows.Forms.NumericUpDown
        Me.cmdSetupDTMFDev = New System.Windows.Forms.Button
        Me.LineDTMFDev = New System.Windows.Forms.Label
        Me.lblDTMFDevLev = New System.Windows.Forms.Label
        Me.frmSTDev = New System.Windows.Forms.GroupBox
        Me.cmdSetupSTDev = New System.Windows.Forms.Button
        Me.LineSTDev = New System.Windows.Forms.Label
        Me.frmMicDev = New System.Windows.Forms.GroupBox
        Me.UpDownMicDevAudLev = New System.Windows.Forms.NumericUpDown
        Me.cmdSetupMicDev = New System.Windows.Forms.Button
        Me.LineMaxDev = New System.Windows.Forms.Label
        Me.lblMaxDevAudLev = New System.Windows.Forms.Label
        Me.txtAudioChannel = New System.Windows.Forms.TextBox
        Me.txtPDM = New System.Windows.Forms.TextBox
        Me.lblFSG = New System.Windows.Forms.Label
        Me.lblAudioChannel = New System.Windows.Forms.Label
        Me.lblTxFSG = New System.Windows.Forms.Label
        Me.lblTxAudLev = New System.Windows.Forms.Label
        Me.lblRxAudLev = New System.Windows.Forms.Label
        Me.lblTxPDM = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblPDM = New System.Windows.Forms.Label
        Me.lblTrackLoAdj = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.frmAudioTests.SuspendLayout()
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
        Me.frmSATDev.SuspendLayout()
        Me.frmDTMFDev.SuspendLayout()
        Me.frmSTDev.SuspendLayout()
        Me.frmMicDev.SuspendLayout()
        Me.SuspendLayout()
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
        Me.frmAudioTests.Controls.Add(Me.lblPDM)
        Me.frmAudioTests.Controls.Add(Me.lblTrackLoAdj)
        Me.frmAudioTests.Location = New System.Drawing.Point(4, 4)
        Me.frmAudioTests.Name = "frmAudioTests"
        Me.frmAudioTests.Size = New System.Drawing.Size(433, 363)
        Me.frmAudioTests.TabIndex = 0
        Me.frmAudioTests.Text = "Audio Tests"
        Me.UpDownTrackLoAdj.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownTrackLoAdj.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTrackLoAdj.Location = New System.Drawing.Point(336, 216)
        Me.UpDownTrackLoAdj.Name = "UpDownTrackLoAdj"
        Me.UpDownTrackLoAdj.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTrackLoAdj.TabIndex = 1
        Me.UpDownRxAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownRxAudLev.Value = New Decimal(New Integer() {9929, 0, 0, 0})
        Me.UpDownRxAudLev.Location = New System.Drawing.Point(336, 176)
        Me.UpDownRxAudLev.Name = "UpDownRxAudLev"
        Me.UpDownRxAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownRxAudLev.TabIndex = 2
        Me.UpDownTxPDM.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownTxPDM.Value = New Decimal(New Integer() {325, 0, 0, 0})
        Me.UpDownTxPDM.Location = New System.Drawing.Point(120, 240)
        Me.UpDownTxPDM.Name = "UpDownTxPDM"
        Me.UpDownTxPDM.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTxPDM.TabIndex = 3
        Me.UpDownTxAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownTxAudLev.Value = New Decimal(New Integer() {21598, 0, 0, 0})
        Me.UpDownTxAudLev.Location = New System.Drawing.Point(120, 200)
        Me.UpDownTxAudLev.Name = "UpDownTxAudLev"
        Me.UpDownTxAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownTxAudLev.TabIndex = 4
        Me.UpDownTxFSG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTxFSG.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownTxFSG.Value = New Decimal(New Integer() {61, 0, 0, 0})
        Me.UpDownTxFSG.Location = New System.Drawing.Point(120, 160)
        Me.UpDownTxFSG.Name = "UpDownTxFSG"
        Me.UpDownTxFSG.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxFSG.TabIndex = 5
        Me.UpDownFSG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownFSG.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownFSG.Value = New Decimal(New Integer() {61, 0, 0, 0})
        Me.UpDownFSG.Location = New System.Drawing.Point(288, 16)
        Me.UpDownFSG.Name = "UpDownFSG"
        Me.UpDownFSG.Size = New System.Drawing.Size(48, 20)
        Me.UpDownFSG.TabIndex = 6
        Me.frmGPSSINAD.Controls.Add(Me.cmdGPSSINAD)
        Me.frmGPSSINAD.Controls.Add(Me.Line2)
        Me.frmGPSSINAD.Controls.Add(Me.Label1)
        Me.frmGPSSINAD.Location = New System.Drawing.Point(328, 304)
        Me.frmGPSSINAD.Name = "frmGPSSINAD"
        Me.frmGPSSINAD.Size = New System.Drawing.Size(94, 41)
        Me.frmGPSSINAD.TabIndex = 7
        Me.frmGPSSINAD.Text = "GPS SINAD"
        Me.cmdGPSSINAD.Location = New System.Drawing.Point(16, 16)
        Me.cmdGPSSINAD.Name = "cmdGPSSINAD"
        Me.cmdGPSSINAD.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSSINAD.TabIndex = 8
        Me.cmdGPSSINAD.Text = "Setup"
        Me.frmRxMute.Controls.Add(Me.cmdRxMute2)
        Me.frmRxMute.Controls.Add(Me.cmdRxMute1)
        Me.frmRxMute.Location = New System.Drawing.Point(215, 296)
        Me.frmRxMute.Name = "frmRxMute"
        Me.frmRxMute.Size = New System.Drawing.Size(107, 59)
        Me.frmRxMute.TabIndex = 9
        Me.frmRxMute.Text = "RX Audio Muting"
        Me.cmdRxMute2.Location = New System.Drawing.Point(17, 34)
        Me.cmdRxMute2.Name = "cmdRxMute2"
        Me.cmdRxMute2.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxMute2.TabIndex = 10
        Me.cmdRxMute2.Text = "Mute RX"
        Me.cmdRxMute1.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxMute1.Name = "cmdRxMute1"
        Me.cmdRxMute1.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxMute1.TabIndex = 11
        Me.cmdRxMute1.Text = "Setup"
        Me.frmRxDistortion.Controls.Add(Me.cmdRxDistortion)
        Me.frmRxDistortion.Location = New System.Drawing.Point(215, 152)
        Me.frmRxDistortion.Name = "frmRxDistortion"
        Me.frmRxDistortion.Size = New System.Drawing.Size(103, 41)
        Me.frmRxDistortion.TabIndex = 12
        Me.frmRxDistortion.Text = "RX Distortion"
        Me.cmdRxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxDistortion.Name = "cmdRxDistortion"
        Me.cmdRxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxDistortion.TabIndex = 13
        Me.cmdRxDistortion.Text = "Setup"
        Me.frmRXResponse.Controls.Add(Me.cmdRxResponse)
        Me.frmRXResponse.Location = New System.Drawing.Point(215, 200)
        Me.frmRXResponse.Name = "frmRXResponse"
        Me.frmRXResponse.Size = New System.Drawing.Size(103, 41)
        Me.frmRXResponse.TabIndex = 14
        Me.frmRXResponse.Text = "RX Response"
        Me.cmdRxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxResponse.Name = "cmdRxResponse"
        Me.cmdRxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxResponse.TabIndex = 15
        Me.cmdRxResponse.Text = "Setup"
        Me.frmRXHum.Controls.Add(Me.cmdRxHum)
        Me.frmRXHum.Location = New System.Drawing.Point(215, 248)
        Me.frmRXHum.Name = "frmRXHum"
        Me.frmRXHum.Size = New System.Drawing.Size(103, 41)
        Me.frmRXHum.TabIndex = 16
        Me.frmRXHum.Text = "RX Hum&&Noise"
        Me.cmdRxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxHum.Name = "cmdRxHum"
        Me.cmdRxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxHum.TabIndex = 17
        Me.cmdRxHum.Text = "Setup"
        Me.frmSinad.Controls.Add(Me.cmdSinad)
        Me.frmSinad.Location = New System.Drawing.Point(328, 248)
        Me.frmSinad.Name = "frmSinad"
        Me.frmSinad.Size = New System.Drawing.Size(94, 41)
        Me.frmSinad.TabIndex = 18
        Me.frmSinad.Text = "SINAD"
        Me.cmdSinad.Location = New System.Drawing.Point(16, 16)
        Me.cmdSinad.Name = "cmdSinad"
        Me.cmdSinad.Size = New System.Drawing.Size(57, 19)
        Me.cmdSinad.TabIndex = 19
        Me.cmdSinad.Text = "Setup"
        Me.frmTxMute.Controls.Add(Me.cmdTxMute2)
        Me.frmTxMute.Controls.Add(Me.cmdTxMute1)
        Me.frmTxMute.Location = New System.Drawing.Point(8, 152)
        Me.frmTxMute.Name = "frmTxMute"
        Me.frmTxMute.Size = New System.Drawing.Size(100, 59)
        Me.frmTxMute.TabIndex = 20
        Me.frmTxMute.Text = "TX Audio Muting"
        Me.cmdTxMute2.Location = New System.Drawing.Point(17, 34)
        Me.cmdTxMute2.Name = "cmdTxMute2"
        Me.cmdTxMute2.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute2.TabIndex = 21
        Me.cmdTxMute2.Text = "Mute TX"
        Me.cmdTxMute1.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxMute1.Name = "cmdTxMute1"
        Me.cmdTxMute1.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute1.TabIndex = 22
        Me.cmdTxMute1.Text = "Setup"
        Me.frmTxDistortion.Controls.Add(Me.cmdTxDistortion)
        Me.frmTxDistortion.Location = New System.Drawing.Point(8, 312)
        Me.frmTxDistortion.Name = "frmTxDistortion"
        Me.frmTxDistortion.Size = New System.Drawing.Size(100, 41)
        Me.frmTxDistortion.TabIndex = 23
        Me.frmTxDistortion.Text = "TX Distortion"
        Me.cmdTxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxDistortion.Name = "cmdTxDistortion"
        Me.cmdTxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxDistortion.TabIndex = 24
        Me.cmdTxDistortion.Text = "Setup"
        Me.frmTxResponse.Controls.Add(Me.cmdTxResponse)
        Me.frmTxResponse.Location = New System.Drawing.Point(8, 264)
        Me.frmTxResponse.Name = "frmTxResponse"
        Me.frmTxResponse.Size = New System.Drawing.Size(100, 41)
        Me.frmTxResponse.TabIndex = 25
        Me.frmTxResponse.Text = "TX Response"
        Me.cmdTxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxResponse.Name = "cmdTxResponse"
        Me.cmdTxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxResponse.TabIndex = 26
        Me.cmdTxResponse.Text = "Setup"
        Me.frmTxHum.Controls.Add(Me.cmdTxHum)
        Me.frmTxHum.Location = New System.Drawing.Point(8, 216)
        Me.frmTxHum.Name = "frmTxHum"
        Me.frmTxHum.Size = New System.Drawing.Size(100, 41)
        Me.frmTxHum.TabIndex = 27
        Me.frmTxHum.Text = "TX Hum&&Noise"
        Me.cmdTxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxHum.Name = "cmdTxHum"
        Me.cmdTxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxHum.TabIndex = 28
        Me.cmdTxHum.Text = "Setup"
        Me.frmRXAudio.Controls.Add(Me.UpDownRxAudioLev)
        Me.frmRXAudio.Controls.Add(Me.cmdSetupRXAudio)
        Me.frmRXAudio.Controls.Add(Me.LineRXAudio)
        Me.frmRXAudio.Controls.Add(Me.lblRxAudioLev)
        Me.frmRXAudio.Location = New System.Drawing.Point(296, 40)
        Me.frmRXAudio.Name = "frmRXAudio"
        Me.frmRXAudio.Size = New System.Drawing.Size(73, 89)
        Me.frmRXAudio.TabIndex = 29
        Me.frmRXAudio.Text = "RX Audio"
        Me.UpDownRxAudioLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownRxAudioLev.Value = New Decimal(New Integer() {9929, 0, 0, 0})
        Me.UpDownRxAudioLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownRxAudioLev.Name = "UpDownRxAudioLev"
        Me.UpDownRxAudioLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownRxAudioLev.TabIndex = 30
        Me.cmdSetupRXAudio.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupRXAudio.Name = "cmdSetupRXAudio"
        Me.cmdSetupRXAudio.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupRXAudio.TabIndex = 31
        Me.cmdSetupRXAudio.Text = "Setup"
        Me.LineRXAudio.Location = New System.Drawing.Point(8, 40)
        Me.LineRXAudio.Name = "LineRXAudio"
        Me.LineRXAudio.Size = New System.Drawing.Size(56, 1)
        Me.LineRXAudio.TabIndex = 32
        Me.LineRXAudio.Text = "RXAudio:"
        Me.lblRxAudioLev.Location = New System.Drawing.Point(8, 48)
        Me.lblRxAudioLev.Name = "lblRxAudioLev"
        Me.lblRxAudioLev.Size = New System.Drawing.Size(57, 17)
        Me.lblRxAudioLev.TabIndex = 33
        Me.lblRxAudioLev.Text = "Aud Lev"
        Me.frmSATDev.Controls.Add(Me.UpDownSATDevLev)
        Me.frmSATDev.Controls.Add(Me.cmdSetupSATDev)
        Me.frmSATDev.Controls.Add(Me.LineSATDev)
        Me.frmSATDev.Controls.Add(Me.lblSATDevLev)
        Me.frmSATDev.Location = New System.Drawing.Point(224, 40)
        Me.frmSATDev.Name = "frmSATDev"
        Me.frmSATDev.Size = New System.Drawing.Size(73, 89)
        Me.frmSATDev.TabIndex = 34
        Me.frmSATDev.Text = "SAT Dev"
        Me.UpDownSATDevLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownSATDevLev.Value = New Decimal(New Integer() {218, 0, 0, 0})
        Me.UpDownSATDevLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownSATDevLev.Name = "UpDownSATDevLev"
        Me.UpDownSATDevLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownSATDevLev.TabIndex = 35
        Me.cmdSetupSATDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupSATDev.Name = "cmdSetupSATDev"
        Me.cmdSetupSATDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupSATDev.TabIndex = 36
        Me.cmdSetupSATDev.Text = "Setup"
        Me.LineSATDev.Location = New System.Drawing.Point(8, 40)
        Me.LineSATDev.Name = "LineSATDev"
        Me.LineSATDev.Size = New System.Drawing.Size(56, 1)
        Me.LineSATDev.TabIndex = 37
        Me.LineSATDev.Text = "SATDev:"
        Me.lblSATDevLev.Location = New System.Drawing.Point(8, 48)
        Me.lblSATDevLev.Name = "lblSATDevLev"
        Me.lblSATDevLev.Size = New System.Drawing.Size(57, 17)
        Me.lblSATDevLev.TabIndex = 38
        Me.lblSATDevLev.Text = "SAT Lev"
        Me.frmDTMFDev.Controls.Add(Me.UpDownDTMFDevLev)
        Me.frmDTMFDev.Controls.Add(Me.cmdSetupDTMFDev)
        Me.frmDTMFDev.Controls.Add(Me.LineDTMFDev)
        Me.frmDTMFDev.Controls.Add(Me.lblDTMFDevLev)
        Me.frmDTMFDev.Location = New System.Drawing.Point(152, 40)
        Me.frmDTMFDev.Name = "frmDTMFDev"
        Me.frmDTMFDev.Size = New System.Drawing.Size(73, 89)
        Me.frmDTMFDev.TabIndex = 39
        Me.frmDTMFDev.Text = "DTMF Dev"
        Me.UpDownDTMFDevLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownDTMFDevLev.Value = New Decimal(New Integer() {4352, 0, 0, 0})
        Me.UpDownDTMFDevLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownDTMFDevLev.Name = "UpDownDTMFDevLev"
        Me.UpDownDTMFDevLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownDTMFDevLev.TabIndex = 40
        Me.cmdSetupDTMFDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupDTMFDev.Name = "cmdSetupDTMFDev"
        Me.cmdSetupDTMFDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupDTMFDev.TabIndex = 41
        Me.cmdSetupDTMFDev.Text = "Setup"
        Me.LineDTMFDev.Location = New System.Drawing.Point(8, 40)
        Me.LineDTMFDev.Name = "LineDTMFDev"
        Me.LineDTMFDev.Size = New System.Drawing.Size(56, 1)
        Me.LineDTMFDev.TabIndex = 42
        Me.LineDTMFDev.Text = "DTMFDev:"
        Me.lblDTMFDevLev.Location = New System.Drawing.Point(8, 48)
        Me.lblDTMFDevLev.Name = "lblDTMFDevLev"
        Me.lblDTMFDevLev.Size = New System.Drawing.Size(57, 17)
        Me.lblDTMFDevLev.TabIndex = 43
        Me.lblDTMFDevLev.Text = "DTMF Lev"
        Me.frmSTDev.Controls.Add(Me.cmdSetupSTDev)
        Me.frmSTDev.Controls.Add(Me.LineSTDev)
        Me.frmSTDev.Location = New System.Drawing.Point(80, 40)
        Me.frmSTDev.Name = "frmSTDev"
        Me.frmSTDev.Size = New System.Drawing.Size(73, 89)
        Me.frmSTDev.TabIndex = 44
        Me.frmSTDev.Text = "ST Dev"
        Me.cmdSetupSTDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupSTDev.Name = "cmdSetupSTDev"
        Me.cmdSetupSTDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupSTDev.TabIndex = 45
        Me.cmdSetupSTDev.Text = "Setup"
        Me.LineSTDev.Location = New System.Drawing.Point(8, 40)
        Me.LineSTDev.Name = "LineSTDev"
        Me.LineSTDev.Size = New System.Drawing.Size(56, 1)
        Me.LineSTDev.TabIndex = 46
        Me.LineSTDev.Text = "STDev:"
        Me.frmMicDev.Controls.Add(Me.UpDownMicDevAudLev)
        Me.frmMicDev.Controls.Add(Me.cmdSetupMicDev)
        Me.frmMicDev.Controls.Add(Me.LineMaxDev)
        Me.frmMicDev.Controls.Add(Me.lblMaxDevAudLev)
        Me.frmMicDev.Location = New System.Drawing.Point(8, 40)
        Me.frmMicDev.Name = "frmMicDev"
        Me.frmMicDev.Size = New System.Drawing.Size(73, 89)
        Me.frmMicDev.TabIndex = 47
        Me.frmMicDev.Text = "Mic Dev"
        Me.UpDownMicDevAudLev.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDownMicDevAudLev.Value = New Decimal(New Integer() {21598, 0, 0, 0})
        Me.UpDownMicDevAudLev.Location = New System.Drawing.Point(8, 64)
        Me.UpDownMicDevAudLev.Name = "UpDownMicDevAudLev"
        Me.UpDownMicDevAudLev.Size = New System.Drawing.Size(56, 20)
        Me.UpDownMicDevAudLev.TabIndex = 48
        Me.cmdSetupMicDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupMicDev.Name = "cmdSetupMicDev"
        Me.cmdSetupMicDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupMicDev.TabIndex = 49
        Me.cmdSetupMicDev.Text = "Setup"
        Me.LineMaxDev.Location = New System.Drawing.Point(8, 40)
        Me.LineMaxDev.Name = "LineMaxDev"
        Me.LineMaxDev.Size = New System.Drawing.Size(56, 1)
        Me.LineMaxDev.TabIndex = 50
        Me.LineMaxDev.Text = "Max Dev:"
        Me.lblMaxDevAudLev.Location = New System.Drawing.Point(8, 48)
        Me.lblMaxDevAudLev.Name = "lblMaxDevAudLev"
        Me.lblMaxDevAudLev.Size = New System.Drawing.Size(41, 17)
        Me.lblMaxDevAudLev.TabIndex = 51
        Me.lblMaxDevAudLev.Text = "Aud Lev"
        Me.txtAudioChannel.Location = New System.Drawing.Point(56, 16)
        Me.txtAudioChannel.Name = "txtAudioChannel"
        Me.txtAudioChannel.Size = New System.Drawing.Size(44, 19)
        Me.txtAudioChannel.TabIndex = 52
        Me.txtAudioChannel.Text = "300"
        Me.txtPDM.Location = New System.Drawing.Point(176, 16)
        Me.txtPDM.Name = "txtPDM"
        Me.txtPDM.Size = New System.Drawing.Size(41, 19)
        Me.txtPDM.TabIndex = 53
        Me.txtPDM.Text = "325"
        Me.lblFSG.Location = New System.Drawing.Point(232, 19)
        Me.lblFSG.Name = "lblFSG"
        Me.lblFSG.Size = New System.Drawing.Size(49, 17)
        Me.lblFSG.TabIndex = 54
        Me.lblFSG.Text = "FSG:"
        Me.lblAudioChannel.Location = New System.Drawing.Point(8, 19)
        Me.lblAudioChannel.Name = "lblAudioChannel"
        Me.lblAudioChannel.Size = New System.Drawing.Size(49, 17)
        Me.lblAudioChannel.TabIndex = 55
        Me.lblAudioChannel.Text = "Channel:"
        Me.lblTxFSG.Location = New System.Drawing.Point(120, 147)
        Me.lblTxFSG.Name = "lblTxFSG"
        Me.lblTxFSG.Size = New System.Drawing.Size(65, 17)
        Me.lblTxFSG.TabIndex = 56
        Me.lblTxFSG.Text = "Tx FSG"
        Me.lblTxAudLev.Location = New System.Drawing.Point(120, 184)
        Me.lblTxAudLev.Name = "lblTxAudLev"
        Me.lblTxAudLev.Size = New System.Drawing.Size(57, 17)
        Me.lblTxAudLev.TabIndex = 57
        Me.lblTxAudLev.Text = "Tx Aud Lev"
        Me.lblRxAudLev.Location = New System.Drawing.Point(336, 160)
        Me.lblRxAudLev.Name = "lblRxAudLev"
        Me.lblRxAudLev.Size = New System.Drawing.Size(65, 17)
        Me.lblRxAudLev.TabIndex = 58
        Me.lblRxAudLev.Text = "Rx Aud Lev"
        Me.lblTxPDM.Location = New System.Drawing.Point(120, 224)
        Me.lblTxPDM.Name = "lblTxPDM"
        Me.lblTxPDM.Size = New System.Drawing.Size(65, 17)
        Me.lblTxPDM.TabIndex = 59
        Me.lblTxPDM.Text = "Tx PDM"
        Me.Line2.Location = New System.Drawing.Point(8, 18)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(100, 17)
        Me.Line2.TabIndex = 60
        Me.Line2.Text = "2:"
        Me.lblPDM.Location = New System.Drawing.Point(128, 19)
        Me.lblPDM.Name = "lblPDM"
        Me.lblPDM.Size = New System.Drawing.Size(49, 17)
        Me.lblPDM.TabIndex = 61
        Me.lblPDM.Text = "Tx PDM:"
        Me.lblTrackLoAdj.Location = New System.Drawing.Point(336, 200)
        Me.lblTrackLoAdj.Name = "lblTrackLoAdj"
        Me.lblTrackLoAdj.Size = New System.Drawing.Size(73, 17)
        Me.lblTrackLoAdj.TabIndex = 62
        Me.lblTrackLoAdj.Text = "Track LO Adj"
        Me.Label1.Location = New System.Drawing.Point(114, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "1:"
        '
        'FormCDMA1X_FTM_Tests1
        '
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1088, 385)
        Me.Controls.Add(Me.frmAudioTests)
        Me.Name = "FormCDMA1X_FTM_Tests1"
        Me.Text = "Tests (FTM)"
        Me.frmAudioTests.ResumeLayout(False)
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
        Me.frmSATDev.ResumeLayout(False)
        Me.frmDTMFDev.ResumeLayout(False)
        Me.frmSTDev.ResumeLayout(False)
        Me.frmMicDev.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
