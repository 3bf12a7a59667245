Partial Public Class FormCDMA1X_FTM6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.frmModRac = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxAccessOffset = New System.Windows.Forms.TextBox
        Me.ComboBoxTermAccessMax = New System.Windows.Forms.ComboBox
        Me.ComboBoxSectorAccessMax = New System.Windows.Forms.ComboBox
        Me.ComboBoxPreambleSlots = New System.Windows.Forms.ComboBox
        Me.cmdModRACRevA = New System.Windows.Forms.Button
        Me.ComboBoxEnhancedAccess = New System.Windows.Forms.ComboBox
        Me.lblPreambleLength = New System.Windows.Forms.Label
        Me.txtPreambleLength = New System.Windows.Forms.TextBox
        Me.lblPowerStep = New System.Windows.Forms.Label
        Me.txtPowerStep = New System.Windows.Forms.TextBox
        Me.lblProbeNumStep = New System.Windows.Forms.Label
        Me.txtProbeNumStep = New System.Windows.Forms.TextBox
        Me.lblProbeInitialAdjust = New System.Windows.Forms.Label
        Me.txtProbeInitialAdjust = New System.Windows.Forms.TextBox
        Me.lblOpenLoopAdjust = New System.Windows.Forms.Label
        Me.txtOpenLoopAdjust = New System.Windows.Forms.TextBox
        Me.lblAccessCycleDuration = New System.Windows.Forms.Label
        Me.txtAccessCycleDuration = New System.Windows.Forms.TextBox
        Me.lblAcTxPattern = New System.Windows.Forms.Label
        Me.txtAcTxPattern = New System.Windows.Forms.TextBox
        Me.lblAclcMaskQLo = New System.Windows.Forms.Label
        Me.txtAclcMaskQLo = New System.Windows.Forms.TextBox
        Me.lblAclcMaskQHi = New System.Windows.Forms.Label
        Me.txtAclcMaskQHi = New System.Windows.Forms.TextBox
        Me.lblAclcMaskILo = New System.Windows.Forms.Label
        Me.txtAclcMaskILo = New System.Windows.Forms.TextBox
        Me.cmdModRAC = New System.Windows.Forms.Button
        Me.lblAclcMaskIHi = New System.Windows.Forms.Label
        Me.txtAclcMaskIHi = New System.Windows.Forms.TextBox
        Me.frmDemodEVDO = New System.Windows.Forms.GroupBox
        Me.lblDRCLockLength = New System.Windows.Forms.Label
        Me.lblDRCLockPeriod = New System.Windows.Forms.Label
        Me.txtArqEnable = New System.Windows.Forms.TextBox
        Me.lblARQEnable = New System.Windows.Forms.Label
        Me.lblRABOffset = New System.Windows.Forms.Label
        Me.txtRABOffset = New System.Windows.Forms.TextBox
        Me.lblRABLength = New System.Windows.Forms.Label
        Me.txtRABLength = New System.Windows.Forms.TextBox
        Me.lblMacIndex = New System.Windows.Forms.Label
        Me.txtMacIndex = New System.Windows.Forms.TextBox
        Me.txtDRCLockLength = New System.Windows.Forms.TextBox
        Me.txtDRCLockPeriod = New System.Windows.Forms.TextBox
        Me.cmdDemodEVDO = New System.Windows.Forms.Button
        Me.cmdDeassignAllEVDO = New System.Windows.Forms.Button
        Me.cmdAcqEVDOSystemTime = New System.Windows.Forms.Button
        Me.frmAcquirePilot = New System.Windows.Forms.GroupBox
        Me.CheckBoxAcquirePilotDiversity = New System.Windows.Forms.CheckBox
        Me.cmdAcquirePilot = New System.Windows.Forms.Button
        Me.lblChannel = New System.Windows.Forms.Label
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.comboBandClass = New System.Windows.Forms.ComboBox
        Me.frmModRTC = New System.Windows.Forms.GroupBox
        Me.lblRtcTxDutyCycle = New System.Windows.Forms.Label
        Me.txtRtcTxDutyCycle = New System.Windows.Forms.TextBox
        Me.lblRtcTxPattern = New System.Windows.Forms.Label
        Me.txtRtcTxPattern = New System.Windows.Forms.TextBox
        Me.lblRtclcMaskQLo = New System.Windows.Forms.Label
        Me.txtRtclcMaskQLo = New System.Windows.Forms.TextBox
        Me.lblRtclcMaskQHi = New System.Windows.Forms.Label
        Me.txtRtclcMaskQHi = New System.Windows.Forms.TextBox
        Me.lblRtclcMaskILo = New System.Windows.Forms.Label
        Me.txtRtclcMaskILo = New System.Windows.Forms.TextBox
        Me.lblRtclcMaskIHi = New System.Windows.Forms.Label
        Me.txtRtclcMaskIHi = New System.Windows.Forms.TextBox
        Me.lblRri = New System.Windows.Forms.Label
        Me.txtRri = New System.Windows.Forms.TextBox
        Me.lblRpcStep = New System.Windows.Forms.Label
        Me.txtRpcStep = New System.Windows.Forms.TextBox
        Me.lblRpcEnable = New System.Windows.Forms.Label
        Me.txtRpcEnable = New System.Windows.Forms.TextBox
        Me.lblFrameOffset = New System.Windows.Forms.Label
        Me.txtFrameOffset = New System.Windows.Forms.TextBox
        Me.lblDrcGating = New System.Windows.Forms.Label
        Me.txtDrcGating = New System.Windows.Forms.TextBox
        Me.lblDrcLength = New System.Windows.Forms.Label
        Me.txtDrcLength = New System.Windows.Forms.TextBox
        Me.lblDrcGain = New System.Windows.Forms.Label
        Me.txtDrcGain = New System.Windows.Forms.TextBox
        Me.lblDrcCover = New System.Windows.Forms.Label
        Me.txtDrcCover = New System.Windows.Forms.TextBox
        Me.lblDrcValue = New System.Windows.Forms.Label
        Me.txtDrcValue = New System.Windows.Forms.TextBox
        Me.lblDataOffset153K6 = New System.Windows.Forms.Label
        Me.txtDataOffset153K6 = New System.Windows.Forms.TextBox
        Me.lblDataOffset76K8 = New System.Windows.Forms.Label
        Me.txtDataOffset76K8 = New System.Windows.Forms.TextBox
        Me.lblDataOffset38K4 = New System.Windows.Forms.Label
        Me.txtDataOffset38K4 = New System.Windows.Forms.TextBox
        Me.lblDataOffset19K2 = New System.Windows.Forms.Label
        Me.txtDataOffset19K2 = New System.Windows.Forms.TextBox
        Me.lblDataOffset9K6 = New System.Windows.Forms.Label
        Me.txtDataOffset9K6 = New System.Windows.Forms.TextBox
        Me.lblDataOffsetNom = New System.Windows.Forms.Label
        Me.txtDataOffsetNom = New System.Windows.Forms.TextBox
        Me.cmdModRTC = New System.Windows.Forms.Button
        Me.lblAckGain = New System.Windows.Forms.Label
        Me.txtAckGain = New System.Windows.Forms.TextBox
        Me.cmdDisableLogging = New System.Windows.Forms.Button
        Me.cmdEnableLogging = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtRawEVDOData = New System.Windows.Forms.RichTextBox
        Me.cmdResetTCStats = New System.Windows.Forms.Button
        Me.DataGridTCStats = New System.Windows.Forms.DataGrid
        Me.lblEVDORawData = New System.Windows.Forms.Label
        Me.lblTCStats = New System.Windows.Forms.Label
        Me.chkShowRawData = New System.Windows.Forms.CheckBox
        Me.chkNotifyAtConfidence = New System.Windows.Forms.CheckBox
        Me.lblPERLimit = New System.Windows.Forms.Label
        Me.txtPERLimit = New System.Windows.Forms.TextBox
        Me.lblConfidenceNotify = New System.Windows.Forms.Label
        Me.ButtonPollHDRSync = New System.Windows.Forms.Button
        Me.cmdSetIdleMode = New System.Windows.Forms.Button
        Me.GroupBoxConfigRevAMac = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigRevAMultiUserPacket = New System.Windows.Forms.ComboBox
        Me.ComboBoxConfigRevAShortPacket = New System.Windows.Forms.ComboBox
        Me.ButtonConfigRevAMAC = New System.Windows.Forms.Button
        Me.GroupBoxModRTCRevA = New System.Windows.Forms.GroupBox
        Me.ComboBoxModRTCRevAAckMode = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARRIGainPostTransition = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARRIGainPreTransition = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAAuxPilotGain = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAAuxPILMinPayload = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAARQMode = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAT2PPostTransition = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAT2PPreTransition = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAGainTransition = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAHiCapLoLatency = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARRIPayload = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevALCMMaskQLo = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevALCMMaskQHi = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevALCMMaskILo = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevALCMMaskIHi = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARPCStep = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADSCGain = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADSCLength = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADSCValue = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARTCTxPattern = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevARPCEnable = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAFrameOffset = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADRCGating = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADRCLength = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADRCGain = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADRCCover = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevADRCValue = New System.Windows.Forms.TextBox
        Me.cmdModRTCRevA = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBoxModRTCRevAACKGain = New System.Windows.Forms.TextBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonSaveConfig = New System.Windows.Forms.Button
        Me.ButtonLoadConfig = New System.Windows.Forms.Button
        Me.frmModRac.SuspendLayout()
        Me.frmDemodEVDO.SuspendLayout()
        Me.frmAcquirePilot.SuspendLayout()
        Me.frmModRTC.SuspendLayout()
        CType(Me.DataGridTCStats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxConfigRevAMac.SuspendLayout()
        Me.GroupBoxModRTCRevA.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmModRac
        '
        Me.frmModRac.Controls.Add(Me.Label1)
        Me.frmModRac.Controls.Add(Me.TextBoxAccessOffset)
        Me.frmModRac.Controls.Add(Me.ComboBoxTermAccessMax)
        Me.frmModRac.Controls.Add(Me.ComboBoxSectorAccessMax)
        Me.frmModRac.Controls.Add(Me.ComboBoxPreambleSlots)
        Me.frmModRac.Controls.Add(Me.cmdModRACRevA)
        Me.frmModRac.Controls.Add(Me.ComboBoxEnhancedAccess)
        Me.frmModRac.Controls.Add(Me.lblPreambleLength)
        Me.frmModRac.Controls.Add(Me.txtPreambleLength)
        Me.frmModRac.Controls.Add(Me.lblPowerStep)
        Me.frmModRac.Controls.Add(Me.txtPowerStep)
        Me.frmModRac.Controls.Add(Me.lblProbeNumStep)
        Me.frmModRac.Controls.Add(Me.txtProbeNumStep)
        Me.frmModRac.Controls.Add(Me.lblProbeInitialAdjust)
        Me.frmModRac.Controls.Add(Me.txtProbeInitialAdjust)
        Me.frmModRac.Controls.Add(Me.lblOpenLoopAdjust)
        Me.frmModRac.Controls.Add(Me.txtOpenLoopAdjust)
        Me.frmModRac.Controls.Add(Me.lblAccessCycleDuration)
        Me.frmModRac.Controls.Add(Me.txtAccessCycleDuration)
        Me.frmModRac.Controls.Add(Me.lblAcTxPattern)
        Me.frmModRac.Controls.Add(Me.txtAcTxPattern)
        Me.frmModRac.Controls.Add(Me.lblAclcMaskQLo)
        Me.frmModRac.Controls.Add(Me.txtAclcMaskQLo)
        Me.frmModRac.Controls.Add(Me.lblAclcMaskQHi)
        Me.frmModRac.Controls.Add(Me.txtAclcMaskQHi)
        Me.frmModRac.Controls.Add(Me.lblAclcMaskILo)
        Me.frmModRac.Controls.Add(Me.txtAclcMaskILo)
        Me.frmModRac.Controls.Add(Me.cmdModRAC)
        Me.frmModRac.Controls.Add(Me.lblAclcMaskIHi)
        Me.frmModRac.Controls.Add(Me.txtAclcMaskIHi)
        Me.frmModRac.Location = New System.Drawing.Point(136, -2)
        Me.frmModRac.Name = "frmModRac"
        Me.frmModRac.Size = New System.Drawing.Size(528, 144)
        Me.frmModRac.TabIndex = 19
        Me.frmModRac.TabStop = False
        Me.frmModRac.Text = "Mod RAC"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(374, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Access Offset:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxAccessOffset
        '
        Me.TextBoxAccessOffset.Location = New System.Drawing.Point(467, 64)
        Me.TextBoxAccessOffset.Name = "TextBoxAccessOffset"
        Me.TextBoxAccessOffset.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxAccessOffset.TabIndex = 29
        Me.TextBoxAccessOffset.Text = "0"
        Me.TextBoxAccessOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxTermAccessMax
        '
        Me.ComboBoxTermAccessMax.Items.AddRange(New Object() {"00 - 9.6kbps", "01 - 19.2kbps", "02 - 38.4kbps"})
        Me.ComboBoxTermAccessMax.Location = New System.Drawing.Point(374, 111)
        Me.ComboBoxTermAccessMax.Name = "ComboBoxTermAccessMax"
        Me.ComboBoxTermAccessMax.Size = New System.Drawing.Size(148, 21)
        Me.ComboBoxTermAccessMax.TabIndex = 28
        Me.ComboBoxTermAccessMax.Text = "Select Term Access Max"
        '
        'ComboBoxSectorAccessMax
        '
        Me.ComboBoxSectorAccessMax.Items.AddRange(New Object() {"00 - 9.6kbps", "01 - 19.2kbps", "02 - 38.4kbps"})
        Me.ComboBoxSectorAccessMax.Location = New System.Drawing.Point(374, 87)
        Me.ComboBoxSectorAccessMax.Name = "ComboBoxSectorAccessMax"
        Me.ComboBoxSectorAccessMax.Size = New System.Drawing.Size(148, 21)
        Me.ComboBoxSectorAccessMax.TabIndex = 27
        Me.ComboBoxSectorAccessMax.Text = "Select Sector Access Max"
        '
        'ComboBoxPreambleSlots
        '
        Me.ComboBoxPreambleSlots.Items.AddRange(New Object() {"00 - 4 slots", "01 - 16 slots"})
        Me.ComboBoxPreambleSlots.Location = New System.Drawing.Point(374, 39)
        Me.ComboBoxPreambleSlots.Name = "ComboBoxPreambleSlots"
        Me.ComboBoxPreambleSlots.Size = New System.Drawing.Size(148, 21)
        Me.ComboBoxPreambleSlots.TabIndex = 26
        Me.ComboBoxPreambleSlots.Text = "Select Preamble Slots"
        '
        'cmdModRACRevA
        '
        Me.cmdModRACRevA.Location = New System.Drawing.Point(116, 118)
        Me.cmdModRACRevA.Name = "cmdModRACRevA"
        Me.cmdModRACRevA.Size = New System.Drawing.Size(70, 20)
        Me.cmdModRACRevA.TabIndex = 25
        Me.cmdModRACRevA.Text = "Set Rev A"
        '
        'ComboBoxEnhancedAccess
        '
        Me.ComboBoxEnhancedAccess.Items.AddRange(New Object() {"00 - Disabled", "01 - Enabled"})
        Me.ComboBoxEnhancedAccess.Location = New System.Drawing.Point(374, 15)
        Me.ComboBoxEnhancedAccess.Name = "ComboBoxEnhancedAccess"
        Me.ComboBoxEnhancedAccess.Size = New System.Drawing.Size(148, 21)
        Me.ComboBoxEnhancedAccess.TabIndex = 24
        Me.ComboBoxEnhancedAccess.Text = "Select Enhanced Access"
        '
        'lblPreambleLength
        '
        Me.lblPreambleLength.Location = New System.Drawing.Point(192, 111)
        Me.lblPreambleLength.Name = "lblPreambleLength"
        Me.lblPreambleLength.Size = New System.Drawing.Size(120, 16)
        Me.lblPreambleLength.TabIndex = 23
        Me.lblPreambleLength.Text = "Preamble Length:"
        Me.lblPreambleLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPreambleLength
        '
        Me.txtPreambleLength.Location = New System.Drawing.Point(312, 111)
        Me.txtPreambleLength.Name = "txtPreambleLength"
        Me.txtPreambleLength.Size = New System.Drawing.Size(56, 20)
        Me.txtPreambleLength.TabIndex = 22
        Me.txtPreambleLength.Text = "2"
        Me.txtPreambleLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPowerStep
        '
        Me.lblPowerStep.Location = New System.Drawing.Point(192, 92)
        Me.lblPowerStep.Name = "lblPowerStep"
        Me.lblPowerStep.Size = New System.Drawing.Size(120, 16)
        Me.lblPowerStep.TabIndex = 21
        Me.lblPowerStep.Text = "Power Step:"
        Me.lblPowerStep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPowerStep
        '
        Me.txtPowerStep.Location = New System.Drawing.Point(312, 92)
        Me.txtPowerStep.Name = "txtPowerStep"
        Me.txtPowerStep.Size = New System.Drawing.Size(56, 20)
        Me.txtPowerStep.TabIndex = 20
        Me.txtPowerStep.Text = "6"
        Me.txtPowerStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblProbeNumStep
        '
        Me.lblProbeNumStep.Location = New System.Drawing.Point(192, 73)
        Me.lblProbeNumStep.Name = "lblProbeNumStep"
        Me.lblProbeNumStep.Size = New System.Drawing.Size(120, 16)
        Me.lblProbeNumStep.TabIndex = 19
        Me.lblProbeNumStep.Text = "Probe num Step:"
        Me.lblProbeNumStep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProbeNumStep
        '
        Me.txtProbeNumStep.Location = New System.Drawing.Point(312, 73)
        Me.txtProbeNumStep.Name = "txtProbeNumStep"
        Me.txtProbeNumStep.Size = New System.Drawing.Size(56, 20)
        Me.txtProbeNumStep.TabIndex = 18
        Me.txtProbeNumStep.Text = "2"
        Me.txtProbeNumStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblProbeInitialAdjust
        '
        Me.lblProbeInitialAdjust.Location = New System.Drawing.Point(192, 54)
        Me.lblProbeInitialAdjust.Name = "lblProbeInitialAdjust"
        Me.lblProbeInitialAdjust.Size = New System.Drawing.Size(120, 16)
        Me.lblProbeInitialAdjust.TabIndex = 17
        Me.lblProbeInitialAdjust.Text = "Probe Initial Adjust:"
        Me.lblProbeInitialAdjust.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProbeInitialAdjust
        '
        Me.txtProbeInitialAdjust.Location = New System.Drawing.Point(312, 54)
        Me.txtProbeInitialAdjust.Name = "txtProbeInitialAdjust"
        Me.txtProbeInitialAdjust.Size = New System.Drawing.Size(56, 20)
        Me.txtProbeInitialAdjust.TabIndex = 16
        Me.txtProbeInitialAdjust.Text = "0"
        Me.txtProbeInitialAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOpenLoopAdjust
        '
        Me.lblOpenLoopAdjust.Location = New System.Drawing.Point(192, 35)
        Me.lblOpenLoopAdjust.Name = "lblOpenLoopAdjust"
        Me.lblOpenLoopAdjust.Size = New System.Drawing.Size(120, 16)
        Me.lblOpenLoopAdjust.TabIndex = 15
        Me.lblOpenLoopAdjust.Text = "Open Loop Adjust:"
        Me.lblOpenLoopAdjust.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOpenLoopAdjust
        '
        Me.txtOpenLoopAdjust.Location = New System.Drawing.Point(312, 35)
        Me.txtOpenLoopAdjust.Name = "txtOpenLoopAdjust"
        Me.txtOpenLoopAdjust.Size = New System.Drawing.Size(56, 20)
        Me.txtOpenLoopAdjust.TabIndex = 14
        Me.txtOpenLoopAdjust.Text = "86"
        Me.txtOpenLoopAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAccessCycleDuration
        '
        Me.lblAccessCycleDuration.Location = New System.Drawing.Point(192, 16)
        Me.lblAccessCycleDuration.Name = "lblAccessCycleDuration"
        Me.lblAccessCycleDuration.Size = New System.Drawing.Size(120, 16)
        Me.lblAccessCycleDuration.TabIndex = 13
        Me.lblAccessCycleDuration.Text = "Access cycle duration:"
        Me.lblAccessCycleDuration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAccessCycleDuration
        '
        Me.txtAccessCycleDuration.Location = New System.Drawing.Point(312, 16)
        Me.txtAccessCycleDuration.Name = "txtAccessCycleDuration"
        Me.txtAccessCycleDuration.Size = New System.Drawing.Size(56, 20)
        Me.txtAccessCycleDuration.TabIndex = 12
        Me.txtAccessCycleDuration.Text = "64"
        Me.txtAccessCycleDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAcTxPattern
        '
        Me.lblAcTxPattern.Location = New System.Drawing.Point(15, 92)
        Me.lblAcTxPattern.Name = "lblAcTxPattern"
        Me.lblAcTxPattern.Size = New System.Drawing.Size(112, 16)
        Me.lblAcTxPattern.TabIndex = 11
        Me.lblAcTxPattern.Text = "Ac Tx Pattern (Hex):"
        Me.lblAcTxPattern.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAcTxPattern
        '
        Me.txtAcTxPattern.Location = New System.Drawing.Point(128, 92)
        Me.txtAcTxPattern.Name = "txtAcTxPattern"
        Me.txtAcTxPattern.Size = New System.Drawing.Size(56, 20)
        Me.txtAcTxPattern.TabIndex = 10
        Me.txtAcTxPattern.Text = "aaaaaaaa"
        Me.txtAcTxPattern.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAclcMaskQLo
        '
        Me.lblAclcMaskQLo.Location = New System.Drawing.Point(8, 73)
        Me.lblAclcMaskQLo.Name = "lblAclcMaskQLo"
        Me.lblAclcMaskQLo.Size = New System.Drawing.Size(120, 16)
        Me.lblAclcMaskQLo.TabIndex = 9
        Me.lblAclcMaskQLo.Text = "Aclc Mask Q Lo (Hex):"
        Me.lblAclcMaskQLo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAclcMaskQLo
        '
        Me.txtAclcMaskQLo.Location = New System.Drawing.Point(128, 73)
        Me.txtAclcMaskQLo.Name = "txtAclcMaskQLo"
        Me.txtAclcMaskQLo.Size = New System.Drawing.Size(56, 20)
        Me.txtAclcMaskQLo.TabIndex = 8
        Me.txtAclcMaskQLo.Text = "0"
        Me.txtAclcMaskQLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAclcMaskQHi
        '
        Me.lblAclcMaskQHi.Location = New System.Drawing.Point(8, 54)
        Me.lblAclcMaskQHi.Name = "lblAclcMaskQHi"
        Me.lblAclcMaskQHi.Size = New System.Drawing.Size(120, 16)
        Me.lblAclcMaskQHi.TabIndex = 7
        Me.lblAclcMaskQHi.Text = "Aclc Mask Q Hi (Hex):"
        Me.lblAclcMaskQHi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAclcMaskQHi
        '
        Me.txtAclcMaskQHi.Location = New System.Drawing.Point(128, 54)
        Me.txtAclcMaskQHi.Name = "txtAclcMaskQHi"
        Me.txtAclcMaskQHi.Size = New System.Drawing.Size(56, 20)
        Me.txtAclcMaskQHi.TabIndex = 6
        Me.txtAclcMaskQHi.Text = "0"
        Me.txtAclcMaskQHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAclcMaskILo
        '
        Me.lblAclcMaskILo.Location = New System.Drawing.Point(15, 35)
        Me.lblAclcMaskILo.Name = "lblAclcMaskILo"
        Me.lblAclcMaskILo.Size = New System.Drawing.Size(112, 16)
        Me.lblAclcMaskILo.TabIndex = 5
        Me.lblAclcMaskILo.Text = "Aclc Mask I Lo (Hex):"
        Me.lblAclcMaskILo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAclcMaskILo
        '
        Me.txtAclcMaskILo.Location = New System.Drawing.Point(128, 35)
        Me.txtAclcMaskILo.Name = "txtAclcMaskILo"
        Me.txtAclcMaskILo.Size = New System.Drawing.Size(56, 20)
        Me.txtAclcMaskILo.TabIndex = 4
        Me.txtAclcMaskILo.Text = "0"
        Me.txtAclcMaskILo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdModRAC
        '
        Me.cmdModRAC.Location = New System.Drawing.Point(17, 118)
        Me.cmdModRAC.Name = "cmdModRAC"
        Me.cmdModRAC.Size = New System.Drawing.Size(70, 20)
        Me.cmdModRAC.TabIndex = 3
        Me.cmdModRAC.Text = "Set Rev 0"
        '
        'lblAclcMaskIHi
        '
        Me.lblAclcMaskIHi.Location = New System.Drawing.Point(15, 16)
        Me.lblAclcMaskIHi.Name = "lblAclcMaskIHi"
        Me.lblAclcMaskIHi.Size = New System.Drawing.Size(112, 16)
        Me.lblAclcMaskIHi.TabIndex = 2
        Me.lblAclcMaskIHi.Text = "Aclc Mask I Hi (Hex):"
        Me.lblAclcMaskIHi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAclcMaskIHi
        '
        Me.txtAclcMaskIHi.Location = New System.Drawing.Point(128, 16)
        Me.txtAclcMaskIHi.Name = "txtAclcMaskIHi"
        Me.txtAclcMaskIHi.Size = New System.Drawing.Size(56, 20)
        Me.txtAclcMaskIHi.TabIndex = 1
        Me.txtAclcMaskIHi.Text = "0"
        Me.txtAclcMaskIHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmDemodEVDO
        '
        Me.frmDemodEVDO.Controls.Add(Me.lblDRCLockLength)
        Me.frmDemodEVDO.Controls.Add(Me.lblDRCLockPeriod)
        Me.frmDemodEVDO.Controls.Add(Me.txtArqEnable)
        Me.frmDemodEVDO.Controls.Add(Me.lblARQEnable)
        Me.frmDemodEVDO.Controls.Add(Me.lblRABOffset)
        Me.frmDemodEVDO.Controls.Add(Me.txtRABOffset)
        Me.frmDemodEVDO.Controls.Add(Me.lblRABLength)
        Me.frmDemodEVDO.Controls.Add(Me.txtRABLength)
        Me.frmDemodEVDO.Controls.Add(Me.lblMacIndex)
        Me.frmDemodEVDO.Controls.Add(Me.txtMacIndex)
        Me.frmDemodEVDO.Controls.Add(Me.txtDRCLockLength)
        Me.frmDemodEVDO.Controls.Add(Me.txtDRCLockPeriod)
        Me.frmDemodEVDO.Controls.Add(Me.cmdDemodEVDO)
        Me.frmDemodEVDO.Location = New System.Drawing.Point(5, 268)
        Me.frmDemodEVDO.Name = "frmDemodEVDO"
        Me.frmDemodEVDO.Size = New System.Drawing.Size(144, 160)
        Me.frmDemodEVDO.TabIndex = 18
        Me.frmDemodEVDO.TabStop = False
        Me.frmDemodEVDO.Text = "Demod EVDO"
        '
        'lblDRCLockLength
        '
        Me.lblDRCLockLength.Location = New System.Drawing.Point(8, 56)
        Me.lblDRCLockLength.Name = "lblDRCLockLength"
        Me.lblDRCLockLength.Size = New System.Drawing.Size(96, 16)
        Me.lblDRCLockLength.TabIndex = 157
        Me.lblDRCLockLength.Text = "DRC Lock Length:"
        Me.lblDRCLockLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDRCLockPeriod
        '
        Me.lblDRCLockPeriod.Location = New System.Drawing.Point(8, 35)
        Me.lblDRCLockPeriod.Name = "lblDRCLockPeriod"
        Me.lblDRCLockPeriod.Size = New System.Drawing.Size(96, 16)
        Me.lblDRCLockPeriod.TabIndex = 5
        Me.lblDRCLockPeriod.Text = "DRC Lock Period:"
        Me.lblDRCLockPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtArqEnable
        '
        Me.txtArqEnable.Location = New System.Drawing.Point(112, 16)
        Me.txtArqEnable.Name = "txtArqEnable"
        Me.txtArqEnable.Size = New System.Drawing.Size(24, 20)
        Me.txtArqEnable.TabIndex = 1
        Me.txtArqEnable.Text = "1"
        Me.txtArqEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblARQEnable
        '
        Me.lblARQEnable.Location = New System.Drawing.Point(32, 16)
        Me.lblARQEnable.Name = "lblARQEnable"
        Me.lblARQEnable.Size = New System.Drawing.Size(72, 16)
        Me.lblARQEnable.TabIndex = 2
        Me.lblARQEnable.Text = "ARQ Enable:"
        Me.lblARQEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRABOffset
        '
        Me.lblRABOffset.Location = New System.Drawing.Point(32, 111)
        Me.lblRABOffset.Name = "lblRABOffset"
        Me.lblRABOffset.Size = New System.Drawing.Size(72, 16)
        Me.lblRABOffset.TabIndex = 13
        Me.lblRABOffset.Text = "RAB Offset:"
        Me.lblRABOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRABOffset
        '
        Me.txtRABOffset.Location = New System.Drawing.Point(112, 111)
        Me.txtRABOffset.Name = "txtRABOffset"
        Me.txtRABOffset.Size = New System.Drawing.Size(24, 20)
        Me.txtRABOffset.TabIndex = 12
        Me.txtRABOffset.Text = "0"
        Me.txtRABOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRABLength
        '
        Me.lblRABLength.Location = New System.Drawing.Point(32, 92)
        Me.lblRABLength.Name = "lblRABLength"
        Me.lblRABLength.Size = New System.Drawing.Size(72, 16)
        Me.lblRABLength.TabIndex = 11
        Me.lblRABLength.Text = "RAB Length:"
        Me.lblRABLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRABLength
        '
        Me.txtRABLength.Location = New System.Drawing.Point(112, 92)
        Me.txtRABLength.Name = "txtRABLength"
        Me.txtRABLength.Size = New System.Drawing.Size(24, 20)
        Me.txtRABLength.TabIndex = 10
        Me.txtRABLength.Text = "0"
        Me.txtRABLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMacIndex
        '
        Me.lblMacIndex.Location = New System.Drawing.Point(32, 73)
        Me.lblMacIndex.Name = "lblMacIndex"
        Me.lblMacIndex.Size = New System.Drawing.Size(72, 16)
        Me.lblMacIndex.TabIndex = 9
        Me.lblMacIndex.Text = "Mac Index:"
        Me.lblMacIndex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMacIndex
        '
        Me.txtMacIndex.Location = New System.Drawing.Point(112, 73)
        Me.txtMacIndex.Name = "txtMacIndex"
        Me.txtMacIndex.Size = New System.Drawing.Size(24, 20)
        Me.txtMacIndex.TabIndex = 8
        Me.txtMacIndex.Text = "63"
        Me.txtMacIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDRCLockLength
        '
        Me.txtDRCLockLength.Location = New System.Drawing.Point(112, 54)
        Me.txtDRCLockLength.Name = "txtDRCLockLength"
        Me.txtDRCLockLength.Size = New System.Drawing.Size(24, 20)
        Me.txtDRCLockLength.TabIndex = 6
        Me.txtDRCLockLength.Text = "1"
        Me.txtDRCLockLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDRCLockPeriod
        '
        Me.txtDRCLockPeriod.Location = New System.Drawing.Point(112, 35)
        Me.txtDRCLockPeriod.Name = "txtDRCLockPeriod"
        Me.txtDRCLockPeriod.Size = New System.Drawing.Size(24, 20)
        Me.txtDRCLockPeriod.TabIndex = 4
        Me.txtDRCLockPeriod.Text = "1"
        Me.txtDRCLockPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDemodEVDO
        '
        Me.cmdDemodEVDO.Location = New System.Drawing.Point(40, 136)
        Me.cmdDemodEVDO.Name = "cmdDemodEVDO"
        Me.cmdDemodEVDO.Size = New System.Drawing.Size(56, 20)
        Me.cmdDemodEVDO.TabIndex = 3
        Me.cmdDemodEVDO.Text = "Set"
        '
        'cmdDeassignAllEVDO
        '
        Me.cmdDeassignAllEVDO.Location = New System.Drawing.Point(8, 139)
        Me.cmdDeassignAllEVDO.Name = "cmdDeassignAllEVDO"
        Me.cmdDeassignAllEVDO.Size = New System.Drawing.Size(112, 22)
        Me.cmdDeassignAllEVDO.TabIndex = 21
        Me.cmdDeassignAllEVDO.Text = "Deassign All EVDO"
        '
        'cmdAcqEVDOSystemTime
        '
        Me.cmdAcqEVDOSystemTime.Location = New System.Drawing.Point(8, 97)
        Me.cmdAcqEVDOSystemTime.Name = "cmdAcqEVDOSystemTime"
        Me.cmdAcqEVDOSystemTime.Size = New System.Drawing.Size(112, 22)
        Me.cmdAcqEVDOSystemTime.TabIndex = 20
        Me.cmdAcqEVDOSystemTime.Text = "Acquire Sys Time"
        '
        'frmAcquirePilot
        '
        Me.frmAcquirePilot.Controls.Add(Me.CheckBoxAcquirePilotDiversity)
        Me.frmAcquirePilot.Controls.Add(Me.cmdAcquirePilot)
        Me.frmAcquirePilot.Controls.Add(Me.lblChannel)
        Me.frmAcquirePilot.Controls.Add(Me.txtChannel)
        Me.frmAcquirePilot.Controls.Add(Me.comboBandClass)
        Me.frmAcquirePilot.Location = New System.Drawing.Point(8, -3)
        Me.frmAcquirePilot.Name = "frmAcquirePilot"
        Me.frmAcquirePilot.Size = New System.Drawing.Size(120, 98)
        Me.frmAcquirePilot.TabIndex = 22
        Me.frmAcquirePilot.TabStop = False
        Me.frmAcquirePilot.Text = "Acquire Pilot"
        '
        'CheckBoxAcquirePilotDiversity
        '
        Me.CheckBoxAcquirePilotDiversity.AutoSize = True
        Me.CheckBoxAcquirePilotDiversity.Location = New System.Drawing.Point(23, 57)
        Me.CheckBoxAcquirePilotDiversity.Name = "CheckBoxAcquirePilotDiversity"
        Me.CheckBoxAcquirePilotDiversity.Size = New System.Drawing.Size(72, 17)
        Me.CheckBoxAcquirePilotDiversity.TabIndex = 164
        Me.CheckBoxAcquirePilotDiversity.Text = "Diversity?"
        Me.CheckBoxAcquirePilotDiversity.UseVisualStyleBackColor = True
        '
        'cmdAcquirePilot
        '
        Me.cmdAcquirePilot.Location = New System.Drawing.Point(40, 74)
        Me.cmdAcquirePilot.Name = "cmdAcquirePilot"
        Me.cmdAcquirePilot.Size = New System.Drawing.Size(56, 20)
        Me.cmdAcquirePilot.TabIndex = 3
        Me.cmdAcquirePilot.Text = "Set"
        '
        'lblChannel
        '
        Me.lblChannel.Location = New System.Drawing.Point(8, 36)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(56, 16)
        Me.lblChannel.TabIndex = 2
        Me.lblChannel.Text = "Channel:"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtChannel
        '
        Me.txtChannel.Location = New System.Drawing.Point(64, 36)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(48, 20)
        Me.txtChannel.TabIndex = 1
        Me.txtChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboBandClass
        '
        Me.comboBandClass.Items.AddRange(New Object() {"CDMA", "PCS", "AWS", "BC10", "BC14"})
        Me.comboBandClass.Location = New System.Drawing.Point(8, 14)
        Me.comboBandClass.Name = "comboBandClass"
        Me.comboBandClass.Size = New System.Drawing.Size(104, 21)
        Me.comboBandClass.TabIndex = 0
        Me.comboBandClass.Text = "Select Band"
        '
        'frmModRTC
        '
        Me.frmModRTC.Controls.Add(Me.lblRtcTxDutyCycle)
        Me.frmModRTC.Controls.Add(Me.txtRtcTxDutyCycle)
        Me.frmModRTC.Controls.Add(Me.lblRtcTxPattern)
        Me.frmModRTC.Controls.Add(Me.txtRtcTxPattern)
        Me.frmModRTC.Controls.Add(Me.lblRtclcMaskQLo)
        Me.frmModRTC.Controls.Add(Me.txtRtclcMaskQLo)
        Me.frmModRTC.Controls.Add(Me.lblRtclcMaskQHi)
        Me.frmModRTC.Controls.Add(Me.txtRtclcMaskQHi)
        Me.frmModRTC.Controls.Add(Me.lblRtclcMaskILo)
        Me.frmModRTC.Controls.Add(Me.txtRtclcMaskILo)
        Me.frmModRTC.Controls.Add(Me.lblRtclcMaskIHi)
        Me.frmModRTC.Controls.Add(Me.txtRtclcMaskIHi)
        Me.frmModRTC.Controls.Add(Me.lblRri)
        Me.frmModRTC.Controls.Add(Me.txtRri)
        Me.frmModRTC.Controls.Add(Me.lblRpcStep)
        Me.frmModRTC.Controls.Add(Me.txtRpcStep)
        Me.frmModRTC.Controls.Add(Me.lblRpcEnable)
        Me.frmModRTC.Controls.Add(Me.txtRpcEnable)
        Me.frmModRTC.Controls.Add(Me.lblFrameOffset)
        Me.frmModRTC.Controls.Add(Me.txtFrameOffset)
        Me.frmModRTC.Controls.Add(Me.lblDrcGating)
        Me.frmModRTC.Controls.Add(Me.txtDrcGating)
        Me.frmModRTC.Controls.Add(Me.lblDrcLength)
        Me.frmModRTC.Controls.Add(Me.txtDrcLength)
        Me.frmModRTC.Controls.Add(Me.lblDrcGain)
        Me.frmModRTC.Controls.Add(Me.txtDrcGain)
        Me.frmModRTC.Controls.Add(Me.lblDrcCover)
        Me.frmModRTC.Controls.Add(Me.txtDrcCover)
        Me.frmModRTC.Controls.Add(Me.lblDrcValue)
        Me.frmModRTC.Controls.Add(Me.txtDrcValue)
        Me.frmModRTC.Controls.Add(Me.lblDataOffset153K6)
        Me.frmModRTC.Controls.Add(Me.txtDataOffset153K6)
        Me.frmModRTC.Controls.Add(Me.lblDataOffset76K8)
        Me.frmModRTC.Controls.Add(Me.txtDataOffset76K8)
        Me.frmModRTC.Controls.Add(Me.lblDataOffset38K4)
        Me.frmModRTC.Controls.Add(Me.txtDataOffset38K4)
        Me.frmModRTC.Controls.Add(Me.lblDataOffset19K2)
        Me.frmModRTC.Controls.Add(Me.txtDataOffset19K2)
        Me.frmModRTC.Controls.Add(Me.lblDataOffset9K6)
        Me.frmModRTC.Controls.Add(Me.txtDataOffset9K6)
        Me.frmModRTC.Controls.Add(Me.lblDataOffsetNom)
        Me.frmModRTC.Controls.Add(Me.txtDataOffsetNom)
        Me.frmModRTC.Controls.Add(Me.cmdModRTC)
        Me.frmModRTC.Controls.Add(Me.lblAckGain)
        Me.frmModRTC.Controls.Add(Me.txtAckGain)
        Me.frmModRTC.Location = New System.Drawing.Point(153, 176)
        Me.frmModRTC.Name = "frmModRTC"
        Me.frmModRTC.Size = New System.Drawing.Size(352, 260)
        Me.frmModRTC.TabIndex = 142
        Me.frmModRTC.TabStop = False
        Me.frmModRTC.Text = "Mod RTC Rev 0"
        '
        'lblRtcTxDutyCycle
        '
        Me.lblRtcTxDutyCycle.Location = New System.Drawing.Point(160, 206)
        Me.lblRtcTxDutyCycle.Name = "lblRtcTxDutyCycle"
        Me.lblRtcTxDutyCycle.Size = New System.Drawing.Size(128, 16)
        Me.lblRtcTxDutyCycle.TabIndex = 45
        Me.lblRtcTxDutyCycle.Text = "Rtc Tx Duty Cycle (Hex):"
        Me.lblRtcTxDutyCycle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtcTxDutyCycle
        '
        Me.txtRtcTxDutyCycle.Location = New System.Drawing.Point(288, 206)
        Me.txtRtcTxDutyCycle.Name = "txtRtcTxDutyCycle"
        Me.txtRtcTxDutyCycle.Size = New System.Drawing.Size(56, 20)
        Me.txtRtcTxDutyCycle.TabIndex = 44
        Me.txtRtcTxDutyCycle.Text = "ff"
        Me.txtRtcTxDutyCycle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRtcTxPattern
        '
        Me.lblRtcTxPattern.Location = New System.Drawing.Point(168, 187)
        Me.lblRtcTxPattern.Name = "lblRtcTxPattern"
        Me.lblRtcTxPattern.Size = New System.Drawing.Size(120, 16)
        Me.lblRtcTxPattern.TabIndex = 43
        Me.lblRtcTxPattern.Text = "Rtc Tx Pattern (Hex):"
        Me.lblRtcTxPattern.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtcTxPattern
        '
        Me.txtRtcTxPattern.Location = New System.Drawing.Point(288, 187)
        Me.txtRtcTxPattern.Name = "txtRtcTxPattern"
        Me.txtRtcTxPattern.Size = New System.Drawing.Size(56, 20)
        Me.txtRtcTxPattern.TabIndex = 42
        Me.txtRtcTxPattern.Text = "aaaaaaaa"
        Me.txtRtcTxPattern.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRtclcMaskQLo
        '
        Me.lblRtclcMaskQLo.Location = New System.Drawing.Point(160, 168)
        Me.lblRtclcMaskQLo.Name = "lblRtclcMaskQLo"
        Me.lblRtclcMaskQLo.Size = New System.Drawing.Size(128, 16)
        Me.lblRtclcMaskQLo.TabIndex = 41
        Me.lblRtclcMaskQLo.Text = "Rtclc Mask Q Lo (Hex):"
        Me.lblRtclcMaskQLo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtclcMaskQLo
        '
        Me.txtRtclcMaskQLo.Location = New System.Drawing.Point(288, 168)
        Me.txtRtclcMaskQLo.Name = "txtRtclcMaskQLo"
        Me.txtRtclcMaskQLo.Size = New System.Drawing.Size(56, 20)
        Me.txtRtclcMaskQLo.TabIndex = 40
        Me.txtRtclcMaskQLo.Text = "0"
        Me.txtRtclcMaskQLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRtclcMaskQHi
        '
        Me.lblRtclcMaskQHi.Location = New System.Drawing.Point(168, 149)
        Me.lblRtclcMaskQHi.Name = "lblRtclcMaskQHi"
        Me.lblRtclcMaskQHi.Size = New System.Drawing.Size(120, 16)
        Me.lblRtclcMaskQHi.TabIndex = 39
        Me.lblRtclcMaskQHi.Text = "Rtclc Mask Q Hi (Hex):"
        Me.lblRtclcMaskQHi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtclcMaskQHi
        '
        Me.txtRtclcMaskQHi.Location = New System.Drawing.Point(288, 149)
        Me.txtRtclcMaskQHi.Name = "txtRtclcMaskQHi"
        Me.txtRtclcMaskQHi.Size = New System.Drawing.Size(56, 20)
        Me.txtRtclcMaskQHi.TabIndex = 38
        Me.txtRtclcMaskQHi.Text = "0"
        Me.txtRtclcMaskQHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRtclcMaskILo
        '
        Me.lblRtclcMaskILo.Location = New System.Drawing.Point(168, 130)
        Me.lblRtclcMaskILo.Name = "lblRtclcMaskILo"
        Me.lblRtclcMaskILo.Size = New System.Drawing.Size(120, 16)
        Me.lblRtclcMaskILo.TabIndex = 37
        Me.lblRtclcMaskILo.Text = "Rtclc Mask I Lo (Hex):"
        Me.lblRtclcMaskILo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtclcMaskILo
        '
        Me.txtRtclcMaskILo.Location = New System.Drawing.Point(288, 130)
        Me.txtRtclcMaskILo.Name = "txtRtclcMaskILo"
        Me.txtRtclcMaskILo.Size = New System.Drawing.Size(56, 20)
        Me.txtRtclcMaskILo.TabIndex = 36
        Me.txtRtclcMaskILo.Text = "0"
        Me.txtRtclcMaskILo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRtclcMaskIHi
        '
        Me.lblRtclcMaskIHi.Location = New System.Drawing.Point(168, 111)
        Me.lblRtclcMaskIHi.Name = "lblRtclcMaskIHi"
        Me.lblRtclcMaskIHi.Size = New System.Drawing.Size(120, 16)
        Me.lblRtclcMaskIHi.TabIndex = 35
        Me.lblRtclcMaskIHi.Text = "Rtclc Mask I Hi (Hex):"
        Me.lblRtclcMaskIHi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRtclcMaskIHi
        '
        Me.txtRtclcMaskIHi.Location = New System.Drawing.Point(288, 111)
        Me.txtRtclcMaskIHi.Name = "txtRtclcMaskIHi"
        Me.txtRtclcMaskIHi.Size = New System.Drawing.Size(56, 20)
        Me.txtRtclcMaskIHi.TabIndex = 34
        Me.txtRtclcMaskIHi.Text = "0"
        Me.txtRtclcMaskIHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRri
        '
        Me.lblRri.Location = New System.Drawing.Point(168, 92)
        Me.lblRri.Name = "lblRri"
        Me.lblRri.Size = New System.Drawing.Size(120, 16)
        Me.lblRri.TabIndex = 33
        Me.lblRri.Text = "Rri:"
        Me.lblRri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRri
        '
        Me.txtRri.Location = New System.Drawing.Point(288, 92)
        Me.txtRri.Name = "txtRri"
        Me.txtRri.Size = New System.Drawing.Size(56, 20)
        Me.txtRri.TabIndex = 32
        Me.txtRri.Text = "1"
        Me.txtRri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRpcStep
        '
        Me.lblRpcStep.Location = New System.Drawing.Point(168, 73)
        Me.lblRpcStep.Name = "lblRpcStep"
        Me.lblRpcStep.Size = New System.Drawing.Size(120, 16)
        Me.lblRpcStep.TabIndex = 31
        Me.lblRpcStep.Text = "Rpc Step:"
        Me.lblRpcStep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRpcStep
        '
        Me.txtRpcStep.Location = New System.Drawing.Point(288, 73)
        Me.txtRpcStep.Name = "txtRpcStep"
        Me.txtRpcStep.Size = New System.Drawing.Size(56, 20)
        Me.txtRpcStep.TabIndex = 30
        Me.txtRpcStep.Text = "1"
        Me.txtRpcStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRpcEnable
        '
        Me.lblRpcEnable.Location = New System.Drawing.Point(168, 54)
        Me.lblRpcEnable.Name = "lblRpcEnable"
        Me.lblRpcEnable.Size = New System.Drawing.Size(120, 16)
        Me.lblRpcEnable.TabIndex = 29
        Me.lblRpcEnable.Text = "Rpc Enable:"
        Me.lblRpcEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRpcEnable
        '
        Me.txtRpcEnable.Location = New System.Drawing.Point(288, 54)
        Me.txtRpcEnable.Name = "txtRpcEnable"
        Me.txtRpcEnable.Size = New System.Drawing.Size(56, 20)
        Me.txtRpcEnable.TabIndex = 28
        Me.txtRpcEnable.Text = "0"
        Me.txtRpcEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFrameOffset
        '
        Me.lblFrameOffset.Location = New System.Drawing.Point(168, 35)
        Me.lblFrameOffset.Name = "lblFrameOffset"
        Me.lblFrameOffset.Size = New System.Drawing.Size(120, 16)
        Me.lblFrameOffset.TabIndex = 27
        Me.lblFrameOffset.Text = "Frame Offset:"
        Me.lblFrameOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrameOffset
        '
        Me.txtFrameOffset.Location = New System.Drawing.Point(288, 35)
        Me.txtFrameOffset.Name = "txtFrameOffset"
        Me.txtFrameOffset.Size = New System.Drawing.Size(56, 20)
        Me.txtFrameOffset.TabIndex = 26
        Me.txtFrameOffset.Text = "0"
        Me.txtFrameOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDrcGating
        '
        Me.lblDrcGating.Location = New System.Drawing.Point(168, 16)
        Me.lblDrcGating.Name = "lblDrcGating"
        Me.lblDrcGating.Size = New System.Drawing.Size(120, 16)
        Me.lblDrcGating.TabIndex = 25
        Me.lblDrcGating.Text = "Drc Gating:"
        Me.lblDrcGating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrcGating
        '
        Me.txtDrcGating.Location = New System.Drawing.Point(288, 16)
        Me.txtDrcGating.Name = "txtDrcGating"
        Me.txtDrcGating.Size = New System.Drawing.Size(56, 20)
        Me.txtDrcGating.TabIndex = 24
        Me.txtDrcGating.Text = "0"
        Me.txtDrcGating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDrcLength
        '
        Me.lblDrcLength.Location = New System.Drawing.Point(8, 206)
        Me.lblDrcLength.Name = "lblDrcLength"
        Me.lblDrcLength.Size = New System.Drawing.Size(120, 16)
        Me.lblDrcLength.TabIndex = 23
        Me.lblDrcLength.Text = "Drc Length:"
        Me.lblDrcLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrcLength
        '
        Me.txtDrcLength.Location = New System.Drawing.Point(128, 206)
        Me.txtDrcLength.Name = "txtDrcLength"
        Me.txtDrcLength.Size = New System.Drawing.Size(24, 20)
        Me.txtDrcLength.TabIndex = 22
        Me.txtDrcLength.Text = "0"
        Me.txtDrcLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDrcGain
        '
        Me.lblDrcGain.Location = New System.Drawing.Point(8, 187)
        Me.lblDrcGain.Name = "lblDrcGain"
        Me.lblDrcGain.Size = New System.Drawing.Size(120, 16)
        Me.lblDrcGain.TabIndex = 21
        Me.lblDrcGain.Text = "Drc Gain:"
        Me.lblDrcGain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrcGain
        '
        Me.txtDrcGain.Location = New System.Drawing.Point(128, 187)
        Me.txtDrcGain.Name = "txtDrcGain"
        Me.txtDrcGain.Size = New System.Drawing.Size(24, 20)
        Me.txtDrcGain.TabIndex = 20
        Me.txtDrcGain.Text = "0"
        Me.txtDrcGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDrcCover
        '
        Me.lblDrcCover.Location = New System.Drawing.Point(8, 168)
        Me.lblDrcCover.Name = "lblDrcCover"
        Me.lblDrcCover.Size = New System.Drawing.Size(120, 16)
        Me.lblDrcCover.TabIndex = 19
        Me.lblDrcCover.Text = "Drc Cover:"
        Me.lblDrcCover.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrcCover
        '
        Me.txtDrcCover.Location = New System.Drawing.Point(128, 168)
        Me.txtDrcCover.Name = "txtDrcCover"
        Me.txtDrcCover.Size = New System.Drawing.Size(24, 20)
        Me.txtDrcCover.TabIndex = 18
        Me.txtDrcCover.Text = "1"
        Me.txtDrcCover.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDrcValue
        '
        Me.lblDrcValue.Location = New System.Drawing.Point(8, 149)
        Me.lblDrcValue.Name = "lblDrcValue"
        Me.lblDrcValue.Size = New System.Drawing.Size(120, 16)
        Me.lblDrcValue.TabIndex = 17
        Me.lblDrcValue.Text = "Drc Value:"
        Me.lblDrcValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrcValue
        '
        Me.txtDrcValue.Location = New System.Drawing.Point(128, 149)
        Me.txtDrcValue.Name = "txtDrcValue"
        Me.txtDrcValue.Size = New System.Drawing.Size(24, 20)
        Me.txtDrcValue.TabIndex = 16
        Me.txtDrcValue.Text = "4"
        Me.txtDrcValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffset153K6
        '
        Me.lblDataOffset153K6.Location = New System.Drawing.Point(8, 130)
        Me.lblDataOffset153K6.Name = "lblDataOffset153K6"
        Me.lblDataOffset153K6.Size = New System.Drawing.Size(120, 16)
        Me.lblDataOffset153K6.TabIndex = 15
        Me.lblDataOffset153K6.Text = "Data Offset 153K6:"
        Me.lblDataOffset153K6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffset153K6
        '
        Me.txtDataOffset153K6.Location = New System.Drawing.Point(128, 130)
        Me.txtDataOffset153K6.Name = "txtDataOffset153K6"
        Me.txtDataOffset153K6.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffset153K6.TabIndex = 14
        Me.txtDataOffset153K6.Text = "0"
        Me.txtDataOffset153K6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffset76K8
        '
        Me.lblDataOffset76K8.Location = New System.Drawing.Point(8, 111)
        Me.lblDataOffset76K8.Name = "lblDataOffset76K8"
        Me.lblDataOffset76K8.Size = New System.Drawing.Size(120, 16)
        Me.lblDataOffset76K8.TabIndex = 13
        Me.lblDataOffset76K8.Text = "Data Offset 76K8:"
        Me.lblDataOffset76K8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffset76K8
        '
        Me.txtDataOffset76K8.Location = New System.Drawing.Point(128, 111)
        Me.txtDataOffset76K8.Name = "txtDataOffset76K8"
        Me.txtDataOffset76K8.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffset76K8.TabIndex = 12
        Me.txtDataOffset76K8.Text = "0"
        Me.txtDataOffset76K8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffset38K4
        '
        Me.lblDataOffset38K4.Location = New System.Drawing.Point(15, 92)
        Me.lblDataOffset38K4.Name = "lblDataOffset38K4"
        Me.lblDataOffset38K4.Size = New System.Drawing.Size(112, 16)
        Me.lblDataOffset38K4.TabIndex = 11
        Me.lblDataOffset38K4.Text = "Data Offset 38K4:"
        Me.lblDataOffset38K4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffset38K4
        '
        Me.txtDataOffset38K4.Location = New System.Drawing.Point(128, 92)
        Me.txtDataOffset38K4.Name = "txtDataOffset38K4"
        Me.txtDataOffset38K4.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffset38K4.TabIndex = 10
        Me.txtDataOffset38K4.Text = "0"
        Me.txtDataOffset38K4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffset19K2
        '
        Me.lblDataOffset19K2.Location = New System.Drawing.Point(8, 73)
        Me.lblDataOffset19K2.Name = "lblDataOffset19K2"
        Me.lblDataOffset19K2.Size = New System.Drawing.Size(120, 16)
        Me.lblDataOffset19K2.TabIndex = 9
        Me.lblDataOffset19K2.Text = "Data Offset 19K2:"
        Me.lblDataOffset19K2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffset19K2
        '
        Me.txtDataOffset19K2.Location = New System.Drawing.Point(128, 73)
        Me.txtDataOffset19K2.Name = "txtDataOffset19K2"
        Me.txtDataOffset19K2.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffset19K2.TabIndex = 8
        Me.txtDataOffset19K2.Text = "0"
        Me.txtDataOffset19K2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffset9K6
        '
        Me.lblDataOffset9K6.Location = New System.Drawing.Point(8, 54)
        Me.lblDataOffset9K6.Name = "lblDataOffset9K6"
        Me.lblDataOffset9K6.Size = New System.Drawing.Size(120, 16)
        Me.lblDataOffset9K6.TabIndex = 7
        Me.lblDataOffset9K6.Text = "Data Offset 9K6:"
        Me.lblDataOffset9K6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffset9K6
        '
        Me.txtDataOffset9K6.Location = New System.Drawing.Point(128, 54)
        Me.txtDataOffset9K6.Name = "txtDataOffset9K6"
        Me.txtDataOffset9K6.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffset9K6.TabIndex = 6
        Me.txtDataOffset9K6.Text = "0"
        Me.txtDataOffset9K6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDataOffsetNom
        '
        Me.lblDataOffsetNom.Location = New System.Drawing.Point(14, 35)
        Me.lblDataOffsetNom.Name = "lblDataOffsetNom"
        Me.lblDataOffsetNom.Size = New System.Drawing.Size(112, 16)
        Me.lblDataOffsetNom.TabIndex = 5
        Me.lblDataOffsetNom.Text = "Data Offset Nom:"
        Me.lblDataOffsetNom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataOffsetNom
        '
        Me.txtDataOffsetNom.Location = New System.Drawing.Point(128, 35)
        Me.txtDataOffsetNom.Name = "txtDataOffsetNom"
        Me.txtDataOffsetNom.Size = New System.Drawing.Size(24, 20)
        Me.txtDataOffsetNom.TabIndex = 4
        Me.txtDataOffsetNom.Text = "0"
        Me.txtDataOffsetNom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdModRTC
        '
        Me.cmdModRTC.Location = New System.Drawing.Point(152, 232)
        Me.cmdModRTC.Name = "cmdModRTC"
        Me.cmdModRTC.Size = New System.Drawing.Size(56, 20)
        Me.cmdModRTC.TabIndex = 3
        Me.cmdModRTC.Text = "Set"
        '
        'lblAckGain
        '
        Me.lblAckGain.Location = New System.Drawing.Point(15, 16)
        Me.lblAckGain.Name = "lblAckGain"
        Me.lblAckGain.Size = New System.Drawing.Size(112, 16)
        Me.lblAckGain.TabIndex = 2
        Me.lblAckGain.Text = "Ack Gain:"
        Me.lblAckGain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAckGain
        '
        Me.txtAckGain.Location = New System.Drawing.Point(128, 16)
        Me.txtAckGain.Name = "txtAckGain"
        Me.txtAckGain.Size = New System.Drawing.Size(24, 20)
        Me.txtAckGain.TabIndex = 1
        Me.txtAckGain.Text = "6"
        Me.txtAckGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDisableLogging
        '
        Me.cmdDisableLogging.Location = New System.Drawing.Point(8, 202)
        Me.cmdDisableLogging.Name = "cmdDisableLogging"
        Me.cmdDisableLogging.Size = New System.Drawing.Size(112, 22)
        Me.cmdDisableLogging.TabIndex = 144
        Me.cmdDisableLogging.Text = "Disable Logging"
        '
        'cmdEnableLogging
        '
        Me.cmdEnableLogging.Location = New System.Drawing.Point(8, 181)
        Me.cmdEnableLogging.Name = "cmdEnableLogging"
        Me.cmdEnableLogging.Size = New System.Drawing.Size(112, 22)
        Me.cmdEnableLogging.TabIndex = 143
        Me.cmdEnableLogging.Text = "Enable Logging"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'txtRawEVDOData
        '
        Me.txtRawEVDOData.Location = New System.Drawing.Point(8, 464)
        Me.txtRawEVDOData.Name = "txtRawEVDOData"
        Me.txtRawEVDOData.Size = New System.Drawing.Size(116, 56)
        Me.txtRawEVDOData.TabIndex = 145
        Me.txtRawEVDOData.Text = ""
        Me.txtRawEVDOData.Visible = False
        '
        'cmdResetTCStats
        '
        Me.cmdResetTCStats.Location = New System.Drawing.Point(8, 223)
        Me.cmdResetTCStats.Name = "cmdResetTCStats"
        Me.cmdResetTCStats.Size = New System.Drawing.Size(112, 22)
        Me.cmdResetTCStats.TabIndex = 146
        Me.cmdResetTCStats.Text = "Reset Stats"
        Me.cmdResetTCStats.Visible = False
        '
        'DataGridTCStats
        '
        Me.DataGridTCStats.AllowSorting = False
        Me.DataGridTCStats.DataMember = ""
        Me.DataGridTCStats.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTCStats.Location = New System.Drawing.Point(130, 21)
        Me.DataGridTCStats.Name = "DataGridTCStats"
        Me.DataGridTCStats.ReadOnly = True
        Me.DataGridTCStats.Size = New System.Drawing.Size(774, 499)
        Me.DataGridTCStats.TabIndex = 148
        Me.DataGridTCStats.Visible = False
        '
        'lblEVDORawData
        '
        Me.lblEVDORawData.Location = New System.Drawing.Point(8, 431)
        Me.lblEVDORawData.Name = "lblEVDORawData"
        Me.lblEVDORawData.Size = New System.Drawing.Size(116, 33)
        Me.lblEVDORawData.TabIndex = 149
        Me.lblEVDORawData.Text = "EVDO Logging Raw Data:"
        Me.lblEVDORawData.Visible = False
        '
        'lblTCStats
        '
        Me.lblTCStats.Location = New System.Drawing.Point(130, 5)
        Me.lblTCStats.Name = "lblTCStats"
        Me.lblTCStats.Size = New System.Drawing.Size(56, 16)
        Me.lblTCStats.TabIndex = 150
        Me.lblTCStats.Text = "TC Stats:"
        Me.lblTCStats.Visible = False
        '
        'chkShowRawData
        '
        Me.chkShowRawData.Location = New System.Drawing.Point(8, 264)
        Me.chkShowRawData.Name = "chkShowRawData"
        Me.chkShowRawData.Size = New System.Drawing.Size(104, 24)
        Me.chkShowRawData.TabIndex = 153
        Me.chkShowRawData.Text = "Show Raw Data"
        Me.chkShowRawData.Visible = False
        '
        'chkNotifyAtConfidence
        '
        Me.chkNotifyAtConfidence.Location = New System.Drawing.Point(8, 288)
        Me.chkNotifyAtConfidence.Name = "chkNotifyAtConfidence"
        Me.chkNotifyAtConfidence.Size = New System.Drawing.Size(104, 32)
        Me.chkNotifyAtConfidence.TabIndex = 155
        Me.chkNotifyAtConfidence.Text = "Notify at 95% confidence"
        Me.chkNotifyAtConfidence.Visible = False
        '
        'lblPERLimit
        '
        Me.lblPERLimit.Location = New System.Drawing.Point(0, 320)
        Me.lblPERLimit.Name = "lblPERLimit"
        Me.lblPERLimit.Size = New System.Drawing.Size(64, 16)
        Me.lblPERLimit.TabIndex = 157
        Me.lblPERLimit.Text = "PER Limit:"
        Me.lblPERLimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPERLimit.Visible = False
        '
        'txtPERLimit
        '
        Me.txtPERLimit.Location = New System.Drawing.Point(64, 320)
        Me.txtPERLimit.Name = "txtPERLimit"
        Me.txtPERLimit.Size = New System.Drawing.Size(40, 20)
        Me.txtPERLimit.TabIndex = 158
        Me.txtPERLimit.Text = "0.5"
        Me.txtPERLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPERLimit.Visible = False
        '
        'lblConfidenceNotify
        '
        Me.lblConfidenceNotify.Location = New System.Drawing.Point(200, 3)
        Me.lblConfidenceNotify.Name = "lblConfidenceNotify"
        Me.lblConfidenceNotify.Size = New System.Drawing.Size(240, 16)
        Me.lblConfidenceNotify.TabIndex = 159
        Me.lblConfidenceNotify.Text = "95% confidence NOT met."
        Me.lblConfidenceNotify.Visible = False
        '
        'ButtonPollHDRSync
        '
        Me.ButtonPollHDRSync.Location = New System.Drawing.Point(8, 118)
        Me.ButtonPollHDRSync.Name = "ButtonPollHDRSync"
        Me.ButtonPollHDRSync.Size = New System.Drawing.Size(112, 22)
        Me.ButtonPollHDRSync.TabIndex = 160
        Me.ButtonPollHDRSync.Text = "Poll HDR Sync"
        '
        'cmdSetIdleMode
        '
        Me.cmdSetIdleMode.Location = New System.Drawing.Point(8, 160)
        Me.cmdSetIdleMode.Name = "cmdSetIdleMode"
        Me.cmdSetIdleMode.Size = New System.Drawing.Size(112, 22)
        Me.cmdSetIdleMode.TabIndex = 161
        Me.cmdSetIdleMode.Text = "Set Idle Mode"
        '
        'GroupBoxConfigRevAMac
        '
        Me.GroupBoxConfigRevAMac.Controls.Add(Me.ComboBoxConfigRevAMultiUserPacket)
        Me.GroupBoxConfigRevAMac.Controls.Add(Me.ComboBoxConfigRevAShortPacket)
        Me.GroupBoxConfigRevAMac.Controls.Add(Me.ButtonConfigRevAMAC)
        Me.GroupBoxConfigRevAMac.Location = New System.Drawing.Point(670, 32)
        Me.GroupBoxConfigRevAMac.Name = "GroupBoxConfigRevAMac"
        Me.GroupBoxConfigRevAMac.Size = New System.Drawing.Size(195, 108)
        Me.GroupBoxConfigRevAMac.TabIndex = 162
        Me.GroupBoxConfigRevAMac.TabStop = False
        Me.GroupBoxConfigRevAMac.Text = "Config Rev A MAC"
        '
        'ComboBoxConfigRevAMultiUserPacket
        '
        Me.ComboBoxConfigRevAMultiUserPacket.Items.AddRange(New Object() {"00 - Disabled", "01 - Enabled"})
        Me.ComboBoxConfigRevAMultiUserPacket.Location = New System.Drawing.Point(6, 46)
        Me.ComboBoxConfigRevAMultiUserPacket.Name = "ComboBoxConfigRevAMultiUserPacket"
        Me.ComboBoxConfigRevAMultiUserPacket.Size = New System.Drawing.Size(181, 21)
        Me.ComboBoxConfigRevAMultiUserPacket.TabIndex = 26
        Me.ComboBoxConfigRevAMultiUserPacket.Text = "Select Multi User Packet Enable"
        '
        'ComboBoxConfigRevAShortPacket
        '
        Me.ComboBoxConfigRevAShortPacket.Items.AddRange(New Object() {"00 - Disabled", "01 - Enabled"})
        Me.ComboBoxConfigRevAShortPacket.Location = New System.Drawing.Point(6, 19)
        Me.ComboBoxConfigRevAShortPacket.Name = "ComboBoxConfigRevAShortPacket"
        Me.ComboBoxConfigRevAShortPacket.Size = New System.Drawing.Size(181, 21)
        Me.ComboBoxConfigRevAShortPacket.TabIndex = 25
        Me.ComboBoxConfigRevAShortPacket.Text = "Select Short Packet Enable"
        '
        'ButtonConfigRevAMAC
        '
        Me.ButtonConfigRevAMAC.Location = New System.Drawing.Point(71, 73)
        Me.ButtonConfigRevAMAC.Name = "ButtonConfigRevAMAC"
        Me.ButtonConfigRevAMAC.Size = New System.Drawing.Size(56, 20)
        Me.ButtonConfigRevAMAC.TabIndex = 3
        Me.ButtonConfigRevAMAC.Text = "Set"
        '
        'GroupBoxModRTCRevA
        '
        Me.GroupBoxModRTCRevA.Controls.Add(Me.ComboBoxModRTCRevAAckMode)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label28)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARRIGainPostTransition)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label27)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARRIGainPreTransition)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label26)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAAuxPilotGain)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label25)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAAuxPILMinPayload)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label24)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAARQMode)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label22)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAT2PPostTransition)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label21)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAT2PPreTransition)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label20)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAGainTransition)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label19)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAHiCapLoLatency)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label18)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARRIPayload)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label7)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevALCMMaskQLo)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label8)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevALCMMaskQHi)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label9)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevALCMMaskILo)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label17)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevALCMMaskIHi)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label6)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARPCStep)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label5)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADSCGain)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label4)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADSCLength)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label2)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADSCValue)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label3)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARTCTxPattern)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label10)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevARPCEnable)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label11)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAFrameOffset)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label12)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADRCGating)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label13)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADRCLength)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label14)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADRCGain)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label15)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADRCCover)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label16)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevADRCValue)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.cmdModRTCRevA)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.Label23)
        Me.GroupBoxModRTCRevA.Controls.Add(Me.TextBoxModRTCRevAACKGain)
        Me.GroupBoxModRTCRevA.Location = New System.Drawing.Point(513, 141)
        Me.GroupBoxModRTCRevA.Name = "GroupBoxModRTCRevA"
        Me.GroupBoxModRTCRevA.Size = New System.Drawing.Size(352, 324)
        Me.GroupBoxModRTCRevA.TabIndex = 163
        Me.GroupBoxModRTCRevA.TabStop = False
        Me.GroupBoxModRTCRevA.Text = "Mod RTC Rev A"
        '
        'ComboBoxModRTCRevAAckMode
        '
        Me.ComboBoxModRTCRevAAckMode.Items.AddRange(New Object() {"00 - IS856_COMPLIANT", "01 - IS856_NO_ACK", "02 - IS890_MODE_0", "03 - IS890_MODE_1", "04 - IS890A_MODE_ACK_BPSK", "05 - IS890A_MODE_NAK_BPSK", "06 - IS890A_MODE_ACK_OOK", "07 - IS890A_MODE_NAK_OOK"})
        Me.ComboBoxModRTCRevAAckMode.Location = New System.Drawing.Point(6, 283)
        Me.ComboBoxModRTCRevAAckMode.Name = "ComboBoxModRTCRevAAckMode"
        Me.ComboBoxModRTCRevAAckMode.Size = New System.Drawing.Size(173, 21)
        Me.ComboBoxModRTCRevAAckMode.TabIndex = 80
        Me.ComboBoxModRTCRevAAckMode.Text = "Select Ack Mode"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(179, 279)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 16)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "Rri Gain Post Trans:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARRIGainPostTransition
        '
        Me.TextBoxModRTCRevARRIGainPostTransition.Location = New System.Drawing.Point(285, 279)
        Me.TextBoxModRTCRevARRIGainPostTransition.Name = "TextBoxModRTCRevARRIGainPostTransition"
        Me.TextBoxModRTCRevARRIGainPostTransition.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevARRIGainPostTransition.TabIndex = 78
        Me.TextBoxModRTCRevARRIGainPostTransition.Text = "0"
        Me.TextBoxModRTCRevARRIGainPostTransition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(185, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 16)
        Me.Label27.TabIndex = 77
        Me.Label27.Text = "Rri Gain Pre Trans:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARRIGainPreTransition
        '
        Me.TextBoxModRTCRevARRIGainPreTransition.Location = New System.Drawing.Point(285, 256)
        Me.TextBoxModRTCRevARRIGainPreTransition.Name = "TextBoxModRTCRevARRIGainPreTransition"
        Me.TextBoxModRTCRevARRIGainPreTransition.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevARRIGainPreTransition.TabIndex = 76
        Me.TextBoxModRTCRevARRIGainPreTransition.Text = "0"
        Me.TextBoxModRTCRevARRIGainPreTransition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(202, 235)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 16)
        Me.Label26.TabIndex = 75
        Me.Label26.Text = "Aux Pilot Gain:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAAuxPilotGain
        '
        Me.TextBoxModRTCRevAAuxPilotGain.Location = New System.Drawing.Point(285, 235)
        Me.TextBoxModRTCRevAAuxPilotGain.Name = "TextBoxModRTCRevAAuxPilotGain"
        Me.TextBoxModRTCRevAAuxPilotGain.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAAuxPilotGain.TabIndex = 74
        Me.TextBoxModRTCRevAAuxPilotGain.Text = "0"
        Me.TextBoxModRTCRevAAuxPilotGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(182, 216)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(103, 16)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "Aux Pil Min Payload:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAAuxPILMinPayload
        '
        Me.TextBoxModRTCRevAAuxPILMinPayload.Location = New System.Drawing.Point(285, 216)
        Me.TextBoxModRTCRevAAuxPILMinPayload.Name = "TextBoxModRTCRevAAuxPILMinPayload"
        Me.TextBoxModRTCRevAAuxPILMinPayload.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAAuxPILMinPayload.TabIndex = 72
        Me.TextBoxModRTCRevAAuxPILMinPayload.Text = "0"
        Me.TextBoxModRTCRevAAuxPILMinPayload.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(222, 197)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 16)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "Arq Mode:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAARQMode
        '
        Me.TextBoxModRTCRevAARQMode.Location = New System.Drawing.Point(285, 197)
        Me.TextBoxModRTCRevAARQMode.Name = "TextBoxModRTCRevAARQMode"
        Me.TextBoxModRTCRevAARQMode.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAARQMode.TabIndex = 70
        Me.TextBoxModRTCRevAARQMode.Text = "0"
        Me.TextBoxModRTCRevAARQMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(188, 178)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(97, 16)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "T2P Post Trans:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAT2PPostTransition
        '
        Me.TextBoxModRTCRevAT2PPostTransition.Location = New System.Drawing.Point(285, 178)
        Me.TextBoxModRTCRevAT2PPostTransition.Name = "TextBoxModRTCRevAT2PPostTransition"
        Me.TextBoxModRTCRevAT2PPostTransition.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAT2PPostTransition.TabIndex = 68
        Me.TextBoxModRTCRevAT2PPostTransition.Text = "0"
        Me.TextBoxModRTCRevAT2PPostTransition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(191, 156)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 16)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "T2P Pre Trans:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAT2PPreTransition
        '
        Me.TextBoxModRTCRevAT2PPreTransition.Location = New System.Drawing.Point(285, 156)
        Me.TextBoxModRTCRevAT2PPreTransition.Name = "TextBoxModRTCRevAT2PPreTransition"
        Me.TextBoxModRTCRevAT2PPreTransition.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAT2PPreTransition.TabIndex = 66
        Me.TextBoxModRTCRevAT2PPreTransition.Text = "0"
        Me.TextBoxModRTCRevAT2PPreTransition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(194, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 16)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Gain Transition:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAGainTransition
        '
        Me.TextBoxModRTCRevAGainTransition.Location = New System.Drawing.Point(285, 136)
        Me.TextBoxModRTCRevAGainTransition.Name = "TextBoxModRTCRevAGainTransition"
        Me.TextBoxModRTCRevAGainTransition.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAGainTransition.TabIndex = 64
        Me.TextBoxModRTCRevAGainTransition.Text = "0"
        Me.TextBoxModRTCRevAGainTransition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(185, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "Hi Cap Lo Lat:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAHiCapLoLatency
        '
        Me.TextBoxModRTCRevAHiCapLoLatency.Location = New System.Drawing.Point(285, 114)
        Me.TextBoxModRTCRevAHiCapLoLatency.Name = "TextBoxModRTCRevAHiCapLoLatency"
        Me.TextBoxModRTCRevAHiCapLoLatency.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAHiCapLoLatency.TabIndex = 62
        Me.TextBoxModRTCRevAHiCapLoLatency.Text = "0"
        Me.TextBoxModRTCRevAHiCapLoLatency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(194, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 16)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "Rri Payload:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARRIPayload
        '
        Me.TextBoxModRTCRevARRIPayload.Location = New System.Drawing.Point(285, 93)
        Me.TextBoxModRTCRevARRIPayload.Name = "TextBoxModRTCRevARRIPayload"
        Me.TextBoxModRTCRevARRIPayload.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevARRIPayload.TabIndex = 60
        Me.TextBoxModRTCRevARRIPayload.Text = "1"
        Me.TextBoxModRTCRevARRIPayload.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(157, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "LCM Mask Q Lo (Hex):"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevALCMMaskQLo
        '
        Me.TextBoxModRTCRevALCMMaskQLo.Location = New System.Drawing.Point(285, 71)
        Me.TextBoxModRTCRevALCMMaskQLo.Name = "TextBoxModRTCRevALCMMaskQLo"
        Me.TextBoxModRTCRevALCMMaskQLo.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxModRTCRevALCMMaskQLo.TabIndex = 58
        Me.TextBoxModRTCRevALCMMaskQLo.Text = "00000000"
        Me.TextBoxModRTCRevALCMMaskQLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(165, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "LCM Mask Q Hi (Hex):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevALCMMaskQHi
        '
        Me.TextBoxModRTCRevALCMMaskQHi.Location = New System.Drawing.Point(285, 52)
        Me.TextBoxModRTCRevALCMMaskQHi.Name = "TextBoxModRTCRevALCMMaskQHi"
        Me.TextBoxModRTCRevALCMMaskQHi.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxModRTCRevALCMMaskQHi.TabIndex = 56
        Me.TextBoxModRTCRevALCMMaskQHi.Text = "00000000"
        Me.TextBoxModRTCRevALCMMaskQHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(165, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "LCM Mask I Lo (Hex):"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevALCMMaskILo
        '
        Me.TextBoxModRTCRevALCMMaskILo.Location = New System.Drawing.Point(285, 33)
        Me.TextBoxModRTCRevALCMMaskILo.Name = "TextBoxModRTCRevALCMMaskILo"
        Me.TextBoxModRTCRevALCMMaskILo.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxModRTCRevALCMMaskILo.TabIndex = 54
        Me.TextBoxModRTCRevALCMMaskILo.Text = "00000000"
        Me.TextBoxModRTCRevALCMMaskILo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(165, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 16)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "LCM Mask I Hi (Hex):"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevALCMMaskIHi
        '
        Me.TextBoxModRTCRevALCMMaskIHi.Location = New System.Drawing.Point(285, 14)
        Me.TextBoxModRTCRevALCMMaskIHi.Name = "TextBoxModRTCRevALCMMaskIHi"
        Me.TextBoxModRTCRevALCMMaskIHi.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxModRTCRevALCMMaskIHi.TabIndex = 52
        Me.TextBoxModRTCRevALCMMaskIHi.Text = "00000000"
        Me.TextBoxModRTCRevALCMMaskIHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(60, 196)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 16)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Rpc Step:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARPCStep
        '
        Me.TextBoxModRTCRevARPCStep.Location = New System.Drawing.Point(123, 196)
        Me.TextBoxModRTCRevARPCStep.Name = "TextBoxModRTCRevARPCStep"
        Me.TextBoxModRTCRevARPCStep.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevARPCStep.TabIndex = 50
        Me.TextBoxModRTCRevARPCStep.Text = "0"
        Me.TextBoxModRTCRevARPCStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(60, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Dsc Gain:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADSCGain
        '
        Me.TextBoxModRTCRevADSCGain.Location = New System.Drawing.Point(123, 176)
        Me.TextBoxModRTCRevADSCGain.Name = "TextBoxModRTCRevADSCGain"
        Me.TextBoxModRTCRevADSCGain.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADSCGain.TabIndex = 48
        Me.TextBoxModRTCRevADSCGain.Text = "0"
        Me.TextBoxModRTCRevADSCGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(52, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Dsc Length:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADSCLength
        '
        Me.TextBoxModRTCRevADSCLength.Location = New System.Drawing.Point(123, 156)
        Me.TextBoxModRTCRevADSCLength.Name = "TextBoxModRTCRevADSCLength"
        Me.TextBoxModRTCRevADSCLength.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADSCLength.TabIndex = 46
        Me.TextBoxModRTCRevADSCLength.Text = "1"
        Me.TextBoxModRTCRevADSCLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(60, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Dsc Value:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADSCValue
        '
        Me.TextBoxModRTCRevADSCValue.Location = New System.Drawing.Point(123, 136)
        Me.TextBoxModRTCRevADSCValue.Name = "TextBoxModRTCRevADSCValue"
        Me.TextBoxModRTCRevADSCValue.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADSCValue.TabIndex = 44
        Me.TextBoxModRTCRevADSCValue.Text = "1"
        Me.TextBoxModRTCRevADSCValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 257)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Rtc Tx Pattern (Hex):"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARTCTxPattern
        '
        Me.TextBoxModRTCRevARTCTxPattern.Location = New System.Drawing.Point(123, 257)
        Me.TextBoxModRTCRevARTCTxPattern.Name = "TextBoxModRTCRevARTCTxPattern"
        Me.TextBoxModRTCRevARTCTxPattern.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxModRTCRevARTCTxPattern.TabIndex = 42
        Me.TextBoxModRTCRevARTCTxPattern.Text = "aaaaaaaa"
        Me.TextBoxModRTCRevARTCTxPattern.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(55, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Rpc Enable:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevARPCEnable
        '
        Me.TextBoxModRTCRevARPCEnable.Location = New System.Drawing.Point(123, 235)
        Me.TextBoxModRTCRevARPCEnable.Name = "TextBoxModRTCRevARPCEnable"
        Me.TextBoxModRTCRevARPCEnable.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevARPCEnable.TabIndex = 28
        Me.TextBoxModRTCRevARPCEnable.Text = "0"
        Me.TextBoxModRTCRevARPCEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(46, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 16)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Frame Offset:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAFrameOffset
        '
        Me.TextBoxModRTCRevAFrameOffset.Location = New System.Drawing.Point(123, 216)
        Me.TextBoxModRTCRevAFrameOffset.Name = "TextBoxModRTCRevAFrameOffset"
        Me.TextBoxModRTCRevAFrameOffset.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAFrameOffset.TabIndex = 26
        Me.TextBoxModRTCRevAFrameOffset.Text = "0"
        Me.TextBoxModRTCRevAFrameOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(60, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 16)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Drc Gating:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADRCGating
        '
        Me.TextBoxModRTCRevADRCGating.Location = New System.Drawing.Point(123, 74)
        Me.TextBoxModRTCRevADRCGating.Name = "TextBoxModRTCRevADRCGating"
        Me.TextBoxModRTCRevADRCGating.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADRCGating.TabIndex = 24
        Me.TextBoxModRTCRevADRCGating.Text = "0"
        Me.TextBoxModRTCRevADRCGating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(60, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 16)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Drc Length:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADRCLength
        '
        Me.TextBoxModRTCRevADRCLength.Location = New System.Drawing.Point(123, 54)
        Me.TextBoxModRTCRevADRCLength.Name = "TextBoxModRTCRevADRCLength"
        Me.TextBoxModRTCRevADRCLength.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADRCLength.TabIndex = 22
        Me.TextBoxModRTCRevADRCLength.Text = "0"
        Me.TextBoxModRTCRevADRCLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(60, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 16)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Drc Gain:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADRCGain
        '
        Me.TextBoxModRTCRevADRCGain.Location = New System.Drawing.Point(123, 94)
        Me.TextBoxModRTCRevADRCGain.Name = "TextBoxModRTCRevADRCGain"
        Me.TextBoxModRTCRevADRCGain.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADRCGain.TabIndex = 20
        Me.TextBoxModRTCRevADRCGain.Text = "0"
        Me.TextBoxModRTCRevADRCGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(60, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 16)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Drc Cover:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADRCCover
        '
        Me.TextBoxModRTCRevADRCCover.Location = New System.Drawing.Point(123, 34)
        Me.TextBoxModRTCRevADRCCover.Name = "TextBoxModRTCRevADRCCover"
        Me.TextBoxModRTCRevADRCCover.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADRCCover.TabIndex = 18
        Me.TextBoxModRTCRevADRCCover.Text = "1"
        Me.TextBoxModRTCRevADRCCover.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(57, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 16)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Drc Value:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevADRCValue
        '
        Me.TextBoxModRTCRevADRCValue.Location = New System.Drawing.Point(123, 14)
        Me.TextBoxModRTCRevADRCValue.Name = "TextBoxModRTCRevADRCValue"
        Me.TextBoxModRTCRevADRCValue.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevADRCValue.TabIndex = 16
        Me.TextBoxModRTCRevADRCValue.Text = "4"
        Me.TextBoxModRTCRevADRCValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdModRTCRevA
        '
        Me.cmdModRTCRevA.Location = New System.Drawing.Point(194, 298)
        Me.cmdModRTCRevA.Name = "cmdModRTCRevA"
        Me.cmdModRTCRevA.Size = New System.Drawing.Size(56, 20)
        Me.cmdModRTCRevA.TabIndex = 3
        Me.cmdModRTCRevA.Text = "Set"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(60, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Ack Gain:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxModRTCRevAACKGain
        '
        Me.TextBoxModRTCRevAACKGain.Location = New System.Drawing.Point(123, 115)
        Me.TextBoxModRTCRevAACKGain.Name = "TextBoxModRTCRevAACKGain"
        Me.TextBoxModRTCRevAACKGain.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxModRTCRevAACKGain.TabIndex = 1
        Me.TextBoxModRTCRevAACKGain.Text = "6"
        Me.TextBoxModRTCRevAACKGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer2
        '
        Me.Timer2.Interval = 2000
        '
        'ButtonSaveConfig
        '
        Me.ButtonSaveConfig.Location = New System.Drawing.Point(669, 5)
        Me.ButtonSaveConfig.Name = "ButtonSaveConfig"
        Me.ButtonSaveConfig.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSaveConfig.TabIndex = 164
        Me.ButtonSaveConfig.Text = "Save Config"
        Me.ButtonSaveConfig.UseVisualStyleBackColor = True
        '
        'ButtonLoadConfig
        '
        Me.ButtonLoadConfig.Location = New System.Drawing.Point(747, 5)
        Me.ButtonLoadConfig.Name = "ButtonLoadConfig"
        Me.ButtonLoadConfig.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLoadConfig.TabIndex = 165
        Me.ButtonLoadConfig.Text = "Load Config"
        Me.ButtonLoadConfig.UseVisualStyleBackColor = True
        '
        'FormCDMA1X_FTM6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 530)
        Me.Controls.Add(Me.frmDemodEVDO)
        Me.Controls.Add(Me.cmdResetTCStats)
        Me.Controls.Add(Me.cmdDisableLogging)
        Me.Controls.Add(Me.cmdEnableLogging)
        Me.Controls.Add(Me.cmdSetIdleMode)
        Me.Controls.Add(Me.cmdDeassignAllEVDO)
        Me.Controls.Add(Me.ButtonPollHDRSync)
        Me.Controls.Add(Me.cmdAcqEVDOSystemTime)
        Me.Controls.Add(Me.ButtonLoadConfig)
        Me.Controls.Add(Me.ButtonSaveConfig)
        Me.Controls.Add(Me.GroupBoxConfigRevAMac)
        Me.Controls.Add(Me.txtPERLimit)
        Me.Controls.Add(Me.lblPERLimit)
        Me.Controls.Add(Me.chkNotifyAtConfidence)
        Me.Controls.Add(Me.chkShowRawData)
        Me.Controls.Add(Me.lblEVDORawData)
        Me.Controls.Add(Me.txtRawEVDOData)
        Me.Controls.Add(Me.frmAcquirePilot)
        Me.Controls.Add(Me.GroupBoxModRTCRevA)
        Me.Controls.Add(Me.frmModRac)
        Me.Controls.Add(Me.lblConfidenceNotify)
        Me.Controls.Add(Me.lblTCStats)
        Me.Controls.Add(Me.frmModRTC)
        Me.Controls.Add(Me.DataGridTCStats)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM6"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM6"
        Me.frmModRac.ResumeLayout(False)
        Me.frmModRac.PerformLayout()
        Me.frmDemodEVDO.ResumeLayout(False)
        Me.frmDemodEVDO.PerformLayout()
        Me.frmAcquirePilot.ResumeLayout(False)
        Me.frmAcquirePilot.PerformLayout()
        Me.frmModRTC.ResumeLayout(False)
        Me.frmModRTC.PerformLayout()
        CType(Me.DataGridTCStats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxConfigRevAMac.ResumeLayout(False)
        Me.GroupBoxModRTCRevA.ResumeLayout(False)
        Me.GroupBoxModRTCRevA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


    ''' <summary>
    ''' Builds the whole control tree through InitializeComponent. The text boxes, combo boxes and
    ''' timers exist only after that call returns, so code that reads or presets their values must
    ''' run afterwards. The form has no border, stays out of the taskbar and uses manual start
    ''' positioning, so its Location decides where it appears.
    ''' </summary>
    Public Sub New()
        ' Base Form setup has to finish before InitializeComponent adds child controls and sets
        ' ClientSize to 905 by 530.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds the non-visual components built with it: Timer1 and Timer2, each with a 2000 ms
    ''' interval and neither enabled during initialization.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Groups the access-channel inputs with two buttons, "Set Rev 0" (cmdModRAC) and "Set Rev A".
    ''' The Rev A-only combo boxes and the access offset box sit at x 374 and beyond in the same
    ''' box, beside the shared fields.
    ''' </summary>
    Friend WithEvents frmModRac As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Captions the access offset text box, whose default text is "0".
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPreambleLength As System.Windows.Forms.Label
    Friend WithEvents lblPowerStep As System.Windows.Forms.Label
    Friend WithEvents lblProbeNumStep As System.Windows.Forms.Label
    Friend WithEvents lblProbeInitialAdjust As System.Windows.Forms.Label
    Friend WithEvents lblOpenLoopAdjust As System.Windows.Forms.Label
    Friend WithEvents lblAccessCycleDuration As System.Windows.Forms.Label
    ''' <summary>
    ''' The (Hex) captions mark boxes meant for hexadecimal text. The four mask boxes default to
    ''' "0", and the pattern box defaults to eight hex digits.
    ''' </summary>
    Friend WithEvents lblAcTxPattern As System.Windows.Forms.Label
    Friend WithEvents lblAclcMaskQLo As System.Windows.Forms.Label
    Friend WithEvents lblAclcMaskQHi As System.Windows.Forms.Label
    Friend WithEvents lblAclcMaskILo As System.Windows.Forms.Label
    Friend WithEvents cmdModRAC As System.Windows.Forms.Button
    Friend WithEvents lblAclcMaskIHi As System.Windows.Forms.Label
    ''' <summary>
    ''' Demodulation inputs with defaults: ARQ enable 1, DRC lock period 1, lock length 1, MAC index
    ''' 63, RAB length and offset 0.
    ''' </summary>
    Friend WithEvents frmDemodEVDO As System.Windows.Forms.GroupBox
    Friend WithEvents lblDRCLockLength As System.Windows.Forms.Label
    Friend WithEvents lblDRCLockPeriod As System.Windows.Forms.Label
    Friend WithEvents txtArqEnable As System.Windows.Forms.TextBox
    Friend WithEvents lblARQEnable As System.Windows.Forms.Label
    Friend WithEvents lblRABOffset As System.Windows.Forms.Label
    Friend WithEvents txtRABOffset As System.Windows.Forms.TextBox
    Friend WithEvents lblRABLength As System.Windows.Forms.Label
    Friend WithEvents txtRABLength As System.Windows.Forms.TextBox
    Friend WithEvents lblMacIndex As System.Windows.Forms.Label
    Friend WithEvents txtMacIndex As System.Windows.Forms.TextBox
    Friend WithEvents txtDRCLockLength As System.Windows.Forms.TextBox
    Friend WithEvents txtDRCLockPeriod As System.Windows.Forms.TextBox
    Friend WithEvents cmdDemodEVDO As System.Windows.Forms.Button
    ''' <summary>
    ''' Placed directly on the form with the system-time, HDR sync, idle-mode and logging buttons,
    ''' stacked at x 8.
    ''' </summary>
    Friend WithEvents cmdDeassignAllEVDO As System.Windows.Forms.Button
    Friend WithEvents cmdAcqEVDOSystemTime As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds pilot acquisition inputs. comboBandClass lists CDMA, PCS, AWS, BC10 and BC14, and its
    ''' "Select Band" text is not a list item. txtChannel starts empty.
    ''' </summary>
    Friend WithEvents frmAcquirePilot As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' AutoSize check box. Its Checked state is the only diversity input on the form.
    ''' </summary>
    Friend WithEvents CheckBoxAcquirePilotDiversity As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAcquirePilot As System.Windows.Forms.Button
    Friend WithEvents lblChannel As System.Windows.Forms.Label
    Friend WithEvents txtChannel As System.Windows.Forms.TextBox
    Friend WithEvents comboBandClass As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Captioned "Mod RTC Rev 0". It pairs with GroupBoxModRTCRevA, which repeats the DRC, ACK,
    ''' frame offset, RPC, mask and pattern fields.
    ''' </summary>
    Friend WithEvents frmModRTC As System.Windows.Forms.GroupBox
    Friend WithEvents lblRtcTxDutyCycle As System.Windows.Forms.Label
    ''' <summary>
    ''' Defaults to "ff" and is labelled as hex.
    ''' </summary>
    Friend WithEvents txtRtcTxDutyCycle As System.Windows.Forms.TextBox
    Friend WithEvents lblRtcTxPattern As System.Windows.Forms.Label
    Friend WithEvents txtRtcTxPattern As System.Windows.Forms.TextBox
    Friend WithEvents lblRtclcMaskQLo As System.Windows.Forms.Label
    Friend WithEvents txtRtclcMaskQLo As System.Windows.Forms.TextBox
    Friend WithEvents lblRtclcMaskQHi As System.Windows.Forms.Label
    Friend WithEvents txtRtclcMaskQHi As System.Windows.Forms.TextBox
    Friend WithEvents lblRtclcMaskILo As System.Windows.Forms.Label
    Friend WithEvents txtRtclcMaskILo As System.Windows.Forms.TextBox
    Friend WithEvents lblRtclcMaskIHi As System.Windows.Forms.Label
    Friend WithEvents txtRtclcMaskIHi As System.Windows.Forms.TextBox
    Friend WithEvents lblRri As System.Windows.Forms.Label
    Friend WithEvents txtRri As System.Windows.Forms.TextBox
    Friend WithEvents lblRpcStep As System.Windows.Forms.Label
    Friend WithEvents txtRpcStep As System.Windows.Forms.TextBox
    Friend WithEvents lblRpcEnable As System.Windows.Forms.Label
    Friend WithEvents txtRpcEnable As System.Windows.Forms.TextBox
    Friend WithEvents lblFrameOffset As System.Windows.Forms.Label
    Friend WithEvents txtFrameOffset As System.Windows.Forms.TextBox
    Friend WithEvents lblDrcGating As System.Windows.Forms.Label
    Friend WithEvents txtDrcGating As System.Windows.Forms.TextBox
    Friend WithEvents lblDrcLength As System.Windows.Forms.Label
    Friend WithEvents txtDrcLength As System.Windows.Forms.TextBox
    Friend WithEvents lblDrcGain As System.Windows.Forms.Label
    Friend WithEvents txtDrcGain As System.Windows.Forms.TextBox
    Friend WithEvents lblDrcCover As System.Windows.Forms.Label
    Friend WithEvents txtDrcCover As System.Windows.Forms.TextBox
    Friend WithEvents lblDrcValue As System.Windows.Forms.Label
    Friend WithEvents txtDrcValue As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One data offset box per rate shown in its label, plus a nominal one, each defaulting to "0".
    ''' </summary>
    Friend WithEvents lblDataOffset153K6 As System.Windows.Forms.Label
    Friend WithEvents txtDataOffset153K6 As System.Windows.Forms.TextBox
    Friend WithEvents lblDataOffset76K8 As System.Windows.Forms.Label
    Friend WithEvents txtDataOffset76K8 As System.Windows.Forms.TextBox
    Friend WithEvents lblDataOffset38K4 As System.Windows.Forms.Label
    Friend WithEvents txtDataOffset38K4 As System.Windows.Forms.TextBox
    Friend WithEvents lblDataOffset19K2 As System.Windows.Forms.Label
    Friend WithEvents txtDataOffset19K2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDataOffset9K6 As System.Windows.Forms.Label
    Friend WithEvents txtDataOffset9K6 As System.Windows.Forms.TextBox
    Friend WithEvents lblDataOffsetNom As System.Windows.Forms.Label
    Friend WithEvents txtDataOffsetNom As System.Windows.Forms.TextBox
    Friend WithEvents cmdModRTC As System.Windows.Forms.Button
    Friend WithEvents lblAckGain As System.Windows.Forms.Label
    Friend WithEvents txtAckGain As System.Windows.Forms.TextBox
    Friend WithEvents cmdDisableLogging As System.Windows.Forms.Button
    Friend WithEvents cmdEnableLogging As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts hidden, together with the stats grid, raw data box, PER limit (default "0.5"),
    ''' confidence check box and notice. Nothing in InitializeComponent makes them visible.
    ''' </summary>
    Friend WithEvents cmdResetTCStats As System.Windows.Forms.Button
    Friend WithEvents lblTCStats As System.Windows.Forms.Label
    ''' <summary>
    ''' Its two combo boxes offer "00 - Disabled" and "01 - Enabled". Each item begins with a
    ''' two-digit code, the same pattern as the other choice lists here.
    ''' </summary>
    Friend WithEvents GroupBoxConfigRevAMac As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Rev A reverse-channel inputs. The ACK mode combo lists eight entries, coded 00 to 07. The
    ''' four LCM mask boxes default to "00000000".
    ''' </summary>
    Friend WithEvents GroupBoxModRTCRevA As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The numbered labels caption Rev A boxes by position only. For example, Label28 reads "Rri
    ''' Gain Post Trans:" and sits at y 279, next to the post-transition RRI gain box.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The save and load buttons sit side by side at the top right, at x 669 and x 747.
    ''' </summary>
    Friend WithEvents ButtonSaveConfig As System.Windows.Forms.Button
    Friend WithEvents ButtonLoadConfig As System.Windows.Forms.Button

End Class
