Partial Class FormCDMA1X_FTM4
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelAPToneGeneratorFreq1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAPToneGeneratorFreq1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAPToneGeneratorFreq2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAPToneGeneratorFreq2 As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxCODECREG As System.Windows.Forms.ComboBox
    Public WithEvents ButtonCODECRegWrite As System.Windows.Forms.Button
    Public WithEvents ButtonCODECRegRead As System.Windows.Forms.Button
    Friend WithEvents LabelCODECRegData As System.Windows.Forms.Label
    Friend WithEvents TextBoxCODECRegData As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxAPToneGenerator As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxCODECReg As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxGainBlock As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxGainBlock As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGainBlockData As System.Windows.Forms.Label
    Friend WithEvents TextBoxGainBlockData As System.Windows.Forms.TextBox
    Public WithEvents ButtonGainBlockWrite As System.Windows.Forms.Button
    Public WithEvents ButtonGainBlockRead As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public WithEvents cmdSetTxDTMFLevel As System.Windows.Forms.Button
    Public WithEvents cmdSetTxDTMFToneDuration As System.Windows.Forms.Button
    Public WithEvents cmdSetDTMF As System.Windows.Forms.Button
    Public WithEvents cmdSetFMDevLimiter As System.Windows.Forms.Button
    Public WithEvents cmdSetSATLevel As System.Windows.Forms.Button
    Public WithEvents cmdSetTxAudLevel As System.Windows.Forms.Button
    Public WithEvents cmdSetRxAudLevel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LabelAPToneGeneratorFreq1 = New System.Windows.Forms.Label
        Me.TextBoxAPToneGeneratorFreq1 = New System.Windows.Forms.TextBox
        Me.LabelAPToneGeneratorFreq2 = New System.Windows.Forms.Label
        Me.TextBoxAPToneGeneratorFreq2 = New System.Windows.Forms.TextBox
        Me.ComboBoxCODECREG = New System.Windows.Forms.ComboBox
        Me.ButtonCODECRegWrite = New System.Windows.Forms.Button
        Me.ButtonCODECRegRead = New System.Windows.Forms.Button
        Me.LabelCODECRegData = New System.Windows.Forms.Label
        Me.TextBoxCODECRegData = New System.Windows.Forms.TextBox
        Me.GroupBoxAPToneGenerator = New System.Windows.Forms.GroupBox
        Me.GroupBoxCODECReg = New System.Windows.Forms.GroupBox
        Me.GroupBoxGainBlock = New System.Windows.Forms.GroupBox
        Me.ComboBoxGainBlock = New System.Windows.Forms.ComboBox
        Me.LabelGainBlockData = New System.Windows.Forms.Label
        Me.TextBoxGainBlockData = New System.Windows.Forms.TextBox
        Me.ButtonGainBlockWrite = New System.Windows.Forms.Button
        Me.ButtonGainBlockRead = New System.Windows.Forms.Button
        Me.UpDownAudLvl = New System.Windows.Forms.NumericUpDown
        Me.grpAUD_EMU = New System.Windows.Forms.GroupBox
        Me.cmdAUD_EMU = New System.Windows.Forms.Button
        Me.lblAudioMute = New System.Windows.Forms.Label
        Me.GroupBoxFTM_EMU = New System.Windows.Forms.GroupBox
        Me.FTM_EMU = New System.Windows.Forms.Button
        Me.TextBoxFTM_EMUResponse = New System.Windows.Forms.TextBox
        Me.LabelFTM_EMUResponse = New System.Windows.Forms.Label
        Me.GroupBoxFTMBerBugInit = New System.Windows.Forms.GroupBox
        Me.ButtonFTMBerBugInit = New System.Windows.Forms.Button
        Me.GroupBoxFTMBerBugClose = New System.Windows.Forms.GroupBox
        Me.ButtonFTMBerBugClose = New System.Windows.Forms.Button
        Me.GroupBoxFTMMuxSwitch = New System.Windows.Forms.GroupBox
        Me.ButtonFTMMuxSwitch = New System.Windows.Forms.Button
        Me.GroupBoxFTMBerBugSend = New System.Windows.Forms.GroupBox
        Me.ButtonFTMBerBugSend = New System.Windows.Forms.Button
        Me.TextBoxFTMBerBugSend = New System.Windows.Forms.TextBox
        Me.LabelFTMBerBugData = New System.Windows.Forms.Label
        Me.frmTxMute = New System.Windows.Forms.GroupBox
        Me.cmdTxUnmute = New System.Windows.Forms.Button
        Me.cmdTxMute = New System.Windows.Forms.Button
        Me.frmRxMute = New System.Windows.Forms.GroupBox
        Me.cmdRxUnmute = New System.Windows.Forms.Button
        Me.cmdRxMute = New System.Windows.Forms.Button
        Me.frmAudioPath = New System.Windows.Forms.GroupBox
        Me.frmCompander = New System.Windows.Forms.GroupBox
        Me.cmdCompanderOff = New System.Windows.Forms.Button
        Me.cmdCompanderOn = New System.Windows.Forms.Button
        Me.frmTEST_FREQ_SENSE_GAIN = New System.Windows.Forms.GroupBox
        Me.txtFreqSenseGain = New System.Windows.Forms.TextBox
        Me.cmdFreqSenseGain = New System.Windows.Forms.Button
        Me.frmTxST = New System.Windows.Forms.GroupBox
        Me.cmdTxSTOFF = New System.Windows.Forms.Button
        Me.cmdTxSTON = New System.Windows.Forms.Button
        Me.cmdAudioPathExecute = New System.Windows.Forms.Button
        Me.ComboAudioPath = New System.Windows.Forms.ComboBox
        Me.frmAudioMute = New System.Windows.Forms.GroupBox
        Me.chkAudioMuteTx = New System.Windows.Forms.CheckBox
        Me.chkAudioMuteRx = New System.Windows.Forms.CheckBox
        Me.chkAudioMuteHeadsetRight = New System.Windows.Forms.CheckBox
        Me.chkAudioMuteHeadsetLeft = New System.Windows.Forms.CheckBox
        Me.frmAudioLevel = New System.Windows.Forms.GroupBox
        Me.cmdGetAudLvl = New System.Windows.Forms.Button
        Me.cmdSetAudLvl = New System.Windows.Forms.Button
        Me.frmAudLpbk = New System.Windows.Forms.GroupBox
        Me.cmdAudioLoopbackDisable = New System.Windows.Forms.Button
        Me.cmdAudioLoopbackEnable = New System.Windows.Forms.Button
        Me.GroupBoxBPTonePlay = New System.Windows.Forms.GroupBox
        Me.ComboBoxBPTonePlay = New System.Windows.Forms.ComboBox
        Me.ButtonBPTonePlay = New System.Windows.Forms.Button
        Me.ButtonBPToneStop = New System.Windows.Forms.Button
        Me.GroupBoxBPAudLpbk = New System.Windows.Forms.GroupBox
        Me.ComboBoxBPAudLpbk = New System.Windows.Forms.ComboBox
        Me.ButtonBPAudLpbk = New System.Windows.Forms.Button
        Me.ComboBoxFTM_EMUAction1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxFTM_EMUAction2 = New System.Windows.Forms.ComboBox
        Me.ButtonAPToneGeneratorStop = New System.Windows.Forms.Button
        Me.ButtonAPToneGeneratorStart = New System.Windows.Forms.Button
        Me.lblTxDTMFLevel = New System.Windows.Forms.Label
        Me.txtTxDTMFLevel = New System.Windows.Forms.TextBox
        Me.cmdSetTxDTMFLevel = New System.Windows.Forms.Button
        Me.txtTxDTMFToneDuration = New System.Windows.Forms.TextBox
        Me.cmdSetTxDTMFToneDuration = New System.Windows.Forms.Button
        Me.comboSetDTMF = New System.Windows.Forms.ComboBox
        Me.cmdSetDTMF = New System.Windows.Forms.Button
        Me.txtFMDevLimiter = New System.Windows.Forms.TextBox
        Me.cmdSetFMDevLimiter = New System.Windows.Forms.Button
        Me.txtSATLevel = New System.Windows.Forms.TextBox
        Me.cmdSetSATLevel = New System.Windows.Forms.Button
        Me.txtTxAudLevel = New System.Windows.Forms.TextBox
        Me.cmdSetTxAudLevel = New System.Windows.Forms.Button
        Me.txtRxAudLevel = New System.Windows.Forms.TextBox
        Me.cmdSetRxAudLevel = New System.Windows.Forms.Button
        Me.cmdTxWBDOn = New System.Windows.Forms.Button
        Me.cmdTxWBDOff = New System.Windows.Forms.Button
        Me.GroupBoxAPToneGenerator.SuspendLayout()
        Me.GroupBoxCODECReg.SuspendLayout()
        Me.GroupBoxGainBlock.SuspendLayout()
        Me.grpAUD_EMU.SuspendLayout()
        Me.GroupBoxFTM_EMU.SuspendLayout()
        Me.GroupBoxFTMBerBugInit.SuspendLayout()
        Me.GroupBoxFTMBerBugClose.SuspendLayout()
        Me.GroupBoxFTMMuxSwitch.SuspendLayout()
        Me.GroupBoxFTMBerBugSend.SuspendLayout()
        Me.frmTxMute.SuspendLayout()
        Me.frmRxMute.SuspendLayout()
        Me.frmAudioPath.SuspendLayout()
        Me.frmCompander.SuspendLayout()
        Me.frmTEST_FREQ_SENSE_GAIN.SuspendLayout()
        Me.frmTxST.SuspendLayout()
        Me.frmAudioMute.SuspendLayout()
        Me.frmAudioLevel.SuspendLayout()
        Me.frmAudLpbk.SuspendLayout()
        Me.GroupBoxBPTonePlay.SuspendLayout()
        Me.GroupBoxBPAudLpbk.SuspendLayout()
        Me.SuspendLayout()
        Me.LabelAPToneGeneratorFreq1.Location = New System.Drawing.Point(8, 18)
        Me.LabelAPToneGeneratorFreq1.Name = "LabelAPToneGeneratorFreq1"
        Me.LabelAPToneGeneratorFreq1.Size = New System.Drawing.Size(100, 17)
        Me.LabelAPToneGeneratorFreq1.TabIndex = 0
        Me.LabelAPToneGeneratorFreq1.Text = "Freq1:"
        Me.TextBoxAPToneGeneratorFreq1.Location = New System.Drawing.Point(114, 18)
        Me.TextBoxAPToneGeneratorFreq1.Name = "TextBoxAPToneGeneratorFreq1"
        Me.TextBoxAPToneGeneratorFreq1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAPToneGeneratorFreq1.TabIndex = 1
        Me.LabelAPToneGeneratorFreq2.Location = New System.Drawing.Point(8, 44)
        Me.LabelAPToneGeneratorFreq2.Name = "LabelAPToneGeneratorFreq2"
        Me.LabelAPToneGeneratorFreq2.Size = New System.Drawing.Size(100, 17)
        Me.LabelAPToneGeneratorFreq2.TabIndex = 2
        Me.LabelAPToneGeneratorFreq2.Text = "Freq2:"
        Me.TextBoxAPToneGeneratorFreq2.Location = New System.Drawing.Point(114, 44)
        Me.TextBoxAPToneGeneratorFreq2.Name = "TextBoxAPToneGeneratorFreq2"
        Me.TextBoxAPToneGeneratorFreq2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAPToneGeneratorFreq2.TabIndex = 3
        Me.ComboBoxCODECREG.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxCODECREG.Name = "ComboBoxCODECREG"
        Me.ComboBoxCODECREG.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxCODECREG.TabIndex = 4
        Me.ButtonCODECRegWrite.Location = New System.Drawing.Point(134, 18)
        Me.ButtonCODECRegWrite.Name = "ButtonCODECRegWrite"
        Me.ButtonCODECRegWrite.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCODECRegWrite.TabIndex = 5
        Me.ButtonCODECRegWrite.Text = "Write"
        Me.ButtonCODECRegRead.Location = New System.Drawing.Point(8, 47)
        Me.ButtonCODECRegRead.Name = "ButtonCODECRegRead"
        Me.ButtonCODECRegRead.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCODECRegRead.TabIndex = 6
        Me.ButtonCODECRegRead.Text = "Read"
        Me.LabelCODECRegData.Location = New System.Drawing.Point(114, 47)
        Me.LabelCODECRegData.Name = "LabelCODECRegData"
        Me.LabelCODECRegData.Size = New System.Drawing.Size(100, 17)
        Me.LabelCODECRegData.TabIndex = 7
        Me.LabelCODECRegData.Text = "Data:"
        Me.TextBoxCODECRegData.Location = New System.Drawing.Point(8, 76)
        Me.TextBoxCODECRegData.Name = "TextBoxCODECRegData"
        Me.TextBoxCODECRegData.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCODECRegData.TabIndex = 8
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.LabelAPToneGeneratorFreq1)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.TextBoxAPToneGeneratorFreq1)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.LabelAPToneGeneratorFreq2)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.TextBoxAPToneGeneratorFreq2)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.ButtonAPToneGeneratorStop)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.ButtonAPToneGeneratorStart)
        Me.GroupBoxAPToneGenerator.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxAPToneGenerator.Name = "GroupBoxAPToneGenerator"
        Me.GroupBoxAPToneGenerator.Size = New System.Drawing.Size(260, 101)
        Me.GroupBoxAPToneGenerator.TabIndex = 9
        Me.GroupBoxAPToneGenerator.Text = "Play Tones"
        Me.GroupBoxCODECReg.Controls.Add(Me.ComboBoxCODECREG)
        Me.GroupBoxCODECReg.Controls.Add(Me.ButtonCODECRegWrite)
        Me.GroupBoxCODECReg.Controls.Add(Me.ButtonCODECRegRead)
        Me.GroupBoxCODECReg.Controls.Add(Me.LabelCODECRegData)
        Me.GroupBoxCODECReg.Controls.Add(Me.TextBoxCODECRegData)
        Me.GroupBoxCODECReg.Location = New System.Drawing.Point(274, 4)
        Me.GroupBoxCODECReg.Name = "GroupBoxCODECReg"
        Me.GroupBoxCODECReg.Size = New System.Drawing.Size(260, 104)
        Me.GroupBoxCODECReg.TabIndex = 10
        Me.GroupBoxCODECReg.Text = "CODECReg"
        Me.GroupBoxGainBlock.Controls.Add(Me.ComboBoxGainBlock)
        Me.GroupBoxGainBlock.Controls.Add(Me.LabelGainBlockData)
        Me.GroupBoxGainBlock.Controls.Add(Me.TextBoxGainBlockData)
        Me.GroupBoxGainBlock.Controls.Add(Me.ButtonGainBlockWrite)
        Me.GroupBoxGainBlock.Controls.Add(Me.ButtonGainBlockRead)
        Me.GroupBoxGainBlock.Location = New System.Drawing.Point(544, 4)
        Me.GroupBoxGainBlock.Name = "GroupBoxGainBlock"
        Me.GroupBoxGainBlock.Size = New System.Drawing.Size(260, 105)
        Me.GroupBoxGainBlock.TabIndex = 11
        Me.GroupBoxGainBlock.Text = "Gain Block"
        Me.ComboBoxGainBlock.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxGainBlock.Name = "ComboBoxGainBlock"
        Me.ComboBoxGainBlock.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGainBlock.TabIndex = 12
        Me.LabelGainBlockData.Location = New System.Drawing.Point(134, 18)
        Me.LabelGainBlockData.Name = "LabelGainBlockData"
        Me.LabelGainBlockData.Size = New System.Drawing.Size(100, 17)
        Me.LabelGainBlockData.TabIndex = 13
        Me.LabelGainBlockData.Text = "Data:"
        Me.TextBoxGainBlockData.Location = New System.Drawing.Point(8, 45)
        Me.TextBoxGainBlockData.Name = "TextBoxGainBlockData"
        Me.TextBoxGainBlockData.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGainBlockData.TabIndex = 14
        Me.ButtonGainBlockWrite.Location = New System.Drawing.Point(114, 45)
        Me.ButtonGainBlockWrite.Name = "ButtonGainBlockWrite"
        Me.ButtonGainBlockWrite.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGainBlockWrite.TabIndex = 15
        Me.ButtonGainBlockWrite.Text = "Write"
        Me.ButtonGainBlockRead.Location = New System.Drawing.Point(8, 74)
        Me.ButtonGainBlockRead.Name = "ButtonGainBlockRead"
        Me.ButtonGainBlockRead.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGainBlockRead.TabIndex = 16
        Me.ButtonGainBlockRead.Text = "Read"
        Me.UpDownAudLvl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.UpDownAudLvl.Location = New System.Drawing.Point(8, 18)
        Me.UpDownAudLvl.Name = "UpDownAudLvl"
        Me.UpDownAudLvl.Size = New System.Drawing.Size(80, 20)
        Me.UpDownAudLvl.TabIndex = 17
        Me.grpAUD_EMU.Controls.Add(Me.cmdAUD_EMU)
        Me.grpAUD_EMU.Location = New System.Drawing.Point(814, 4)
        Me.grpAUD_EMU.Name = "grpAUD_EMU"
        Me.grpAUD_EMU.Size = New System.Drawing.Size(260, 49)
        Me.grpAUD_EMU.TabIndex = 18
        Me.grpAUD_EMU.Text = "AUD_EMU"
        Me.cmdAUD_EMU.Location = New System.Drawing.Point(8, 18)
        Me.cmdAUD_EMU.Name = "cmdAUD_EMU"
        Me.cmdAUD_EMU.Size = New System.Drawing.Size(100, 23)
        Me.cmdAUD_EMU.TabIndex = 19
        Me.cmdAUD_EMU.Text = "Set"
        Me.lblAudioMute.Location = New System.Drawing.Point(8, 18)
        Me.lblAudioMute.Name = "lblAudioMute"
        Me.lblAudioMute.Size = New System.Drawing.Size(100, 17)
        Me.lblAudioMute.TabIndex = 20
        Me.lblAudioMute.Text = "Audio Mute:"
        Me.GroupBoxFTM_EMU.Controls.Add(Me.FTM_EMU)
        Me.GroupBoxFTM_EMU.Controls.Add(Me.TextBoxFTM_EMUResponse)
        Me.GroupBoxFTM_EMU.Controls.Add(Me.LabelFTM_EMUResponse)
        Me.GroupBoxFTM_EMU.Controls.Add(Me.ComboBoxFTM_EMUAction1)
        Me.GroupBoxFTM_EMU.Controls.Add(Me.ComboBoxFTM_EMUAction2)
        Me.GroupBoxFTM_EMU.Location = New System.Drawing.Point(814, 59)
        Me.GroupBoxFTM_EMU.Name = "GroupBoxFTM_EMU"
        Me.GroupBoxFTM_EMU.Size = New System.Drawing.Size(260, 103)
        Me.GroupBoxFTM_EMU.TabIndex = 21
        Me.GroupBoxFTM_EMU.Text = "FTM_EMU"
        Me.FTM_EMU.Location = New System.Drawing.Point(8, 18)
        Me.FTM_EMU.Name = "FTM_EMU"
        Me.FTM_EMU.Size = New System.Drawing.Size(100, 23)
        Me.FTM_EMU.TabIndex = 22
        Me.FTM_EMU.Text = "FTM_EMU"
        Me.TextBoxFTM_EMUResponse.Location = New System.Drawing.Point(114, 18)
        Me.TextBoxFTM_EMUResponse.Name = "TextBoxFTM_EMUResponse"
        Me.TextBoxFTM_EMUResponse.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTM_EMUResponse.TabIndex = 23
        Me.LabelFTM_EMUResponse.Location = New System.Drawing.Point(8, 47)
        Me.LabelFTM_EMUResponse.Name = "LabelFTM_EMUResponse"
        Me.LabelFTM_EMUResponse.Size = New System.Drawing.Size(100, 17)
        Me.LabelFTM_EMUResponse.TabIndex = 24
        Me.LabelFTM_EMUResponse.Text = "Response:"
        Me.GroupBoxFTMBerBugInit.Controls.Add(Me.ButtonFTMBerBugInit)
        Me.GroupBoxFTMBerBugInit.Location = New System.Drawing.Point(4, 111)
        Me.GroupBoxFTMBerBugInit.Name = "GroupBoxFTMBerBugInit"
        Me.GroupBoxFTMBerBugInit.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTMBerBugInit.TabIndex = 25
        Me.GroupBoxFTMBerBugInit.Text = "FTMBer Bug Init"
        Me.ButtonFTMBerBugInit.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTMBerBugInit.Name = "ButtonFTMBerBugInit"
        Me.ButtonFTMBerBugInit.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTMBerBugInit.TabIndex = 26
        Me.ButtonFTMBerBugInit.Text = "FTMBer Bug Init"
        Me.GroupBoxFTMBerBugClose.Controls.Add(Me.ButtonFTMBerBugClose)
        Me.GroupBoxFTMBerBugClose.Location = New System.Drawing.Point(274, 114)
        Me.GroupBoxFTMBerBugClose.Name = "GroupBoxFTMBerBugClose"
        Me.GroupBoxFTMBerBugClose.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTMBerBugClose.TabIndex = 27
        Me.GroupBoxFTMBerBugClose.Text = "FTMBer Bug Close"
        Me.ButtonFTMBerBugClose.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTMBerBugClose.Name = "ButtonFTMBerBugClose"
        Me.ButtonFTMBerBugClose.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTMBerBugClose.TabIndex = 28
        Me.ButtonFTMBerBugClose.Text = "FTMBer Bug Close"
        Me.GroupBoxFTMMuxSwitch.Controls.Add(Me.ButtonFTMMuxSwitch)
        Me.GroupBoxFTMMuxSwitch.Location = New System.Drawing.Point(544, 115)
        Me.GroupBoxFTMMuxSwitch.Name = "GroupBoxFTMMuxSwitch"
        Me.GroupBoxFTMMuxSwitch.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTMMuxSwitch.TabIndex = 29
        Me.GroupBoxFTMMuxSwitch.Text = "FTMMux Switch"
        Me.ButtonFTMMuxSwitch.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTMMuxSwitch.Name = "ButtonFTMMuxSwitch"
        Me.ButtonFTMMuxSwitch.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTMMuxSwitch.TabIndex = 30
        Me.ButtonFTMMuxSwitch.Text = "FTMMux Switch"
        Me.GroupBoxFTMBerBugSend.Controls.Add(Me.ButtonFTMBerBugSend)
        Me.GroupBoxFTMBerBugSend.Controls.Add(Me.TextBoxFTMBerBugSend)
        Me.GroupBoxFTMBerBugSend.Controls.Add(Me.LabelFTMBerBugData)
        Me.GroupBoxFTMBerBugSend.Controls.Add(Me.lblTxDTMFLevel)
        Me.GroupBoxFTMBerBugSend.Controls.Add(Me.txtTxDTMFLevel)
        Me.GroupBoxFTMBerBugSend.Location = New System.Drawing.Point(4, 166)
        Me.GroupBoxFTMBerBugSend.Name = "GroupBoxFTMBerBugSend"
        Me.GroupBoxFTMBerBugSend.Size = New System.Drawing.Size(260, 98)
        Me.GroupBoxFTMBerBugSend.TabIndex = 31
        Me.GroupBoxFTMBerBugSend.Text = "FTMBer Bug Send"
        Me.ButtonFTMBerBugSend.Location = New System.Drawing.Point(8, 18)
        Me.ButtonFTMBerBugSend.Name = "ButtonFTMBerBugSend"
        Me.ButtonFTMBerBugSend.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTMBerBugSend.TabIndex = 32
        Me.ButtonFTMBerBugSend.Text = "FTMBer Bug Send"
        Me.TextBoxFTMBerBugSend.Location = New System.Drawing.Point(114, 18)
        Me.TextBoxFTMBerBugSend.Name = "TextBoxFTMBerBugSend"
        Me.TextBoxFTMBerBugSend.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTMBerBugSend.TabIndex = 33
        Me.LabelFTMBerBugData.Location = New System.Drawing.Point(8, 47)
        Me.LabelFTMBerBugData.Name = "LabelFTMBerBugData"
        Me.LabelFTMBerBugData.Size = New System.Drawing.Size(100, 17)
        Me.LabelFTMBerBugData.TabIndex = 34
        Me.LabelFTMBerBugData.Text = "FTMBer Bug Data:"
        Me.frmTxMute.Controls.Add(Me.cmdTxUnmute)
        Me.frmTxMute.Controls.Add(Me.cmdTxMute)
        Me.frmTxMute.Location = New System.Drawing.Point(814, 168)
        Me.frmTxMute.Name = "frmTxMute"
        Me.frmTxMute.Size = New System.Drawing.Size(260, 49)
        Me.frmTxMute.TabIndex = 35
        Me.frmTxMute.Text = "TX Audio Muting"
        Me.cmdTxUnmute.Location = New System.Drawing.Point(8, 18)
        Me.cmdTxUnmute.Name = "cmdTxUnmute"
        Me.cmdTxUnmute.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxUnmute.TabIndex = 36
        Me.cmdTxUnmute.Text = "UNMUTE"
        Me.cmdTxMute.Location = New System.Drawing.Point(114, 18)
        Me.cmdTxMute.Name = "cmdTxMute"
        Me.cmdTxMute.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxMute.TabIndex = 37
        Me.cmdTxMute.Text = "MUTE"
        Me.frmRxMute.Controls.Add(Me.cmdRxUnmute)
        Me.frmRxMute.Controls.Add(Me.cmdRxMute)
        Me.frmRxMute.Location = New System.Drawing.Point(274, 169)
        Me.frmRxMute.Name = "frmRxMute"
        Me.frmRxMute.Size = New System.Drawing.Size(260, 49)
        Me.frmRxMute.TabIndex = 38
        Me.frmRxMute.Text = "RX Audio Muting"
        Me.cmdRxUnmute.Location = New System.Drawing.Point(8, 18)
        Me.cmdRxUnmute.Name = "cmdRxUnmute"
        Me.cmdRxUnmute.Size = New System.Drawing.Size(100, 23)
        Me.cmdRxUnmute.TabIndex = 39
        Me.cmdRxUnmute.Text = "UNMUTE"
        Me.cmdRxMute.Location = New System.Drawing.Point(114, 18)
        Me.cmdRxMute.Name = "cmdRxMute"
        Me.cmdRxMute.Size = New System.Drawing.Size(100, 23)
        Me.cmdRxMute.TabIndex = 40
        Me.cmdRxMute.Text = "MUTE"
        Me.frmAudioPath.Controls.Add(Me.cmdAudioPathExecute)
        Me.frmAudioPath.Controls.Add(Me.ComboAudioPath)
        Me.frmAudioPath.Location = New System.Drawing.Point(544, 170)
        Me.frmAudioPath.Name = "frmAudioPath"
        Me.frmAudioPath.Size = New System.Drawing.Size(260, 49)
        Me.frmAudioPath.TabIndex = 41
        Me.frmAudioPath.Text = "Audio Path"
        Me.frmCompander.Controls.Add(Me.cmdCompanderOff)
        Me.frmCompander.Controls.Add(Me.cmdCompanderOn)
        Me.frmCompander.Location = New System.Drawing.Point(814, 223)
        Me.frmCompander.Name = "frmCompander"
        Me.frmCompander.Size = New System.Drawing.Size(260, 49)
        Me.frmCompander.TabIndex = 42
        Me.frmCompander.Text = "Compander"
        Me.cmdCompanderOff.Location = New System.Drawing.Point(8, 18)
        Me.cmdCompanderOff.Name = "cmdCompanderOff"
        Me.cmdCompanderOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdCompanderOff.TabIndex = 43
        Me.cmdCompanderOff.Text = "OFF"
        Me.cmdCompanderOn.Location = New System.Drawing.Point(114, 18)
        Me.cmdCompanderOn.Name = "cmdCompanderOn"
        Me.cmdCompanderOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdCompanderOn.TabIndex = 44
        Me.cmdCompanderOn.Text = "ON"
        Me.frmTEST_FREQ_SENSE_GAIN.Controls.Add(Me.txtFreqSenseGain)
        Me.frmTEST_FREQ_SENSE_GAIN.Controls.Add(Me.cmdFreqSenseGain)
        Me.frmTEST_FREQ_SENSE_GAIN.Location = New System.Drawing.Point(274, 224)
        Me.frmTEST_FREQ_SENSE_GAIN.Name = "frmTEST_FREQ_SENSE_GAIN"
        Me.frmTEST_FREQ_SENSE_GAIN.Size = New System.Drawing.Size(260, 49)
        Me.frmTEST_FREQ_SENSE_GAIN.TabIndex = 45
        Me.frmTEST_FREQ_SENSE_GAIN.Text = "FTM_SET_FREQUENCY_SENSE_GAIN"
        Me.txtFreqSenseGain.Location = New System.Drawing.Point(8, 18)
        Me.txtFreqSenseGain.Name = "txtFreqSenseGain"
        Me.txtFreqSenseGain.Size = New System.Drawing.Size(100, 20)
        Me.txtFreqSenseGain.TabIndex = 46
        Me.cmdFreqSenseGain.Location = New System.Drawing.Point(114, 18)
        Me.cmdFreqSenseGain.Name = "cmdFreqSenseGain"
        Me.cmdFreqSenseGain.Size = New System.Drawing.Size(100, 23)
        Me.cmdFreqSenseGain.TabIndex = 47
        Me.cmdFreqSenseGain.Text = "Set"
        Me.frmTxST.Controls.Add(Me.cmdTxSTOFF)
        Me.frmTxST.Controls.Add(Me.cmdTxSTON)
        Me.frmTxST.Location = New System.Drawing.Point(544, 225)
        Me.frmTxST.Name = "frmTxST"
        Me.frmTxST.Size = New System.Drawing.Size(260, 49)
        Me.frmTxST.TabIndex = 48
        Me.frmTxST.Text = "TX_ST"
        Me.cmdTxSTOFF.Location = New System.Drawing.Point(8, 18)
        Me.cmdTxSTOFF.Name = "cmdTxSTOFF"
        Me.cmdTxSTOFF.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSTOFF.TabIndex = 49
        Me.cmdTxSTOFF.Text = "OFF"
        Me.cmdTxSTON.Location = New System.Drawing.Point(114, 18)
        Me.cmdTxSTON.Name = "cmdTxSTON"
        Me.cmdTxSTON.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxSTON.TabIndex = 50
        Me.cmdTxSTON.Text = "ON"
        Me.cmdAudioPathExecute.Location = New System.Drawing.Point(8, 18)
        Me.cmdAudioPathExecute.Name = "cmdAudioPathExecute"
        Me.cmdAudioPathExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudioPathExecute.TabIndex = 51
        Me.cmdAudioPathExecute.Text = "Execute"
        Me.ComboAudioPath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAudioPath.Items.AddRange(New Object() {"00 - Handset", "01 - Handsfree kit", "02 - Mono headset", "03 - Stereo headset", "04 - Analog Handsfree kit", "05 - Stereo DAC", "06 - Speaker phone", "07 - TTY Handsfree kit", "08 - TTY headset", "09 - TTY VCO", "0A - TTY HCO", "0B - BT intercom", "0C - BT headset", "0D - BT local audio", "0E - USB audio", "FF - Manual Entry"})
        Me.ComboAudioPath.Location = New System.Drawing.Point(114, 18)
        Me.ComboAudioPath.Name = "ComboAudioPath"
        Me.ComboAudioPath.Size = New System.Drawing.Size(120, 21)
        Me.ComboAudioPath.TabIndex = 52
        Me.frmAudioMute.Controls.Add(Me.lblAudioMute)
        Me.frmAudioMute.Controls.Add(Me.chkAudioMuteTx)
        Me.frmAudioMute.Controls.Add(Me.chkAudioMuteRx)
        Me.frmAudioMute.Controls.Add(Me.chkAudioMuteHeadsetRight)
        Me.frmAudioMute.Controls.Add(Me.chkAudioMuteHeadsetLeft)
        Me.frmAudioMute.Location = New System.Drawing.Point(4, 270)
        Me.frmAudioMute.Name = "frmAudioMute"
        Me.frmAudioMute.Size = New System.Drawing.Size(260, 124)
        Me.frmAudioMute.TabIndex = 53
        Me.frmAudioMute.Text = "Audio Mute"
        Me.chkAudioMuteTx.Location = New System.Drawing.Point(114, 18)
        Me.chkAudioMuteTx.Name = "chkAudioMuteTx"
        Me.chkAudioMuteTx.Size = New System.Drawing.Size(120, 20)
        Me.chkAudioMuteTx.TabIndex = 54
        Me.chkAudioMuteTx.Text = "Tx"
        Me.chkAudioMuteRx.Location = New System.Drawing.Point(8, 44)
        Me.chkAudioMuteRx.Name = "chkAudioMuteRx"
        Me.chkAudioMuteRx.Size = New System.Drawing.Size(120, 20)
        Me.chkAudioMuteRx.TabIndex = 55
        Me.chkAudioMuteRx.Text = "Rx"
        Me.chkAudioMuteHeadsetRight.Location = New System.Drawing.Point(8, 70)
        Me.chkAudioMuteHeadsetRight.Name = "chkAudioMuteHeadsetRight"
        Me.chkAudioMuteHeadsetRight.Size = New System.Drawing.Size(120, 20)
        Me.chkAudioMuteHeadsetRight.TabIndex = 56
        Me.chkAudioMuteHeadsetRight.Text = "Headset Right"
        Me.chkAudioMuteHeadsetLeft.Location = New System.Drawing.Point(8, 96)
        Me.chkAudioMuteHeadsetLeft.Name = "chkAudioMuteHeadsetLeft"
        Me.chkAudioMuteHeadsetLeft.Size = New System.Drawing.Size(120, 20)
        Me.chkAudioMuteHeadsetLeft.TabIndex = 57
        Me.chkAudioMuteHeadsetLeft.Text = "Headset Left"
        Me.frmAudioLevel.Controls.Add(Me.UpDownAudLvl)
        Me.frmAudioLevel.Controls.Add(Me.cmdGetAudLvl)
        Me.frmAudioLevel.Controls.Add(Me.cmdSetAudLvl)
        Me.frmAudioLevel.Location = New System.Drawing.Point(814, 278)
        Me.frmAudioLevel.Name = "frmAudioLevel"
        Me.frmAudioLevel.Size = New System.Drawing.Size(260, 78)
        Me.frmAudioLevel.TabIndex = 58
        Me.frmAudioLevel.Text = "Set Volume"
        Me.cmdGetAudLvl.Location = New System.Drawing.Point(94, 18)
        Me.cmdGetAudLvl.Name = "cmdGetAudLvl"
        Me.cmdGetAudLvl.Size = New System.Drawing.Size(100, 23)
        Me.cmdGetAudLvl.TabIndex = 59
        Me.cmdGetAudLvl.Text = "Get"
        Me.cmdSetAudLvl.Location = New System.Drawing.Point(8, 47)
        Me.cmdSetAudLvl.Name = "cmdSetAudLvl"
        Me.cmdSetAudLvl.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetAudLvl.TabIndex = 60
        Me.cmdSetAudLvl.Text = "Set"
        Me.frmAudLpbk.Controls.Add(Me.cmdAudioLoopbackDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudioLoopbackEnable)
        Me.frmAudLpbk.Location = New System.Drawing.Point(274, 279)
        Me.frmAudLpbk.Name = "frmAudLpbk"
        Me.frmAudLpbk.Size = New System.Drawing.Size(260, 49)
        Me.frmAudLpbk.TabIndex = 61
        Me.frmAudLpbk.Text = "AUD_LPBK"
        Me.cmdAudioLoopbackDisable.Location = New System.Drawing.Point(8, 18)
        Me.cmdAudioLoopbackDisable.Name = "cmdAudioLoopbackDisable"
        Me.cmdAudioLoopbackDisable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudioLoopbackDisable.TabIndex = 62
        Me.cmdAudioLoopbackDisable.Text = "Audio Loopback Disable"
        Me.cmdAudioLoopbackEnable.Location = New System.Drawing.Point(114, 18)
        Me.cmdAudioLoopbackEnable.Name = "cmdAudioLoopbackEnable"
        Me.cmdAudioLoopbackEnable.Size = New System.Drawing.Size(100, 23)
        Me.cmdAudioLoopbackEnable.TabIndex = 63
        Me.cmdAudioLoopbackEnable.Text = "Audio Loopback Enable"
        Me.GroupBoxBPTonePlay.Controls.Add(Me.ComboBoxBPTonePlay)
        Me.GroupBoxBPTonePlay.Controls.Add(Me.ButtonBPTonePlay)
        Me.GroupBoxBPTonePlay.Controls.Add(Me.ButtonBPToneStop)
        Me.GroupBoxBPTonePlay.Location = New System.Drawing.Point(544, 280)
        Me.GroupBoxBPTonePlay.Name = "GroupBoxBPTonePlay"
        Me.GroupBoxBPTonePlay.Size = New System.Drawing.Size(260, 78)
        Me.GroupBoxBPTonePlay.TabIndex = 64
        Me.GroupBoxBPTonePlay.Text = "BPTone Play"
        Me.ComboBoxBPTonePlay.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxBPTonePlay.Name = "ComboBoxBPTonePlay"
        Me.ComboBoxBPTonePlay.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxBPTonePlay.TabIndex = 65
        Me.ButtonBPTonePlay.Location = New System.Drawing.Point(134, 18)
        Me.ButtonBPTonePlay.Name = "ButtonBPTonePlay"
        Me.ButtonBPTonePlay.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBPTonePlay.TabIndex = 66
        Me.ButtonBPTonePlay.Text = "BPTone Play"
        Me.ButtonBPToneStop.Location = New System.Drawing.Point(8, 47)
        Me.ButtonBPToneStop.Name = "ButtonBPToneStop"
        Me.ButtonBPToneStop.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBPToneStop.TabIndex = 67
        Me.ButtonBPToneStop.Text = "BPTone Stop"
        Me.GroupBoxBPAudLpbk.Controls.Add(Me.ComboBoxBPAudLpbk)
        Me.GroupBoxBPAudLpbk.Controls.Add(Me.ButtonBPAudLpbk)
        Me.GroupBoxBPAudLpbk.Location = New System.Drawing.Point(274, 334)
        Me.GroupBoxBPAudLpbk.Name = "GroupBoxBPAudLpbk"
        Me.GroupBoxBPAudLpbk.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxBPAudLpbk.TabIndex = 68
        Me.GroupBoxBPAudLpbk.Text = "BPAud Lpbk"
        Me.ComboBoxBPAudLpbk.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxBPAudLpbk.Name = "ComboBoxBPAudLpbk"
        Me.ComboBoxBPAudLpbk.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxBPAudLpbk.TabIndex = 69
        Me.ButtonBPAudLpbk.Location = New System.Drawing.Point(134, 18)
        Me.ButtonBPAudLpbk.Name = "ButtonBPAudLpbk"
        Me.ButtonBPAudLpbk.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBPAudLpbk.TabIndex = 70
        Me.ButtonBPAudLpbk.Text = "BPAud Lpbk"
        Me.ComboBoxFTM_EMUAction1.Location = New System.Drawing.Point(114, 47)
        Me.ComboBoxFTM_EMUAction1.Name = "ComboBoxFTM_EMUAction1"
        Me.ComboBoxFTM_EMUAction1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFTM_EMUAction1.TabIndex = 71
        Me.ComboBoxFTM_EMUAction2.Location = New System.Drawing.Point(8, 74)
        Me.ComboBoxFTM_EMUAction2.Name = "ComboBoxFTM_EMUAction2"
        Me.ComboBoxFTM_EMUAction2.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFTM_EMUAction2.TabIndex = 72
        Me.ButtonAPToneGeneratorStop.Location = New System.Drawing.Point(8, 70)
        Me.ButtonAPToneGeneratorStop.Name = "ButtonAPToneGeneratorStop"
        Me.ButtonAPToneGeneratorStop.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAPToneGeneratorStop.TabIndex = 73
        Me.ButtonAPToneGeneratorStop.Text = "Stop"
        Me.ButtonAPToneGeneratorStart.Location = New System.Drawing.Point(114, 70)
        Me.ButtonAPToneGeneratorStart.Name = "ButtonAPToneGeneratorStart"
        Me.ButtonAPToneGeneratorStart.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAPToneGeneratorStart.TabIndex = 74
        Me.ButtonAPToneGeneratorStart.Text = "Start"
        Me.lblTxDTMFLevel.Location = New System.Drawing.Point(114, 47)
        Me.lblTxDTMFLevel.Name = "lblTxDTMFLevel"
        Me.lblTxDTMFLevel.Size = New System.Drawing.Size(100, 17)
        Me.lblTxDTMFLevel.TabIndex = 75
        Me.lblTxDTMFLevel.Text = "Tx DTMFLevel:"
        Me.txtTxDTMFLevel.Location = New System.Drawing.Point(8, 70)
        Me.txtTxDTMFLevel.Name = "txtTxDTMFLevel"
        Me.txtTxDTMFLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtTxDTMFLevel.TabIndex = 76
        Me.cmdSetTxDTMFLevel.Location = New System.Drawing.Point(4, 404)
        Me.cmdSetTxDTMFLevel.Name = "cmdSetTxDTMFLevel"
        Me.cmdSetTxDTMFLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxDTMFLevel.TabIndex = 77
        Me.cmdSetTxDTMFLevel.Text = "Set Tx DTMFLevel"
        Me.txtTxDTMFToneDuration.Location = New System.Drawing.Point(110, 404)
        Me.txtTxDTMFToneDuration.Name = "txtTxDTMFToneDuration"
        Me.txtTxDTMFToneDuration.Size = New System.Drawing.Size(100, 20)
        Me.txtTxDTMFToneDuration.TabIndex = 78
        Me.cmdSetTxDTMFToneDuration.Location = New System.Drawing.Point(216, 404)
        Me.cmdSetTxDTMFToneDuration.Name = "cmdSetTxDTMFToneDuration"
        Me.cmdSetTxDTMFToneDuration.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxDTMFToneDuration.TabIndex = 79
        Me.cmdSetTxDTMFToneDuration.Text = "Set Tx DTMFTone Duration"
        Me.comboSetDTMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSetDTMF.Items.AddRange(New Object() {"23 - KEY_POUND", "2A - KEY_STAR", "30 - KEY_0", "31 - KEY_1", "32 - KEY_2", "33 - KEY_3", "34 - KEY_4", "35 - KEY_5", "36 - KEY_6", "37 - KEY_7", "38 - KEY_8", "39 - KEY_9"})
        Me.comboSetDTMF.Location = New System.Drawing.Point(322, 404)
        Me.comboSetDTMF.Name = "comboSetDTMF"
        Me.comboSetDTMF.Size = New System.Drawing.Size(120, 21)
        Me.comboSetDTMF.TabIndex = 80
        Me.cmdSetDTMF.Location = New System.Drawing.Point(448, 404)
        Me.cmdSetDTMF.Name = "cmdSetDTMF"
        Me.cmdSetDTMF.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetDTMF.TabIndex = 81
        Me.cmdSetDTMF.Text = "Set"
        Me.txtFMDevLimiter.Location = New System.Drawing.Point(554, 404)
        Me.txtFMDevLimiter.Name = "txtFMDevLimiter"
        Me.txtFMDevLimiter.Size = New System.Drawing.Size(100, 20)
        Me.txtFMDevLimiter.TabIndex = 82
        Me.cmdSetFMDevLimiter.Location = New System.Drawing.Point(660, 404)
        Me.cmdSetFMDevLimiter.Name = "cmdSetFMDevLimiter"
        Me.cmdSetFMDevLimiter.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetFMDevLimiter.TabIndex = 83
        Me.cmdSetFMDevLimiter.Text = "Set FMDev Limiter"
        Me.txtSATLevel.Location = New System.Drawing.Point(766, 404)
        Me.txtSATLevel.Name = "txtSATLevel"
        Me.txtSATLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtSATLevel.TabIndex = 84
        Me.cmdSetSATLevel.Location = New System.Drawing.Point(872, 404)
        Me.cmdSetSATLevel.Name = "cmdSetSATLevel"
        Me.cmdSetSATLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetSATLevel.TabIndex = 85
        Me.cmdSetSATLevel.Text = "Set SATLevel"
        Me.txtTxAudLevel.Location = New System.Drawing.Point(978, 404)
        Me.txtTxAudLevel.Name = "txtTxAudLevel"
        Me.txtTxAudLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtTxAudLevel.TabIndex = 86
        Me.cmdSetTxAudLevel.Location = New System.Drawing.Point(4, 433)
        Me.cmdSetTxAudLevel.Name = "cmdSetTxAudLevel"
        Me.cmdSetTxAudLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetTxAudLevel.TabIndex = 87
        Me.cmdSetTxAudLevel.Text = "Set Tx Aud Level"
        Me.txtRxAudLevel.Location = New System.Drawing.Point(110, 433)
        Me.txtRxAudLevel.Name = "txtRxAudLevel"
        Me.txtRxAudLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtRxAudLevel.TabIndex = 88
        Me.cmdSetRxAudLevel.Location = New System.Drawing.Point(216, 433)
        Me.cmdSetRxAudLevel.Name = "cmdSetRxAudLevel"
        Me.cmdSetRxAudLevel.Size = New System.Drawing.Size(100, 23)
        Me.cmdSetRxAudLevel.TabIndex = 89
        Me.cmdSetRxAudLevel.Text = "Set Rx Aud Level"
        Me.cmdTxWBDOn.Location = New System.Drawing.Point(322, 433)
        Me.cmdTxWBDOn.Name = "cmdTxWBDOn"
        Me.cmdTxWBDOn.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxWBDOn.TabIndex = 90
        Me.cmdTxWBDOn.Text = "Tx WBDOn"
        Me.cmdTxWBDOff.Location = New System.Drawing.Point(428, 433)
        Me.cmdTxWBDOff.Name = "cmdTxWBDOff"
        Me.cmdTxWBDOff.Size = New System.Drawing.Size(100, 23)
        Me.cmdTxWBDOff.TabIndex = 91
        Me.cmdTxWBDOff.Text = "Tx WBDOff"
        '
        'FormCDMA1X_FTM4
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1088, 464)
        Me.Controls.Add(Me.GroupBoxAPToneGenerator)
        Me.Controls.Add(Me.GroupBoxCODECReg)
        Me.Controls.Add(Me.GroupBoxGainBlock)
        Me.Controls.Add(Me.grpAUD_EMU)
        Me.Controls.Add(Me.GroupBoxFTM_EMU)
        Me.Controls.Add(Me.GroupBoxFTMBerBugInit)
        Me.Controls.Add(Me.GroupBoxFTMBerBugClose)
        Me.Controls.Add(Me.GroupBoxFTMMuxSwitch)
        Me.Controls.Add(Me.GroupBoxFTMBerBugSend)
        Me.Controls.Add(Me.frmTxMute)
        Me.Controls.Add(Me.frmRxMute)
        Me.Controls.Add(Me.frmAudioPath)
        Me.Controls.Add(Me.frmCompander)
        Me.Controls.Add(Me.frmTEST_FREQ_SENSE_GAIN)
        Me.Controls.Add(Me.frmTxST)
        Me.Controls.Add(Me.frmAudioMute)
        Me.Controls.Add(Me.frmAudioLevel)
        Me.Controls.Add(Me.frmAudLpbk)
        Me.Controls.Add(Me.GroupBoxBPTonePlay)
        Me.Controls.Add(Me.GroupBoxBPAudLpbk)
        Me.Controls.Add(Me.cmdSetTxDTMFLevel)
        Me.Controls.Add(Me.txtTxDTMFToneDuration)
        Me.Controls.Add(Me.cmdSetTxDTMFToneDuration)
        Me.Controls.Add(Me.comboSetDTMF)
        Me.Controls.Add(Me.cmdSetDTMF)
        Me.Controls.Add(Me.txtFMDevLimiter)
        Me.Controls.Add(Me.cmdSetFMDevLimiter)
        Me.Controls.Add(Me.txtSATLevel)
        Me.Controls.Add(Me.cmdSetSATLevel)
        Me.Controls.Add(Me.txtTxAudLevel)
        Me.Controls.Add(Me.cmdSetTxAudLevel)
        Me.Controls.Add(Me.txtRxAudLevel)
        Me.Controls.Add(Me.cmdSetRxAudLevel)
        Me.Controls.Add(Me.cmdTxWBDOn)
        Me.Controls.Add(Me.cmdTxWBDOff)
        Me.Name = "FormCDMA1X_FTM4"
        Me.Text = "FTM Audio"
        Me.GroupBoxAPToneGenerator.ResumeLayout(False)
        Me.GroupBoxCODECReg.ResumeLayout(False)
        Me.GroupBoxGainBlock.ResumeLayout(False)
        Me.grpAUD_EMU.ResumeLayout(False)
        Me.GroupBoxFTM_EMU.ResumeLayout(False)
        Me.GroupBoxFTMBerBugInit.ResumeLayout(False)
        Me.GroupBoxFTMBerBugClose.ResumeLayout(False)
        Me.GroupBoxFTMMuxSwitch.ResumeLayout(False)
        Me.GroupBoxFTMBerBugSend.ResumeLayout(False)
        Me.frmTxMute.ResumeLayout(False)
        Me.frmRxMute.ResumeLayout(False)
        Me.frmAudioPath.ResumeLayout(False)
        Me.frmCompander.ResumeLayout(False)
        Me.frmTEST_FREQ_SENSE_GAIN.ResumeLayout(False)
        Me.frmTxST.ResumeLayout(False)
        Me.frmAudioMute.ResumeLayout(False)
        Me.frmAudioLevel.ResumeLayout(False)
        Me.frmAudLpbk.ResumeLayout(False)
        Me.GroupBoxBPTonePlay.ResumeLayout(False)
        Me.GroupBoxBPAudLpbk.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
