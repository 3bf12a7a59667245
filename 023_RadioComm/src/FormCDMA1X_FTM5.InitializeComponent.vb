Imports System.ComponentModel
Partial Public Class FormCDMA1X_FTM5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpAcquirePilot = New System.Windows.Forms.GroupBox
        Me.comboACQMode = New System.Windows.Forms.ComboBox
        Me.cmdAcquirePilot = New System.Windows.Forms.Button
        Me.lblChannel = New System.Windows.Forms.Label
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.comboBandClass = New System.Windows.Forms.ComboBox
        Me.groupASGNFFC = New System.Windows.Forms.GroupBox
        Me.lblMaxSetPtFFC = New System.Windows.Forms.Label
        Me.txtMaxSetPtFFC = New System.Windows.Forms.TextBox
        Me.lblMinSetPtFFC = New System.Windows.Forms.Label
        Me.txtMinSetPtFFC = New System.Windows.Forms.TextBox
        Me.lblTargetFerFFC = New System.Windows.Forms.Label
        Me.txtTargetFerFFC = New System.Windows.Forms.TextBox
        Me.lblInitSetPtFFC = New System.Windows.Forms.Label
        Me.txtInitSetPtFFC = New System.Windows.Forms.TextBox
        Me.lblFpcModeFFC = New System.Windows.Forms.Label
        Me.txtFpcModeFFC = New System.Windows.Forms.TextBox
        Me.lblFFPCEnableFFC = New System.Windows.Forms.Label
        Me.txtFFPCEnableFFC = New System.Windows.Forms.TextBox
        Me.lblSubChanGainFFC = New System.Windows.Forms.Label
        Me.txtSubChanGainFFC = New System.Windows.Forms.TextBox
        Me.lblFrameOffsetFFC = New System.Windows.Forms.Label
        Me.txtFrameOffsetFFC = New System.Windows.Forms.TextBox
        Me.lblBypassLcFFC = New System.Windows.Forms.Label
        Me.txtBypassLcFFC = New System.Windows.Forms.TextBox
        Me.lblQofMaskIdFFC = New System.Windows.Forms.Label
        Me.txtQofMaskIdFFC = New System.Windows.Forms.TextBox
        Me.cmdAssignFFC = New System.Windows.Forms.Button
        Me.lblFFCWalsh = New System.Windows.Forms.Label
        Me.txtFFCWalsh = New System.Windows.Forms.TextBox
        Me.comboRadioCFGFFC = New System.Windows.Forms.ComboBox
        Me.cmdAcquireSyncChan = New System.Windows.Forms.Button
        Me.cmdDeassignAll = New System.Windows.Forms.Button
        Me.cmdLoopbackFC = New System.Windows.Forms.Button
        Me.cmdLoopbackSC = New System.Windows.Forms.Button
        Me.cmdLoopbackDCC = New System.Windows.Forms.Button
        Me.frmAssignRFC = New System.Windows.Forms.GroupBox
        Me.lblTxPatternRFC = New System.Windows.Forms.Label
        Me.txtTxPatternRFC = New System.Windows.Forms.TextBox
        Me.lblNumPreamblesRFC = New System.Windows.Forms.Label
        Me.txtNumPreamblesRFC = New System.Windows.Forms.TextBox
        Me.lblEnableRpc = New System.Windows.Forms.Label
        Me.txtEnableRpc = New System.Windows.Forms.TextBox
        Me.lblFchRate = New System.Windows.Forms.Label
        Me.txtFchRate = New System.Windows.Forms.TextBox
        Me.lblFrameOffsetRFC = New System.Windows.Forms.Label
        Me.txtFrameOffsetRFC = New System.Windows.Forms.TextBox
        Me.cmdAssignRFC = New System.Windows.Forms.Button
        Me.comboRadioCFGRFC = New System.Windows.Forms.ComboBox
        Me.frmAssignFSC = New System.Windows.Forms.GroupBox
        Me.lblMaxSetPtFSC = New System.Windows.Forms.Label
        Me.txtMaxSetPtFSC = New System.Windows.Forms.TextBox
        Me.lblMinSetPtFSC = New System.Windows.Forms.Label
        Me.txtMinSetPtFSC = New System.Windows.Forms.TextBox
        Me.lblTargetFerFSC = New System.Windows.Forms.Label
        Me.txtTargetFerFSC = New System.Windows.Forms.TextBox
        Me.lblInitSetPtFSC = New System.Windows.Forms.Label
        Me.txtInitSetPtFSC = New System.Windows.Forms.TextBox
        Me.lblFpcModeFSC = New System.Windows.Forms.Label
        Me.txtFpcModeFSC = New System.Windows.Forms.TextBox
        Me.lblFFPCEnableFSC = New System.Windows.Forms.Label
        Me.txtFFPCEnableFSC = New System.Windows.Forms.TextBox
        Me.lblCodingTypeFSC = New System.Windows.Forms.Label
        Me.txtCodingTypeFSC = New System.Windows.Forms.TextBox
        Me.lblSchRateFSC = New System.Windows.Forms.Label
        Me.txtSchRateFSC = New System.Windows.Forms.TextBox
        Me.lblQofMaskIdFSC = New System.Windows.Forms.Label
        Me.txtQofMaskIdFSC = New System.Windows.Forms.TextBox
        Me.cmdAssignFSC = New System.Windows.Forms.Button
        Me.lblFSCWalsh = New System.Windows.Forms.Label
        Me.txtFSCWalsh = New System.Windows.Forms.TextBox
        Me.comboRadioCFGFSC = New System.Windows.Forms.ComboBox
        Me.frmAssignRSC = New System.Windows.Forms.GroupBox
        Me.lblTxPatternRSC = New System.Windows.Forms.Label
        Me.txtTxPatternRSC = New System.Windows.Forms.TextBox
        Me.lblCodingTypeRSC = New System.Windows.Forms.Label
        Me.txtCodingTypeRSC = New System.Windows.Forms.TextBox
        Me.lblSchRateRSC = New System.Windows.Forms.Label
        Me.txtSchRateRSC = New System.Windows.Forms.TextBox
        Me.cmdAssignRSC = New System.Windows.Forms.Button
        Me.comboRadioCFGRSC = New System.Windows.Forms.ComboBox
        Me.frmAssignFDCC = New System.Windows.Forms.GroupBox
        Me.lblSubChanGainFDCC = New System.Windows.Forms.Label
        Me.txtSubChanGainFDCC = New System.Windows.Forms.TextBox
        Me.lblOLPCEnable = New System.Windows.Forms.Label
        Me.txtOLPCEnable = New System.Windows.Forms.TextBox
        Me.lblMaxSetPtFDCC = New System.Windows.Forms.Label
        Me.txtMaxSetPtFDCC = New System.Windows.Forms.TextBox
        Me.lblMinSetPtFDCC = New System.Windows.Forms.Label
        Me.txtMinSetPtFDCC = New System.Windows.Forms.TextBox
        Me.lblTargetFerFDCC = New System.Windows.Forms.Label
        Me.txtTargetFerFDCC = New System.Windows.Forms.TextBox
        Me.lblInitSetPtFDCC = New System.Windows.Forms.Label
        Me.txtInitSetPtFDCC = New System.Windows.Forms.TextBox
        Me.lblILPCEnable = New System.Windows.Forms.Label
        Me.txtILPCEnable = New System.Windows.Forms.TextBox
        Me.lblFrameOffsetFDCC = New System.Windows.Forms.Label
        Me.txtFrameOffsetFDCC = New System.Windows.Forms.TextBox
        Me.lblSOSec = New System.Windows.Forms.Label
        Me.txtSOSec = New System.Windows.Forms.TextBox
        Me.lblSOPri = New System.Windows.Forms.Label
        Me.txtSOPri = New System.Windows.Forms.TextBox
        Me.lblBypassLcFDCC = New System.Windows.Forms.Label
        Me.txtBypassLcFDCC = New System.Windows.Forms.TextBox
        Me.lblQofMaskIdFDCC = New System.Windows.Forms.Label
        Me.txtQofMaskIdFDCC = New System.Windows.Forms.TextBox
        Me.cmdAssignFDCC = New System.Windows.Forms.Button
        Me.lblFDCCWalsh = New System.Windows.Forms.Label
        Me.txtFDCCWalsh = New System.Windows.Forms.TextBox
        Me.comboRadioCFGFDCC = New System.Windows.Forms.ComboBox
        Me.frmAssignRDCC = New System.Windows.Forms.GroupBox
        Me.lblSchLtuSize = New System.Windows.Forms.Label
        Me.txtSchLtuSize = New System.Windows.Forms.TextBox
        Me.lblSchTurbo = New System.Windows.Forms.Label
        Me.txtSchTurbo = New System.Windows.Forms.TextBox
        Me.lblSchRc = New System.Windows.Forms.Label
        Me.txtSchRc = New System.Windows.Forms.TextBox
        Me.lblSchOn = New System.Windows.Forms.Label
        Me.txtSchOn = New System.Windows.Forms.TextBox
        Me.lblTxPatternRDCC = New System.Windows.Forms.Label
        Me.txtTxPatternRDCC = New System.Windows.Forms.TextBox
        Me.lblNumPreamblesRDCC = New System.Windows.Forms.Label
        Me.txtNumPreamblesRDCC = New System.Windows.Forms.TextBox
        Me.lblSchRateRDCC = New System.Windows.Forms.Label
        Me.txtSchRateRDCC = New System.Windows.Forms.TextBox
        Me.lblFrameOffsetRDCC = New System.Windows.Forms.Label
        Me.txtFrameOffsetRDCC = New System.Windows.Forms.TextBox
        Me.cmdAssignRDCC = New System.Windows.Forms.Button
        Me.comboRadioCFGRDCC = New System.Windows.Forms.ComboBox
        Me.lblTotalFrames = New System.Windows.Forms.Label
        Me.txtTotalFrames = New System.Windows.Forms.TextBox
        Me.lblFRErrors = New System.Windows.Forms.Label
        Me.txtFRErrors = New System.Windows.Forms.TextBox
        Me.lblHRErrors = New System.Windows.Forms.Label
        Me.txtHRErrors = New System.Windows.Forms.TextBox
        Me.lblQRErrors = New System.Windows.Forms.Label
        Me.txtQRErrors = New System.Windows.Forms.TextBox
        Me.lblERErrors = New System.Windows.Forms.Label
        Me.txtERErrors = New System.Windows.Forms.TextBox
        Me.txtERSER = New System.Windows.Forms.TextBox
        Me.txtQRSER = New System.Windows.Forms.TextBox
        Me.txtHRSER = New System.Windows.Forms.TextBox
        Me.txtFRSER = New System.Windows.Forms.TextBox
        Me.lblSER = New System.Windows.Forms.Label
        Me.cmdDisableLogging = New System.Windows.Forms.Button
        Me.cmdEnableLogging = New System.Windows.Forms.Button
        Me.lblSERRawData = New System.Windows.Forms.Label
        Me.txtRawSERData = New System.Windows.Forms.RichTextBox
        Me.chkShowRawData = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblSERErrors = New System.Windows.Forms.Label
        Me.lblEnergy = New System.Windows.Forms.Label
        Me.txtEREnergy = New System.Windows.Forms.TextBox
        Me.txtQREnergy = New System.Windows.Forms.TextBox
        Me.txtHREnergy = New System.Windows.Forms.TextBox
        Me.txtFREnergy = New System.Windows.Forms.TextBox
        Me.lblRC = New System.Windows.Forms.Label
        Me.txtRC = New System.Windows.Forms.TextBox
        Me.lblErrorFrames = New System.Windows.Forms.Label
        Me.txtErrorFrames = New System.Windows.Forms.TextBox
        Me.lblFER = New System.Windows.Forms.Label
        Me.txtFER = New System.Windows.Forms.TextBox
        Me.lblDB = New System.Windows.Forms.Label
        Me.txtDB = New System.Windows.Forms.TextBox
        Me.GroupBoxHandoff = New System.Windows.Forms.GroupBox
        Me.RadioButtonHandoffRPC = New System.Windows.Forms.RadioButton
        Me.RadioButtonHandoffOpenLoop = New System.Windows.Forms.RadioButton
        Me.ButtonHandoff = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxHandoff = New System.Windows.Forms.TextBox
        Me.ComboBoxHandoff = New System.Windows.Forms.ComboBox
        Me.ButtonLoadConfig = New System.Windows.Forms.Button
        Me.ButtonSaveConfig = New System.Windows.Forms.Button
        Me.grpAcquirePilot.SuspendLayout()
        Me.groupASGNFFC.SuspendLayout()
        Me.frmAssignRFC.SuspendLayout()
        Me.frmAssignFSC.SuspendLayout()
        Me.frmAssignRSC.SuspendLayout()
        Me.frmAssignFDCC.SuspendLayout()
        Me.frmAssignRDCC.SuspendLayout()
        Me.GroupBoxHandoff.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAcquirePilot
        '
        Me.grpAcquirePilot.Controls.Add(Me.comboACQMode)
        Me.grpAcquirePilot.Controls.Add(Me.cmdAcquirePilot)
        Me.grpAcquirePilot.Controls.Add(Me.lblChannel)
        Me.grpAcquirePilot.Controls.Add(Me.txtChannel)
        Me.grpAcquirePilot.Controls.Add(Me.comboBandClass)
        Me.grpAcquirePilot.Location = New System.Drawing.Point(8, 24)
        Me.grpAcquirePilot.Name = "grpAcquirePilot"
        Me.grpAcquirePilot.Size = New System.Drawing.Size(160, 128)
        Me.grpAcquirePilot.TabIndex = 0
        Me.grpAcquirePilot.TabStop = False
        Me.grpAcquirePilot.Text = "Acquire Pilot"
        '
        'comboACQMode
        '
        Me.comboACQMode.Items.AddRange(New Object() {"0 - Normal", "1 - Mini", "2 - Micro"})
        Me.comboACQMode.Location = New System.Drawing.Point(8, 40)
        Me.comboACQMode.Name = "comboACQMode"
        Me.comboACQMode.Size = New System.Drawing.Size(144, 21)
        Me.comboACQMode.TabIndex = 5
        Me.comboACQMode.Text = "Select ACQ Mode"
        '
        'cmdAcquirePilot
        '
        Me.cmdAcquirePilot.Location = New System.Drawing.Point(40, 96)
        Me.cmdAcquirePilot.Name = "cmdAcquirePilot"
        Me.cmdAcquirePilot.Size = New System.Drawing.Size(56, 20)
        Me.cmdAcquirePilot.TabIndex = 3
        Me.cmdAcquirePilot.Text = "Set"
        '
        'lblChannel
        '
        Me.lblChannel.Location = New System.Drawing.Point(8, 72)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(64, 16)
        Me.lblChannel.TabIndex = 2
        Me.lblChannel.Text = "Channel:"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtChannel
        '
        Me.txtChannel.Location = New System.Drawing.Point(72, 72)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(48, 20)
        Me.txtChannel.TabIndex = 1
        Me.txtChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboBandClass
        '
        Me.comboBandClass.Items.AddRange(New Object() {"CDMA", "PCS", "AWS", "BC10", "BC14"})
        Me.comboBandClass.Location = New System.Drawing.Point(8, 16)
        Me.comboBandClass.Name = "comboBandClass"
        Me.comboBandClass.Size = New System.Drawing.Size(144, 21)
        Me.comboBandClass.TabIndex = 0
        Me.comboBandClass.Text = "Select Band"
        '
        'groupASGNFFC
        '
        Me.groupASGNFFC.Controls.Add(Me.lblMaxSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtMaxSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblMinSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtMinSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblTargetFerFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtTargetFerFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblInitSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtInitSetPtFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblFpcModeFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtFpcModeFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblFFPCEnableFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtFFPCEnableFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblSubChanGainFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtSubChanGainFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblFrameOffsetFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtFrameOffsetFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblBypassLcFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtBypassLcFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblQofMaskIdFFC)
        Me.groupASGNFFC.Controls.Add(Me.txtQofMaskIdFFC)
        Me.groupASGNFFC.Controls.Add(Me.cmdAssignFFC)
        Me.groupASGNFFC.Controls.Add(Me.lblFFCWalsh)
        Me.groupASGNFFC.Controls.Add(Me.txtFFCWalsh)
        Me.groupASGNFFC.Controls.Add(Me.comboRadioCFGFFC)
        Me.groupASGNFFC.Location = New System.Drawing.Point(176, 1)
        Me.groupASGNFFC.Name = "groupASGNFFC"
        Me.groupASGNFFC.Size = New System.Drawing.Size(152, 328)
        Me.groupASGNFFC.TabIndex = 2
        Me.groupASGNFFC.TabStop = False
        Me.groupASGNFFC.Text = "Assign FFC"
        '
        'lblMaxSetPtFFC
        '
        Me.lblMaxSetPtFFC.Location = New System.Drawing.Point(8, 280)
        Me.lblMaxSetPtFFC.Name = "lblMaxSetPtFFC"
        Me.lblMaxSetPtFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblMaxSetPtFFC.TabIndex = 23
        Me.lblMaxSetPtFFC.Text = "max setpt:"
        Me.lblMaxSetPtFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxSetPtFFC
        '
        Me.txtMaxSetPtFFC.Location = New System.Drawing.Point(96, 280)
        Me.txtMaxSetPtFFC.Name = "txtMaxSetPtFFC"
        Me.txtMaxSetPtFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtMaxSetPtFFC.TabIndex = 22
        Me.txtMaxSetPtFFC.Text = "0"
        Me.txtMaxSetPtFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMinSetPtFFC
        '
        Me.lblMinSetPtFFC.Location = New System.Drawing.Point(8, 256)
        Me.lblMinSetPtFFC.Name = "lblMinSetPtFFC"
        Me.lblMinSetPtFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblMinSetPtFFC.TabIndex = 21
        Me.lblMinSetPtFFC.Text = "min setpt:"
        Me.lblMinSetPtFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMinSetPtFFC
        '
        Me.txtMinSetPtFFC.Location = New System.Drawing.Point(96, 256)
        Me.txtMinSetPtFFC.Name = "txtMinSetPtFFC"
        Me.txtMinSetPtFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtMinSetPtFFC.TabIndex = 20
        Me.txtMinSetPtFFC.Text = "0"
        Me.txtMinSetPtFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTargetFerFFC
        '
        Me.lblTargetFerFFC.Location = New System.Drawing.Point(8, 232)
        Me.lblTargetFerFFC.Name = "lblTargetFerFFC"
        Me.lblTargetFerFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblTargetFerFFC.TabIndex = 19
        Me.lblTargetFerFFC.Text = "target fer:"
        Me.lblTargetFerFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTargetFerFFC
        '
        Me.txtTargetFerFFC.Location = New System.Drawing.Point(96, 232)
        Me.txtTargetFerFFC.Name = "txtTargetFerFFC"
        Me.txtTargetFerFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtTargetFerFFC.TabIndex = 18
        Me.txtTargetFerFFC.Text = "0"
        Me.txtTargetFerFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInitSetPtFFC
        '
        Me.lblInitSetPtFFC.Location = New System.Drawing.Point(8, 208)
        Me.lblInitSetPtFFC.Name = "lblInitSetPtFFC"
        Me.lblInitSetPtFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblInitSetPtFFC.TabIndex = 17
        Me.lblInitSetPtFFC.Text = "init setpt:"
        Me.lblInitSetPtFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInitSetPtFFC
        '
        Me.txtInitSetPtFFC.Location = New System.Drawing.Point(96, 208)
        Me.txtInitSetPtFFC.Name = "txtInitSetPtFFC"
        Me.txtInitSetPtFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtInitSetPtFFC.TabIndex = 16
        Me.txtInitSetPtFFC.Text = "0"
        Me.txtInitSetPtFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFpcModeFFC
        '
        Me.lblFpcModeFFC.Location = New System.Drawing.Point(8, 184)
        Me.lblFpcModeFFC.Name = "lblFpcModeFFC"
        Me.lblFpcModeFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblFpcModeFFC.TabIndex = 15
        Me.lblFpcModeFFC.Text = "fpc mode:"
        Me.lblFpcModeFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFpcModeFFC
        '
        Me.txtFpcModeFFC.Location = New System.Drawing.Point(96, 184)
        Me.txtFpcModeFFC.Name = "txtFpcModeFFC"
        Me.txtFpcModeFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtFpcModeFFC.TabIndex = 14
        Me.txtFpcModeFFC.Text = "0"
        Me.txtFpcModeFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFFPCEnableFFC
        '
        Me.lblFFPCEnableFFC.Location = New System.Drawing.Point(8, 160)
        Me.lblFFPCEnableFFC.Name = "lblFFPCEnableFFC"
        Me.lblFFPCEnableFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblFFPCEnableFFC.TabIndex = 13
        Me.lblFFPCEnableFFC.Text = "ffpc enable:"
        Me.lblFFPCEnableFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFFPCEnableFFC
        '
        Me.txtFFPCEnableFFC.Location = New System.Drawing.Point(96, 160)
        Me.txtFFPCEnableFFC.Name = "txtFFPCEnableFFC"
        Me.txtFFPCEnableFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtFFPCEnableFFC.TabIndex = 12
        Me.txtFFPCEnableFFC.Text = "1"
        Me.txtFFPCEnableFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSubChanGainFFC
        '
        Me.lblSubChanGainFFC.Location = New System.Drawing.Point(8, 136)
        Me.lblSubChanGainFFC.Name = "lblSubChanGainFFC"
        Me.lblSubChanGainFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblSubChanGainFFC.TabIndex = 11
        Me.lblSubChanGainFFC.Text = "subchan gain:"
        Me.lblSubChanGainFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubChanGainFFC
        '
        Me.txtSubChanGainFFC.Location = New System.Drawing.Point(96, 136)
        Me.txtSubChanGainFFC.Name = "txtSubChanGainFFC"
        Me.txtSubChanGainFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtSubChanGainFFC.TabIndex = 10
        Me.txtSubChanGainFFC.Text = "0"
        Me.txtSubChanGainFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFrameOffsetFFC
        '
        Me.lblFrameOffsetFFC.Location = New System.Drawing.Point(8, 112)
        Me.lblFrameOffsetFFC.Name = "lblFrameOffsetFFC"
        Me.lblFrameOffsetFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblFrameOffsetFFC.TabIndex = 9
        Me.lblFrameOffsetFFC.Text = "frame offset:"
        Me.lblFrameOffsetFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrameOffsetFFC
        '
        Me.txtFrameOffsetFFC.Location = New System.Drawing.Point(96, 112)
        Me.txtFrameOffsetFFC.Name = "txtFrameOffsetFFC"
        Me.txtFrameOffsetFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtFrameOffsetFFC.TabIndex = 8
        Me.txtFrameOffsetFFC.Text = "0"
        Me.txtFrameOffsetFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblBypassLcFFC
        '
        Me.lblBypassLcFFC.Location = New System.Drawing.Point(8, 88)
        Me.lblBypassLcFFC.Name = "lblBypassLcFFC"
        Me.lblBypassLcFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblBypassLcFFC.TabIndex = 7
        Me.lblBypassLcFFC.Text = "bypass lc:"
        Me.lblBypassLcFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBypassLcFFC
        '
        Me.txtBypassLcFFC.Location = New System.Drawing.Point(96, 88)
        Me.txtBypassLcFFC.Name = "txtBypassLcFFC"
        Me.txtBypassLcFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtBypassLcFFC.TabIndex = 6
        Me.txtBypassLcFFC.Text = "0"
        Me.txtBypassLcFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblQofMaskIdFFC
        '
        Me.lblQofMaskIdFFC.Location = New System.Drawing.Point(8, 64)
        Me.lblQofMaskIdFFC.Name = "lblQofMaskIdFFC"
        Me.lblQofMaskIdFFC.Size = New System.Drawing.Size(88, 16)
        Me.lblQofMaskIdFFC.TabIndex = 5
        Me.lblQofMaskIdFFC.Text = "qof mask id:"
        Me.lblQofMaskIdFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtQofMaskIdFFC
        '
        Me.txtQofMaskIdFFC.Location = New System.Drawing.Point(96, 64)
        Me.txtQofMaskIdFFC.Name = "txtQofMaskIdFFC"
        Me.txtQofMaskIdFFC.Size = New System.Drawing.Size(48, 20)
        Me.txtQofMaskIdFFC.TabIndex = 4
        Me.txtQofMaskIdFFC.Text = "0"
        Me.txtQofMaskIdFFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignFFC
        '
        Me.cmdAssignFFC.Location = New System.Drawing.Point(40, 304)
        Me.cmdAssignFFC.Name = "cmdAssignFFC"
        Me.cmdAssignFFC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignFFC.TabIndex = 3
        Me.cmdAssignFFC.Text = "Set"
        '
        'lblFFCWalsh
        '
        Me.lblFFCWalsh.Location = New System.Drawing.Point(8, 40)
        Me.lblFFCWalsh.Name = "lblFFCWalsh"
        Me.lblFFCWalsh.Size = New System.Drawing.Size(88, 16)
        Me.lblFFCWalsh.TabIndex = 2
        Me.lblFFCWalsh.Text = "Walsh:"
        Me.lblFFCWalsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFFCWalsh
        '
        Me.txtFFCWalsh.Location = New System.Drawing.Point(96, 40)
        Me.txtFFCWalsh.Name = "txtFFCWalsh"
        Me.txtFFCWalsh.Size = New System.Drawing.Size(48, 20)
        Me.txtFFCWalsh.TabIndex = 1
        Me.txtFFCWalsh.Text = "10"
        Me.txtFFCWalsh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboRadioCFGFFC
        '
        Me.comboRadioCFGFFC.ItemHeight = 13
        Me.comboRadioCFGFFC.Items.AddRange(New Object() {"RC_1", "RC_2", "RC_3", "RC_4", "RC_5"})
        Me.comboRadioCFGFFC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGFFC.Name = "comboRadioCFGFFC"
        Me.comboRadioCFGFFC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGFFC.TabIndex = 0
        Me.comboRadioCFGFFC.Text = "Select Radio CFG"
        '
        'cmdAcquireSyncChan
        '
        Me.cmdAcquireSyncChan.Location = New System.Drawing.Point(8, 160)
        Me.cmdAcquireSyncChan.Name = "cmdAcquireSyncChan"
        Me.cmdAcquireSyncChan.Size = New System.Drawing.Size(160, 20)
        Me.cmdAcquireSyncChan.TabIndex = 5
        Me.cmdAcquireSyncChan.Text = "Acquire Sync Chan"
        '
        'cmdDeassignAll
        '
        Me.cmdDeassignAll.Location = New System.Drawing.Point(8, 256)
        Me.cmdDeassignAll.Name = "cmdDeassignAll"
        Me.cmdDeassignAll.Size = New System.Drawing.Size(160, 20)
        Me.cmdDeassignAll.TabIndex = 14
        Me.cmdDeassignAll.Text = "Deassign All"
        '
        'cmdLoopbackFC
        '
        Me.cmdLoopbackFC.Location = New System.Drawing.Point(8, 184)
        Me.cmdLoopbackFC.Name = "cmdLoopbackFC"
        Me.cmdLoopbackFC.Size = New System.Drawing.Size(160, 20)
        Me.cmdLoopbackFC.TabIndex = 141
        Me.cmdLoopbackFC.Text = "Loopback FC"
        '
        'cmdLoopbackSC
        '
        Me.cmdLoopbackSC.Location = New System.Drawing.Point(8, 208)
        Me.cmdLoopbackSC.Name = "cmdLoopbackSC"
        Me.cmdLoopbackSC.Size = New System.Drawing.Size(160, 20)
        Me.cmdLoopbackSC.TabIndex = 142
        Me.cmdLoopbackSC.Text = "Loopback SC"
        '
        'cmdLoopbackDCC
        '
        Me.cmdLoopbackDCC.Location = New System.Drawing.Point(8, 232)
        Me.cmdLoopbackDCC.Name = "cmdLoopbackDCC"
        Me.cmdLoopbackDCC.Size = New System.Drawing.Size(160, 20)
        Me.cmdLoopbackDCC.TabIndex = 143
        Me.cmdLoopbackDCC.Text = "Loopback DCC"
        '
        'frmAssignRFC
        '
        Me.frmAssignRFC.Controls.Add(Me.lblTxPatternRFC)
        Me.frmAssignRFC.Controls.Add(Me.txtTxPatternRFC)
        Me.frmAssignRFC.Controls.Add(Me.lblNumPreamblesRFC)
        Me.frmAssignRFC.Controls.Add(Me.txtNumPreamblesRFC)
        Me.frmAssignRFC.Controls.Add(Me.lblEnableRpc)
        Me.frmAssignRFC.Controls.Add(Me.txtEnableRpc)
        Me.frmAssignRFC.Controls.Add(Me.lblFchRate)
        Me.frmAssignRFC.Controls.Add(Me.txtFchRate)
        Me.frmAssignRFC.Controls.Add(Me.lblFrameOffsetRFC)
        Me.frmAssignRFC.Controls.Add(Me.txtFrameOffsetRFC)
        Me.frmAssignRFC.Controls.Add(Me.cmdAssignRFC)
        Me.frmAssignRFC.Controls.Add(Me.comboRadioCFGRFC)
        Me.frmAssignRFC.Location = New System.Drawing.Point(16, 304)
        Me.frmAssignRFC.Name = "frmAssignRFC"
        Me.frmAssignRFC.Size = New System.Drawing.Size(152, 193)
        Me.frmAssignRFC.TabIndex = 144
        Me.frmAssignRFC.TabStop = False
        Me.frmAssignRFC.Text = "Assign RFC"
        '
        'lblTxPatternRFC
        '
        Me.lblTxPatternRFC.Location = New System.Drawing.Point(8, 136)
        Me.lblTxPatternRFC.Name = "lblTxPatternRFC"
        Me.lblTxPatternRFC.Size = New System.Drawing.Size(88, 16)
        Me.lblTxPatternRFC.TabIndex = 17
        Me.lblTxPatternRFC.Text = "tx pattern:"
        Me.lblTxPatternRFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTxPatternRFC
        '
        Me.txtTxPatternRFC.Location = New System.Drawing.Point(96, 136)
        Me.txtTxPatternRFC.Name = "txtTxPatternRFC"
        Me.txtTxPatternRFC.Size = New System.Drawing.Size(48, 20)
        Me.txtTxPatternRFC.TabIndex = 16
        Me.txtTxPatternRFC.Text = "0"
        Me.txtTxPatternRFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNumPreamblesRFC
        '
        Me.lblNumPreamblesRFC.Location = New System.Drawing.Point(8, 112)
        Me.lblNumPreamblesRFC.Name = "lblNumPreamblesRFC"
        Me.lblNumPreamblesRFC.Size = New System.Drawing.Size(88, 16)
        Me.lblNumPreamblesRFC.TabIndex = 15
        Me.lblNumPreamblesRFC.Text = "num preambles:"
        Me.lblNumPreamblesRFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumPreamblesRFC
        '
        Me.txtNumPreamblesRFC.Location = New System.Drawing.Point(96, 112)
        Me.txtNumPreamblesRFC.Name = "txtNumPreamblesRFC"
        Me.txtNumPreamblesRFC.Size = New System.Drawing.Size(48, 20)
        Me.txtNumPreamblesRFC.TabIndex = 14
        Me.txtNumPreamblesRFC.Text = "0"
        Me.txtNumPreamblesRFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblEnableRpc
        '
        Me.lblEnableRpc.Location = New System.Drawing.Point(8, 88)
        Me.lblEnableRpc.Name = "lblEnableRpc"
        Me.lblEnableRpc.Size = New System.Drawing.Size(88, 16)
        Me.lblEnableRpc.TabIndex = 13
        Me.lblEnableRpc.Text = "enable rpc:"
        Me.lblEnableRpc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEnableRpc
        '
        Me.txtEnableRpc.Location = New System.Drawing.Point(96, 88)
        Me.txtEnableRpc.Name = "txtEnableRpc"
        Me.txtEnableRpc.Size = New System.Drawing.Size(48, 20)
        Me.txtEnableRpc.TabIndex = 12
        Me.txtEnableRpc.Text = "0"
        Me.txtEnableRpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFchRate
        '
        Me.lblFchRate.Location = New System.Drawing.Point(8, 64)
        Me.lblFchRate.Name = "lblFchRate"
        Me.lblFchRate.Size = New System.Drawing.Size(88, 16)
        Me.lblFchRate.TabIndex = 11
        Me.lblFchRate.Text = "fch rate:"
        Me.lblFchRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFchRate
        '
        Me.txtFchRate.Location = New System.Drawing.Point(96, 64)
        Me.txtFchRate.Name = "txtFchRate"
        Me.txtFchRate.Size = New System.Drawing.Size(48, 20)
        Me.txtFchRate.TabIndex = 10
        Me.txtFchRate.Text = "0"
        Me.txtFchRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFrameOffsetRFC
        '
        Me.lblFrameOffsetRFC.Location = New System.Drawing.Point(8, 40)
        Me.lblFrameOffsetRFC.Name = "lblFrameOffsetRFC"
        Me.lblFrameOffsetRFC.Size = New System.Drawing.Size(88, 16)
        Me.lblFrameOffsetRFC.TabIndex = 9
        Me.lblFrameOffsetRFC.Text = "frame offset:"
        Me.lblFrameOffsetRFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrameOffsetRFC
        '
        Me.txtFrameOffsetRFC.Location = New System.Drawing.Point(96, 40)
        Me.txtFrameOffsetRFC.Name = "txtFrameOffsetRFC"
        Me.txtFrameOffsetRFC.Size = New System.Drawing.Size(48, 20)
        Me.txtFrameOffsetRFC.TabIndex = 8
        Me.txtFrameOffsetRFC.Text = "0"
        Me.txtFrameOffsetRFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignRFC
        '
        Me.cmdAssignRFC.Location = New System.Drawing.Point(56, 168)
        Me.cmdAssignRFC.Name = "cmdAssignRFC"
        Me.cmdAssignRFC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignRFC.TabIndex = 3
        Me.cmdAssignRFC.Text = "Set"
        '
        'comboRadioCFGRFC
        '
        Me.comboRadioCFGRFC.ItemHeight = 13
        Me.comboRadioCFGRFC.Items.AddRange(New Object() {"RC_1", "RC_2", "RC_3", "RC_4"})
        Me.comboRadioCFGRFC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGRFC.Name = "comboRadioCFGRFC"
        Me.comboRadioCFGRFC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGRFC.TabIndex = 0
        Me.comboRadioCFGRFC.Text = "Select Radio CFG"
        '
        'frmAssignFSC
        '
        Me.frmAssignFSC.Controls.Add(Me.lblMaxSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtMaxSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblMinSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtMinSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblTargetFerFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtTargetFerFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblInitSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtInitSetPtFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblFpcModeFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtFpcModeFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblFFPCEnableFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtFFPCEnableFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblCodingTypeFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtCodingTypeFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblSchRateFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtSchRateFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblQofMaskIdFSC)
        Me.frmAssignFSC.Controls.Add(Me.txtQofMaskIdFSC)
        Me.frmAssignFSC.Controls.Add(Me.cmdAssignFSC)
        Me.frmAssignFSC.Controls.Add(Me.lblFSCWalsh)
        Me.frmAssignFSC.Controls.Add(Me.txtFSCWalsh)
        Me.frmAssignFSC.Controls.Add(Me.comboRadioCFGFSC)
        Me.frmAssignFSC.Location = New System.Drawing.Point(328, 1)
        Me.frmAssignFSC.Name = "frmAssignFSC"
        Me.frmAssignFSC.Size = New System.Drawing.Size(152, 304)
        Me.frmAssignFSC.TabIndex = 145
        Me.frmAssignFSC.TabStop = False
        Me.frmAssignFSC.Text = "Assign FSC"
        '
        'lblMaxSetPtFSC
        '
        Me.lblMaxSetPtFSC.Location = New System.Drawing.Point(8, 256)
        Me.lblMaxSetPtFSC.Name = "lblMaxSetPtFSC"
        Me.lblMaxSetPtFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblMaxSetPtFSC.TabIndex = 23
        Me.lblMaxSetPtFSC.Text = "max setpt:"
        Me.lblMaxSetPtFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxSetPtFSC
        '
        Me.txtMaxSetPtFSC.Location = New System.Drawing.Point(96, 256)
        Me.txtMaxSetPtFSC.Name = "txtMaxSetPtFSC"
        Me.txtMaxSetPtFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtMaxSetPtFSC.TabIndex = 22
        Me.txtMaxSetPtFSC.Text = "0"
        Me.txtMaxSetPtFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMinSetPtFSC
        '
        Me.lblMinSetPtFSC.Location = New System.Drawing.Point(8, 232)
        Me.lblMinSetPtFSC.Name = "lblMinSetPtFSC"
        Me.lblMinSetPtFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblMinSetPtFSC.TabIndex = 21
        Me.lblMinSetPtFSC.Text = "min setpt:"
        Me.lblMinSetPtFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMinSetPtFSC
        '
        Me.txtMinSetPtFSC.Location = New System.Drawing.Point(96, 232)
        Me.txtMinSetPtFSC.Name = "txtMinSetPtFSC"
        Me.txtMinSetPtFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtMinSetPtFSC.TabIndex = 20
        Me.txtMinSetPtFSC.Text = "0"
        Me.txtMinSetPtFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTargetFerFSC
        '
        Me.lblTargetFerFSC.Location = New System.Drawing.Point(8, 208)
        Me.lblTargetFerFSC.Name = "lblTargetFerFSC"
        Me.lblTargetFerFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblTargetFerFSC.TabIndex = 19
        Me.lblTargetFerFSC.Text = "target fer:"
        Me.lblTargetFerFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTargetFerFSC
        '
        Me.txtTargetFerFSC.Location = New System.Drawing.Point(96, 208)
        Me.txtTargetFerFSC.Name = "txtTargetFerFSC"
        Me.txtTargetFerFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtTargetFerFSC.TabIndex = 18
        Me.txtTargetFerFSC.Text = "0"
        Me.txtTargetFerFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInitSetPtFSC
        '
        Me.lblInitSetPtFSC.Location = New System.Drawing.Point(8, 184)
        Me.lblInitSetPtFSC.Name = "lblInitSetPtFSC"
        Me.lblInitSetPtFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblInitSetPtFSC.TabIndex = 17
        Me.lblInitSetPtFSC.Text = "init setpt:"
        Me.lblInitSetPtFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInitSetPtFSC
        '
        Me.txtInitSetPtFSC.Location = New System.Drawing.Point(96, 184)
        Me.txtInitSetPtFSC.Name = "txtInitSetPtFSC"
        Me.txtInitSetPtFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtInitSetPtFSC.TabIndex = 16
        Me.txtInitSetPtFSC.Text = "0"
        Me.txtInitSetPtFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFpcModeFSC
        '
        Me.lblFpcModeFSC.Location = New System.Drawing.Point(8, 160)
        Me.lblFpcModeFSC.Name = "lblFpcModeFSC"
        Me.lblFpcModeFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblFpcModeFSC.TabIndex = 15
        Me.lblFpcModeFSC.Text = "fpc mode:"
        Me.lblFpcModeFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFpcModeFSC
        '
        Me.txtFpcModeFSC.Location = New System.Drawing.Point(96, 160)
        Me.txtFpcModeFSC.Name = "txtFpcModeFSC"
        Me.txtFpcModeFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtFpcModeFSC.TabIndex = 14
        Me.txtFpcModeFSC.Text = "0"
        Me.txtFpcModeFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFFPCEnableFSC
        '
        Me.lblFFPCEnableFSC.Location = New System.Drawing.Point(8, 136)
        Me.lblFFPCEnableFSC.Name = "lblFFPCEnableFSC"
        Me.lblFFPCEnableFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblFFPCEnableFSC.TabIndex = 13
        Me.lblFFPCEnableFSC.Text = "ffpc enable:"
        Me.lblFFPCEnableFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFFPCEnableFSC
        '
        Me.txtFFPCEnableFSC.Location = New System.Drawing.Point(96, 136)
        Me.txtFFPCEnableFSC.Name = "txtFFPCEnableFSC"
        Me.txtFFPCEnableFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtFFPCEnableFSC.TabIndex = 12
        Me.txtFFPCEnableFSC.Text = "1"
        Me.txtFFPCEnableFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCodingTypeFSC
        '
        Me.lblCodingTypeFSC.Location = New System.Drawing.Point(8, 112)
        Me.lblCodingTypeFSC.Name = "lblCodingTypeFSC"
        Me.lblCodingTypeFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblCodingTypeFSC.TabIndex = 9
        Me.lblCodingTypeFSC.Text = "coding type:"
        Me.lblCodingTypeFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCodingTypeFSC
        '
        Me.txtCodingTypeFSC.Location = New System.Drawing.Point(96, 112)
        Me.txtCodingTypeFSC.Name = "txtCodingTypeFSC"
        Me.txtCodingTypeFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtCodingTypeFSC.TabIndex = 8
        Me.txtCodingTypeFSC.Text = "0"
        Me.txtCodingTypeFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchRateFSC
        '
        Me.lblSchRateFSC.Location = New System.Drawing.Point(8, 88)
        Me.lblSchRateFSC.Name = "lblSchRateFSC"
        Me.lblSchRateFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblSchRateFSC.TabIndex = 7
        Me.lblSchRateFSC.Text = "sch rate:"
        Me.lblSchRateFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchRateFSC
        '
        Me.txtSchRateFSC.Location = New System.Drawing.Point(96, 88)
        Me.txtSchRateFSC.Name = "txtSchRateFSC"
        Me.txtSchRateFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtSchRateFSC.TabIndex = 6
        Me.txtSchRateFSC.Text = "0"
        Me.txtSchRateFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblQofMaskIdFSC
        '
        Me.lblQofMaskIdFSC.Location = New System.Drawing.Point(8, 64)
        Me.lblQofMaskIdFSC.Name = "lblQofMaskIdFSC"
        Me.lblQofMaskIdFSC.Size = New System.Drawing.Size(88, 16)
        Me.lblQofMaskIdFSC.TabIndex = 5
        Me.lblQofMaskIdFSC.Text = "qof mask id:"
        Me.lblQofMaskIdFSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtQofMaskIdFSC
        '
        Me.txtQofMaskIdFSC.Location = New System.Drawing.Point(96, 64)
        Me.txtQofMaskIdFSC.Name = "txtQofMaskIdFSC"
        Me.txtQofMaskIdFSC.Size = New System.Drawing.Size(48, 20)
        Me.txtQofMaskIdFSC.TabIndex = 4
        Me.txtQofMaskIdFSC.Text = "0"
        Me.txtQofMaskIdFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignFSC
        '
        Me.cmdAssignFSC.Location = New System.Drawing.Point(48, 280)
        Me.cmdAssignFSC.Name = "cmdAssignFSC"
        Me.cmdAssignFSC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignFSC.TabIndex = 3
        Me.cmdAssignFSC.Text = "Set"
        '
        'lblFSCWalsh
        '
        Me.lblFSCWalsh.Location = New System.Drawing.Point(8, 40)
        Me.lblFSCWalsh.Name = "lblFSCWalsh"
        Me.lblFSCWalsh.Size = New System.Drawing.Size(88, 16)
        Me.lblFSCWalsh.TabIndex = 2
        Me.lblFSCWalsh.Text = "Walsh:"
        Me.lblFSCWalsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFSCWalsh
        '
        Me.txtFSCWalsh.Location = New System.Drawing.Point(96, 40)
        Me.txtFSCWalsh.Name = "txtFSCWalsh"
        Me.txtFSCWalsh.Size = New System.Drawing.Size(48, 20)
        Me.txtFSCWalsh.TabIndex = 1
        Me.txtFSCWalsh.Text = "3"
        Me.txtFSCWalsh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboRadioCFGFSC
        '
        Me.comboRadioCFGFSC.ItemHeight = 13
        Me.comboRadioCFGFSC.Items.AddRange(New Object() {"RC_3", "RC_4", "RC_5"})
        Me.comboRadioCFGFSC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGFSC.Name = "comboRadioCFGFSC"
        Me.comboRadioCFGFSC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGFSC.TabIndex = 0
        Me.comboRadioCFGFSC.Text = "Select Radio CFG"
        '
        'frmAssignRSC
        '
        Me.frmAssignRSC.Controls.Add(Me.lblTxPatternRSC)
        Me.frmAssignRSC.Controls.Add(Me.txtTxPatternRSC)
        Me.frmAssignRSC.Controls.Add(Me.lblCodingTypeRSC)
        Me.frmAssignRSC.Controls.Add(Me.txtCodingTypeRSC)
        Me.frmAssignRSC.Controls.Add(Me.lblSchRateRSC)
        Me.frmAssignRSC.Controls.Add(Me.txtSchRateRSC)
        Me.frmAssignRSC.Controls.Add(Me.cmdAssignRSC)
        Me.frmAssignRSC.Controls.Add(Me.comboRadioCFGRSC)
        Me.frmAssignRSC.Location = New System.Drawing.Point(176, 352)
        Me.frmAssignRSC.Name = "frmAssignRSC"
        Me.frmAssignRSC.Size = New System.Drawing.Size(152, 144)
        Me.frmAssignRSC.TabIndex = 146
        Me.frmAssignRSC.TabStop = False
        Me.frmAssignRSC.Text = "Assign RSC"
        '
        'lblTxPatternRSC
        '
        Me.lblTxPatternRSC.Location = New System.Drawing.Point(8, 88)
        Me.lblTxPatternRSC.Name = "lblTxPatternRSC"
        Me.lblTxPatternRSC.Size = New System.Drawing.Size(88, 16)
        Me.lblTxPatternRSC.TabIndex = 17
        Me.lblTxPatternRSC.Text = "tx pattern:"
        Me.lblTxPatternRSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTxPatternRSC
        '
        Me.txtTxPatternRSC.Location = New System.Drawing.Point(96, 88)
        Me.txtTxPatternRSC.Name = "txtTxPatternRSC"
        Me.txtTxPatternRSC.Size = New System.Drawing.Size(48, 20)
        Me.txtTxPatternRSC.TabIndex = 16
        Me.txtTxPatternRSC.Text = "0"
        Me.txtTxPatternRSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCodingTypeRSC
        '
        Me.lblCodingTypeRSC.Location = New System.Drawing.Point(8, 64)
        Me.lblCodingTypeRSC.Name = "lblCodingTypeRSC"
        Me.lblCodingTypeRSC.Size = New System.Drawing.Size(88, 16)
        Me.lblCodingTypeRSC.TabIndex = 13
        Me.lblCodingTypeRSC.Text = "coding type:"
        Me.lblCodingTypeRSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCodingTypeRSC
        '
        Me.txtCodingTypeRSC.Location = New System.Drawing.Point(96, 64)
        Me.txtCodingTypeRSC.Name = "txtCodingTypeRSC"
        Me.txtCodingTypeRSC.Size = New System.Drawing.Size(48, 20)
        Me.txtCodingTypeRSC.TabIndex = 12
        Me.txtCodingTypeRSC.Text = "0"
        Me.txtCodingTypeRSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchRateRSC
        '
        Me.lblSchRateRSC.Location = New System.Drawing.Point(8, 40)
        Me.lblSchRateRSC.Name = "lblSchRateRSC"
        Me.lblSchRateRSC.Size = New System.Drawing.Size(88, 16)
        Me.lblSchRateRSC.TabIndex = 11
        Me.lblSchRateRSC.Text = "sch rate:"
        Me.lblSchRateRSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchRateRSC
        '
        Me.txtSchRateRSC.Location = New System.Drawing.Point(96, 40)
        Me.txtSchRateRSC.Name = "txtSchRateRSC"
        Me.txtSchRateRSC.Size = New System.Drawing.Size(48, 20)
        Me.txtSchRateRSC.TabIndex = 10
        Me.txtSchRateRSC.Text = "0"
        Me.txtSchRateRSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignRSC
        '
        Me.cmdAssignRSC.Location = New System.Drawing.Point(56, 120)
        Me.cmdAssignRSC.Name = "cmdAssignRSC"
        Me.cmdAssignRSC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignRSC.TabIndex = 3
        Me.cmdAssignRSC.Text = "Set"
        '
        'comboRadioCFGRSC
        '
        Me.comboRadioCFGRSC.ItemHeight = 13
        Me.comboRadioCFGRSC.Items.AddRange(New Object() {"RC_3", "RC_4"})
        Me.comboRadioCFGRSC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGRSC.Name = "comboRadioCFGRSC"
        Me.comboRadioCFGRSC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGRSC.TabIndex = 0
        Me.comboRadioCFGRSC.Text = "Select Radio CFG"
        '
        'frmAssignFDCC
        '
        Me.frmAssignFDCC.Controls.Add(Me.lblSubChanGainFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtSubChanGainFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblOLPCEnable)
        Me.frmAssignFDCC.Controls.Add(Me.txtOLPCEnable)
        Me.frmAssignFDCC.Controls.Add(Me.lblMaxSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtMaxSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblMinSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtMinSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblTargetFerFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtTargetFerFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblInitSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtInitSetPtFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblILPCEnable)
        Me.frmAssignFDCC.Controls.Add(Me.txtILPCEnable)
        Me.frmAssignFDCC.Controls.Add(Me.lblFrameOffsetFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtFrameOffsetFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblSOSec)
        Me.frmAssignFDCC.Controls.Add(Me.txtSOSec)
        Me.frmAssignFDCC.Controls.Add(Me.lblSOPri)
        Me.frmAssignFDCC.Controls.Add(Me.txtSOPri)
        Me.frmAssignFDCC.Controls.Add(Me.lblBypassLcFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtBypassLcFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblQofMaskIdFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.txtQofMaskIdFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.cmdAssignFDCC)
        Me.frmAssignFDCC.Controls.Add(Me.lblFDCCWalsh)
        Me.frmAssignFDCC.Controls.Add(Me.txtFDCCWalsh)
        Me.frmAssignFDCC.Controls.Add(Me.comboRadioCFGFDCC)
        Me.frmAssignFDCC.Location = New System.Drawing.Point(480, 1)
        Me.frmAssignFDCC.Name = "frmAssignFDCC"
        Me.frmAssignFDCC.Size = New System.Drawing.Size(152, 376)
        Me.frmAssignFDCC.TabIndex = 147
        Me.frmAssignFDCC.TabStop = False
        Me.frmAssignFDCC.Text = "Assign FDCC"
        '
        'lblSubChanGainFDCC
        '
        Me.lblSubChanGainFDCC.Location = New System.Drawing.Point(8, 256)
        Me.lblSubChanGainFDCC.Name = "lblSubChanGainFDCC"
        Me.lblSubChanGainFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblSubChanGainFDCC.TabIndex = 27
        Me.lblSubChanGainFDCC.Text = "subchan gain:"
        Me.lblSubChanGainFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubChanGainFDCC
        '
        Me.txtSubChanGainFDCC.Location = New System.Drawing.Point(96, 256)
        Me.txtSubChanGainFDCC.Name = "txtSubChanGainFDCC"
        Me.txtSubChanGainFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtSubChanGainFDCC.TabIndex = 26
        Me.txtSubChanGainFDCC.Text = "0"
        Me.txtSubChanGainFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOLPCEnable
        '
        Me.lblOLPCEnable.Location = New System.Drawing.Point(8, 208)
        Me.lblOLPCEnable.Name = "lblOLPCEnable"
        Me.lblOLPCEnable.Size = New System.Drawing.Size(88, 16)
        Me.lblOLPCEnable.TabIndex = 25
        Me.lblOLPCEnable.Text = "olpc enable:"
        Me.lblOLPCEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOLPCEnable
        '
        Me.txtOLPCEnable.Location = New System.Drawing.Point(96, 208)
        Me.txtOLPCEnable.Name = "txtOLPCEnable"
        Me.txtOLPCEnable.Size = New System.Drawing.Size(48, 20)
        Me.txtOLPCEnable.TabIndex = 24
        Me.txtOLPCEnable.Text = "0"
        Me.txtOLPCEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMaxSetPtFDCC
        '
        Me.lblMaxSetPtFDCC.Location = New System.Drawing.Point(8, 328)
        Me.lblMaxSetPtFDCC.Name = "lblMaxSetPtFDCC"
        Me.lblMaxSetPtFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblMaxSetPtFDCC.TabIndex = 23
        Me.lblMaxSetPtFDCC.Text = "max setpt:"
        Me.lblMaxSetPtFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxSetPtFDCC
        '
        Me.txtMaxSetPtFDCC.Location = New System.Drawing.Point(96, 328)
        Me.txtMaxSetPtFDCC.Name = "txtMaxSetPtFDCC"
        Me.txtMaxSetPtFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtMaxSetPtFDCC.TabIndex = 22
        Me.txtMaxSetPtFDCC.Text = "0"
        Me.txtMaxSetPtFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMinSetPtFDCC
        '
        Me.lblMinSetPtFDCC.Location = New System.Drawing.Point(8, 304)
        Me.lblMinSetPtFDCC.Name = "lblMinSetPtFDCC"
        Me.lblMinSetPtFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblMinSetPtFDCC.TabIndex = 21
        Me.lblMinSetPtFDCC.Text = "min setpt:"
        Me.lblMinSetPtFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMinSetPtFDCC
        '
        Me.txtMinSetPtFDCC.Location = New System.Drawing.Point(96, 304)
        Me.txtMinSetPtFDCC.Name = "txtMinSetPtFDCC"
        Me.txtMinSetPtFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtMinSetPtFDCC.TabIndex = 20
        Me.txtMinSetPtFDCC.Text = "0"
        Me.txtMinSetPtFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTargetFerFDCC
        '
        Me.lblTargetFerFDCC.Location = New System.Drawing.Point(8, 280)
        Me.lblTargetFerFDCC.Name = "lblTargetFerFDCC"
        Me.lblTargetFerFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblTargetFerFDCC.TabIndex = 19
        Me.lblTargetFerFDCC.Text = "target fer:"
        Me.lblTargetFerFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTargetFerFDCC
        '
        Me.txtTargetFerFDCC.Location = New System.Drawing.Point(96, 280)
        Me.txtTargetFerFDCC.Name = "txtTargetFerFDCC"
        Me.txtTargetFerFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtTargetFerFDCC.TabIndex = 18
        Me.txtTargetFerFDCC.Text = "0"
        Me.txtTargetFerFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInitSetPtFDCC
        '
        Me.lblInitSetPtFDCC.Location = New System.Drawing.Point(8, 232)
        Me.lblInitSetPtFDCC.Name = "lblInitSetPtFDCC"
        Me.lblInitSetPtFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblInitSetPtFDCC.TabIndex = 17
        Me.lblInitSetPtFDCC.Text = "init setpt:"
        Me.lblInitSetPtFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInitSetPtFDCC
        '
        Me.txtInitSetPtFDCC.Location = New System.Drawing.Point(96, 232)
        Me.txtInitSetPtFDCC.Name = "txtInitSetPtFDCC"
        Me.txtInitSetPtFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtInitSetPtFDCC.TabIndex = 16
        Me.txtInitSetPtFDCC.Text = "0"
        Me.txtInitSetPtFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblILPCEnable
        '
        Me.lblILPCEnable.Location = New System.Drawing.Point(8, 184)
        Me.lblILPCEnable.Name = "lblILPCEnable"
        Me.lblILPCEnable.Size = New System.Drawing.Size(88, 16)
        Me.lblILPCEnable.TabIndex = 15
        Me.lblILPCEnable.Text = "ilpc enable:"
        Me.lblILPCEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtILPCEnable
        '
        Me.txtILPCEnable.Location = New System.Drawing.Point(96, 184)
        Me.txtILPCEnable.Name = "txtILPCEnable"
        Me.txtILPCEnable.Size = New System.Drawing.Size(48, 20)
        Me.txtILPCEnable.TabIndex = 14
        Me.txtILPCEnable.Text = "0"
        Me.txtILPCEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFrameOffsetFDCC
        '
        Me.lblFrameOffsetFDCC.Location = New System.Drawing.Point(8, 160)
        Me.lblFrameOffsetFDCC.Name = "lblFrameOffsetFDCC"
        Me.lblFrameOffsetFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblFrameOffsetFDCC.TabIndex = 13
        Me.lblFrameOffsetFDCC.Text = "frame offset:"
        Me.lblFrameOffsetFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrameOffsetFDCC
        '
        Me.txtFrameOffsetFDCC.Location = New System.Drawing.Point(96, 160)
        Me.txtFrameOffsetFDCC.Name = "txtFrameOffsetFDCC"
        Me.txtFrameOffsetFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtFrameOffsetFDCC.TabIndex = 12
        Me.txtFrameOffsetFDCC.Text = "0"
        Me.txtFrameOffsetFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSOSec
        '
        Me.lblSOSec.Location = New System.Drawing.Point(8, 136)
        Me.lblSOSec.Name = "lblSOSec"
        Me.lblSOSec.Size = New System.Drawing.Size(88, 16)
        Me.lblSOSec.TabIndex = 11
        Me.lblSOSec.Text = "so sec:"
        Me.lblSOSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSOSec
        '
        Me.txtSOSec.Location = New System.Drawing.Point(96, 136)
        Me.txtSOSec.Name = "txtSOSec"
        Me.txtSOSec.Size = New System.Drawing.Size(48, 20)
        Me.txtSOSec.TabIndex = 10
        Me.txtSOSec.Text = "0"
        Me.txtSOSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSOPri
        '
        Me.lblSOPri.Location = New System.Drawing.Point(8, 112)
        Me.lblSOPri.Name = "lblSOPri"
        Me.lblSOPri.Size = New System.Drawing.Size(88, 16)
        Me.lblSOPri.TabIndex = 9
        Me.lblSOPri.Text = "so pri:"
        Me.lblSOPri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSOPri
        '
        Me.txtSOPri.Location = New System.Drawing.Point(96, 112)
        Me.txtSOPri.Name = "txtSOPri"
        Me.txtSOPri.Size = New System.Drawing.Size(48, 20)
        Me.txtSOPri.TabIndex = 8
        Me.txtSOPri.Text = "0"
        Me.txtSOPri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblBypassLcFDCC
        '
        Me.lblBypassLcFDCC.Location = New System.Drawing.Point(8, 88)
        Me.lblBypassLcFDCC.Name = "lblBypassLcFDCC"
        Me.lblBypassLcFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblBypassLcFDCC.TabIndex = 7
        Me.lblBypassLcFDCC.Text = "bypass lc:"
        Me.lblBypassLcFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBypassLcFDCC
        '
        Me.txtBypassLcFDCC.Location = New System.Drawing.Point(96, 88)
        Me.txtBypassLcFDCC.Name = "txtBypassLcFDCC"
        Me.txtBypassLcFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtBypassLcFDCC.TabIndex = 6
        Me.txtBypassLcFDCC.Text = "0"
        Me.txtBypassLcFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblQofMaskIdFDCC
        '
        Me.lblQofMaskIdFDCC.Location = New System.Drawing.Point(8, 64)
        Me.lblQofMaskIdFDCC.Name = "lblQofMaskIdFDCC"
        Me.lblQofMaskIdFDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblQofMaskIdFDCC.TabIndex = 5
        Me.lblQofMaskIdFDCC.Text = "qof mask id:"
        Me.lblQofMaskIdFDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtQofMaskIdFDCC
        '
        Me.txtQofMaskIdFDCC.Location = New System.Drawing.Point(96, 64)
        Me.txtQofMaskIdFDCC.Name = "txtQofMaskIdFDCC"
        Me.txtQofMaskIdFDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtQofMaskIdFDCC.TabIndex = 4
        Me.txtQofMaskIdFDCC.Text = "0"
        Me.txtQofMaskIdFDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignFDCC
        '
        Me.cmdAssignFDCC.Location = New System.Drawing.Point(48, 352)
        Me.cmdAssignFDCC.Name = "cmdAssignFDCC"
        Me.cmdAssignFDCC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignFDCC.TabIndex = 3
        Me.cmdAssignFDCC.Text = "Set"
        '
        'lblFDCCWalsh
        '
        Me.lblFDCCWalsh.Location = New System.Drawing.Point(8, 40)
        Me.lblFDCCWalsh.Name = "lblFDCCWalsh"
        Me.lblFDCCWalsh.Size = New System.Drawing.Size(88, 16)
        Me.lblFDCCWalsh.TabIndex = 2
        Me.lblFDCCWalsh.Text = "Walsh:"
        Me.lblFDCCWalsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFDCCWalsh
        '
        Me.txtFDCCWalsh.Location = New System.Drawing.Point(96, 40)
        Me.txtFDCCWalsh.Name = "txtFDCCWalsh"
        Me.txtFDCCWalsh.Size = New System.Drawing.Size(48, 20)
        Me.txtFDCCWalsh.TabIndex = 1
        Me.txtFDCCWalsh.Text = "10"
        Me.txtFDCCWalsh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboRadioCFGFDCC
        '
        Me.comboRadioCFGFDCC.ItemHeight = 13
        Me.comboRadioCFGFDCC.Items.AddRange(New Object() {"RC_3", "RC_4", "RC_5"})
        Me.comboRadioCFGFDCC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGFDCC.Name = "comboRadioCFGFDCC"
        Me.comboRadioCFGFDCC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGFDCC.TabIndex = 0
        Me.comboRadioCFGFDCC.Text = "Select Radio CFG"
        '
        'frmAssignRDCC
        '
        Me.frmAssignRDCC.Controls.Add(Me.lblSchLtuSize)
        Me.frmAssignRDCC.Controls.Add(Me.txtSchLtuSize)
        Me.frmAssignRDCC.Controls.Add(Me.lblSchTurbo)
        Me.frmAssignRDCC.Controls.Add(Me.txtSchTurbo)
        Me.frmAssignRDCC.Controls.Add(Me.lblSchRc)
        Me.frmAssignRDCC.Controls.Add(Me.txtSchRc)
        Me.frmAssignRDCC.Controls.Add(Me.lblSchOn)
        Me.frmAssignRDCC.Controls.Add(Me.txtSchOn)
        Me.frmAssignRDCC.Controls.Add(Me.lblTxPatternRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.txtTxPatternRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.lblNumPreamblesRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.txtNumPreamblesRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.lblSchRateRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.txtSchRateRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.lblFrameOffsetRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.txtFrameOffsetRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.cmdAssignRDCC)
        Me.frmAssignRDCC.Controls.Add(Me.comboRadioCFGRDCC)
        Me.frmAssignRDCC.Location = New System.Drawing.Point(632, 264)
        Me.frmAssignRDCC.Name = "frmAssignRDCC"
        Me.frmAssignRDCC.Size = New System.Drawing.Size(280, 160)
        Me.frmAssignRDCC.TabIndex = 148
        Me.frmAssignRDCC.TabStop = False
        Me.frmAssignRDCC.Text = "Assign RDCC"
        '
        'lblSchLtuSize
        '
        Me.lblSchLtuSize.Location = New System.Drawing.Point(136, 40)
        Me.lblSchLtuSize.Name = "lblSchLtuSize"
        Me.lblSchLtuSize.Size = New System.Drawing.Size(88, 16)
        Me.lblSchLtuSize.TabIndex = 25
        Me.lblSchLtuSize.Text = "sch ltu size:"
        Me.lblSchLtuSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchLtuSize
        '
        Me.txtSchLtuSize.Location = New System.Drawing.Point(224, 40)
        Me.txtSchLtuSize.Name = "txtSchLtuSize"
        Me.txtSchLtuSize.Size = New System.Drawing.Size(48, 20)
        Me.txtSchLtuSize.TabIndex = 24
        Me.txtSchLtuSize.Text = "0"
        Me.txtSchLtuSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchTurbo
        '
        Me.lblSchTurbo.Location = New System.Drawing.Point(24, 112)
        Me.lblSchTurbo.Name = "lblSchTurbo"
        Me.lblSchTurbo.Size = New System.Drawing.Size(56, 16)
        Me.lblSchTurbo.TabIndex = 23
        Me.lblSchTurbo.Text = "sch turbo:"
        Me.lblSchTurbo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchTurbo
        '
        Me.txtSchTurbo.Location = New System.Drawing.Point(80, 112)
        Me.txtSchTurbo.Name = "txtSchTurbo"
        Me.txtSchTurbo.Size = New System.Drawing.Size(48, 20)
        Me.txtSchTurbo.TabIndex = 22
        Me.txtSchTurbo.Text = "0"
        Me.txtSchTurbo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchRc
        '
        Me.lblSchRc.Location = New System.Drawing.Point(40, 88)
        Me.lblSchRc.Name = "lblSchRc"
        Me.lblSchRc.Size = New System.Drawing.Size(40, 16)
        Me.lblSchRc.TabIndex = 21
        Me.lblSchRc.Text = "sch rc:"
        Me.lblSchRc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchRc
        '
        Me.txtSchRc.Location = New System.Drawing.Point(80, 88)
        Me.txtSchRc.Name = "txtSchRc"
        Me.txtSchRc.Size = New System.Drawing.Size(48, 20)
        Me.txtSchRc.TabIndex = 20
        Me.txtSchRc.Text = "0"
        Me.txtSchRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchOn
        '
        Me.lblSchOn.Location = New System.Drawing.Point(32, 64)
        Me.lblSchOn.Name = "lblSchOn"
        Me.lblSchOn.Size = New System.Drawing.Size(48, 16)
        Me.lblSchOn.TabIndex = 19
        Me.lblSchOn.Text = "sch on:"
        Me.lblSchOn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchOn
        '
        Me.txtSchOn.Location = New System.Drawing.Point(80, 64)
        Me.txtSchOn.Name = "txtSchOn"
        Me.txtSchOn.Size = New System.Drawing.Size(48, 20)
        Me.txtSchOn.TabIndex = 18
        Me.txtSchOn.Text = "0"
        Me.txtSchOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTxPatternRDCC
        '
        Me.lblTxPatternRDCC.Location = New System.Drawing.Point(136, 112)
        Me.lblTxPatternRDCC.Name = "lblTxPatternRDCC"
        Me.lblTxPatternRDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblTxPatternRDCC.TabIndex = 17
        Me.lblTxPatternRDCC.Text = "tx pattern:"
        Me.lblTxPatternRDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTxPatternRDCC
        '
        Me.txtTxPatternRDCC.Location = New System.Drawing.Point(224, 112)
        Me.txtTxPatternRDCC.Name = "txtTxPatternRDCC"
        Me.txtTxPatternRDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtTxPatternRDCC.TabIndex = 16
        Me.txtTxPatternRDCC.Text = "0"
        Me.txtTxPatternRDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNumPreamblesRDCC
        '
        Me.lblNumPreamblesRDCC.Location = New System.Drawing.Point(136, 88)
        Me.lblNumPreamblesRDCC.Name = "lblNumPreamblesRDCC"
        Me.lblNumPreamblesRDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblNumPreamblesRDCC.TabIndex = 15
        Me.lblNumPreamblesRDCC.Text = "num preambles:"
        Me.lblNumPreamblesRDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumPreamblesRDCC
        '
        Me.txtNumPreamblesRDCC.Location = New System.Drawing.Point(224, 88)
        Me.txtNumPreamblesRDCC.Name = "txtNumPreamblesRDCC"
        Me.txtNumPreamblesRDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtNumPreamblesRDCC.TabIndex = 14
        Me.txtNumPreamblesRDCC.Text = "0"
        Me.txtNumPreamblesRDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSchRateRDCC
        '
        Me.lblSchRateRDCC.Location = New System.Drawing.Point(136, 64)
        Me.lblSchRateRDCC.Name = "lblSchRateRDCC"
        Me.lblSchRateRDCC.Size = New System.Drawing.Size(88, 16)
        Me.lblSchRateRDCC.TabIndex = 11
        Me.lblSchRateRDCC.Text = "sch rate:"
        Me.lblSchRateRDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSchRateRDCC
        '
        Me.txtSchRateRDCC.Location = New System.Drawing.Point(224, 64)
        Me.txtSchRateRDCC.Name = "txtSchRateRDCC"
        Me.txtSchRateRDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtSchRateRDCC.TabIndex = 10
        Me.txtSchRateRDCC.Text = "0"
        Me.txtSchRateRDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFrameOffsetRDCC
        '
        Me.lblFrameOffsetRDCC.Location = New System.Drawing.Point(8, 40)
        Me.lblFrameOffsetRDCC.Name = "lblFrameOffsetRDCC"
        Me.lblFrameOffsetRDCC.Size = New System.Drawing.Size(72, 16)
        Me.lblFrameOffsetRDCC.TabIndex = 9
        Me.lblFrameOffsetRDCC.Text = "frame offset:"
        Me.lblFrameOffsetRDCC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrameOffsetRDCC
        '
        Me.txtFrameOffsetRDCC.Location = New System.Drawing.Point(80, 40)
        Me.txtFrameOffsetRDCC.Name = "txtFrameOffsetRDCC"
        Me.txtFrameOffsetRDCC.Size = New System.Drawing.Size(48, 20)
        Me.txtFrameOffsetRDCC.TabIndex = 8
        Me.txtFrameOffsetRDCC.Text = "0"
        Me.txtFrameOffsetRDCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAssignRDCC
        '
        Me.cmdAssignRDCC.Location = New System.Drawing.Point(120, 136)
        Me.cmdAssignRDCC.Name = "cmdAssignRDCC"
        Me.cmdAssignRDCC.Size = New System.Drawing.Size(56, 20)
        Me.cmdAssignRDCC.TabIndex = 3
        Me.cmdAssignRDCC.Text = "Set"
        '
        'comboRadioCFGRDCC
        '
        Me.comboRadioCFGRDCC.ItemHeight = 13
        Me.comboRadioCFGRDCC.Items.AddRange(New Object() {"RC_3", "RC_4"})
        Me.comboRadioCFGRDCC.Location = New System.Drawing.Point(8, 16)
        Me.comboRadioCFGRDCC.Name = "comboRadioCFGRDCC"
        Me.comboRadioCFGRDCC.Size = New System.Drawing.Size(136, 21)
        Me.comboRadioCFGRDCC.TabIndex = 0
        Me.comboRadioCFGRDCC.Text = "Select Radio CFG"
        '
        'lblTotalFrames
        '
        Me.lblTotalFrames.Location = New System.Drawing.Point(768, 216)
        Me.lblTotalFrames.Name = "lblTotalFrames"
        Me.lblTotalFrames.Size = New System.Drawing.Size(80, 16)
        Me.lblTotalFrames.TabIndex = 152
        Me.lblTotalFrames.Text = "Total Frames:"
        Me.lblTotalFrames.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTotalFrames.Visible = False
        '
        'txtTotalFrames
        '
        Me.txtTotalFrames.Location = New System.Drawing.Point(848, 216)
        Me.txtTotalFrames.Name = "txtTotalFrames"
        Me.txtTotalFrames.Size = New System.Drawing.Size(56, 20)
        Me.txtTotalFrames.TabIndex = 151
        Me.txtTotalFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTotalFrames.Visible = False
        '
        'lblFRErrors
        '
        Me.lblFRErrors.Location = New System.Drawing.Point(664, 80)
        Me.lblFRErrors.Name = "lblFRErrors"
        Me.lblFRErrors.Size = New System.Drawing.Size(32, 16)
        Me.lblFRErrors.TabIndex = 154
        Me.lblFRErrors.Text = "Full:"
        Me.lblFRErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFRErrors.Visible = False
        '
        'txtFRErrors
        '
        Me.txtFRErrors.Location = New System.Drawing.Point(696, 80)
        Me.txtFRErrors.Name = "txtFRErrors"
        Me.txtFRErrors.Size = New System.Drawing.Size(56, 20)
        Me.txtFRErrors.TabIndex = 153
        Me.txtFRErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFRErrors.Visible = False
        '
        'lblHRErrors
        '
        Me.lblHRErrors.Location = New System.Drawing.Point(664, 104)
        Me.lblHRErrors.Name = "lblHRErrors"
        Me.lblHRErrors.Size = New System.Drawing.Size(32, 16)
        Me.lblHRErrors.TabIndex = 156
        Me.lblHRErrors.Text = "Half:"
        Me.lblHRErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHRErrors.Visible = False
        '
        'txtHRErrors
        '
        Me.txtHRErrors.Location = New System.Drawing.Point(696, 104)
        Me.txtHRErrors.Name = "txtHRErrors"
        Me.txtHRErrors.Size = New System.Drawing.Size(56, 20)
        Me.txtHRErrors.TabIndex = 155
        Me.txtHRErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHRErrors.Visible = False
        '
        'lblQRErrors
        '
        Me.lblQRErrors.Location = New System.Drawing.Point(648, 128)
        Me.lblQRErrors.Name = "lblQRErrors"
        Me.lblQRErrors.Size = New System.Drawing.Size(48, 16)
        Me.lblQRErrors.TabIndex = 158
        Me.lblQRErrors.Text = "Quarter:"
        Me.lblQRErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblQRErrors.Visible = False
        '
        'txtQRErrors
        '
        Me.txtQRErrors.Location = New System.Drawing.Point(696, 128)
        Me.txtQRErrors.Name = "txtQRErrors"
        Me.txtQRErrors.Size = New System.Drawing.Size(56, 20)
        Me.txtQRErrors.TabIndex = 157
        Me.txtQRErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtQRErrors.Visible = False
        '
        'lblERErrors
        '
        Me.lblERErrors.Location = New System.Drawing.Point(656, 152)
        Me.lblERErrors.Name = "lblERErrors"
        Me.lblERErrors.Size = New System.Drawing.Size(40, 16)
        Me.lblERErrors.TabIndex = 160
        Me.lblERErrors.Text = "Eighth:"
        Me.lblERErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblERErrors.Visible = False
        '
        'txtERErrors
        '
        Me.txtERErrors.Location = New System.Drawing.Point(696, 152)
        Me.txtERErrors.Name = "txtERErrors"
        Me.txtERErrors.Size = New System.Drawing.Size(56, 20)
        Me.txtERErrors.TabIndex = 159
        Me.txtERErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtERErrors.Visible = False
        '
        'txtERSER
        '
        Me.txtERSER.Location = New System.Drawing.Point(760, 152)
        Me.txtERSER.Name = "txtERSER"
        Me.txtERSER.Size = New System.Drawing.Size(56, 20)
        Me.txtERSER.TabIndex = 164
        Me.txtERSER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtERSER.Visible = False
        '
        'txtQRSER
        '
        Me.txtQRSER.Location = New System.Drawing.Point(760, 128)
        Me.txtQRSER.Name = "txtQRSER"
        Me.txtQRSER.Size = New System.Drawing.Size(56, 20)
        Me.txtQRSER.TabIndex = 163
        Me.txtQRSER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtQRSER.Visible = False
        '
        'txtHRSER
        '
        Me.txtHRSER.Location = New System.Drawing.Point(760, 104)
        Me.txtHRSER.Name = "txtHRSER"
        Me.txtHRSER.Size = New System.Drawing.Size(56, 20)
        Me.txtHRSER.TabIndex = 162
        Me.txtHRSER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHRSER.Visible = False
        '
        'txtFRSER
        '
        Me.txtFRSER.Location = New System.Drawing.Point(760, 80)
        Me.txtFRSER.Name = "txtFRSER"
        Me.txtFRSER.Size = New System.Drawing.Size(56, 20)
        Me.txtFRSER.TabIndex = 161
        Me.txtFRSER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFRSER.Visible = False
        '
        'lblSER
        '
        Me.lblSER.Location = New System.Drawing.Point(768, 64)
        Me.lblSER.Name = "lblSER"
        Me.lblSER.Size = New System.Drawing.Size(32, 16)
        Me.lblSER.TabIndex = 165
        Me.lblSER.Text = "SER"
        Me.lblSER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSER.Visible = False
        '
        'cmdDisableLogging
        '
        Me.cmdDisableLogging.Location = New System.Drawing.Point(640, 32)
        Me.cmdDisableLogging.Name = "cmdDisableLogging"
        Me.cmdDisableLogging.Size = New System.Drawing.Size(112, 20)
        Me.cmdDisableLogging.TabIndex = 167
        Me.cmdDisableLogging.Text = "Disable Logging"
        '
        'cmdEnableLogging
        '
        Me.cmdEnableLogging.Location = New System.Drawing.Point(640, 8)
        Me.cmdEnableLogging.Name = "cmdEnableLogging"
        Me.cmdEnableLogging.Size = New System.Drawing.Size(112, 20)
        Me.cmdEnableLogging.TabIndex = 166
        Me.cmdEnableLogging.Text = "Enable Logging"
        '
        'lblSERRawData
        '
        Me.lblSERRawData.Location = New System.Drawing.Point(336, 423)
        Me.lblSERRawData.Name = "lblSERRawData"
        Me.lblSERRawData.Size = New System.Drawing.Size(272, 16)
        Me.lblSERRawData.TabIndex = 169
        Me.lblSERRawData.Text = "SER Logging Raw Data:"
        Me.lblSERRawData.Visible = False
        '
        'txtRawSERData
        '
        Me.txtRawSERData.Location = New System.Drawing.Point(336, 439)
        Me.txtRawSERData.Name = "txtRawSERData"
        Me.txtRawSERData.Size = New System.Drawing.Size(568, 56)
        Me.txtRawSERData.TabIndex = 168
        Me.txtRawSERData.Text = ""
        Me.txtRawSERData.Visible = False
        '
        'chkShowRawData
        '
        Me.chkShowRawData.Location = New System.Drawing.Point(760, 32)
        Me.chkShowRawData.Name = "chkShowRawData"
        Me.chkShowRawData.Size = New System.Drawing.Size(104, 24)
        Me.chkShowRawData.TabIndex = 170
        Me.chkShowRawData.Text = "Show Raw Data"
        Me.chkShowRawData.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblSERErrors
        '
        Me.lblSERErrors.Location = New System.Drawing.Point(696, 64)
        Me.lblSERErrors.Name = "lblSERErrors"
        Me.lblSERErrors.Size = New System.Drawing.Size(40, 16)
        Me.lblSERErrors.TabIndex = 171
        Me.lblSERErrors.Text = "Errors"
        Me.lblSERErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSERErrors.Visible = False
        '
        'lblEnergy
        '
        Me.lblEnergy.Location = New System.Drawing.Point(848, 64)
        Me.lblEnergy.Name = "lblEnergy"
        Me.lblEnergy.Size = New System.Drawing.Size(40, 16)
        Me.lblEnergy.TabIndex = 176
        Me.lblEnergy.Text = "Energy"
        Me.lblEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEnergy.Visible = False
        '
        'txtEREnergy
        '
        Me.txtEREnergy.Location = New System.Drawing.Point(824, 152)
        Me.txtEREnergy.Name = "txtEREnergy"
        Me.txtEREnergy.Size = New System.Drawing.Size(88, 20)
        Me.txtEREnergy.TabIndex = 175
        Me.txtEREnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEREnergy.Visible = False
        '
        'txtQREnergy
        '
        Me.txtQREnergy.Location = New System.Drawing.Point(824, 128)
        Me.txtQREnergy.Name = "txtQREnergy"
        Me.txtQREnergy.Size = New System.Drawing.Size(88, 20)
        Me.txtQREnergy.TabIndex = 174
        Me.txtQREnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtQREnergy.Visible = False
        '
        'txtHREnergy
        '
        Me.txtHREnergy.Location = New System.Drawing.Point(824, 104)
        Me.txtHREnergy.Name = "txtHREnergy"
        Me.txtHREnergy.Size = New System.Drawing.Size(88, 20)
        Me.txtHREnergy.TabIndex = 173
        Me.txtHREnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHREnergy.Visible = False
        '
        'txtFREnergy
        '
        Me.txtFREnergy.Location = New System.Drawing.Point(824, 80)
        Me.txtFREnergy.Name = "txtFREnergy"
        Me.txtFREnergy.Size = New System.Drawing.Size(88, 20)
        Me.txtFREnergy.TabIndex = 172
        Me.txtFREnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFREnergy.Visible = False
        '
        'lblRC
        '
        Me.lblRC.Location = New System.Drawing.Point(664, 176)
        Me.lblRC.Name = "lblRC"
        Me.lblRC.Size = New System.Drawing.Size(32, 16)
        Me.lblRC.TabIndex = 178
        Me.lblRC.Text = "RC:"
        Me.lblRC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRC.Visible = False
        '
        'txtRC
        '
        Me.txtRC.Location = New System.Drawing.Point(696, 176)
        Me.txtRC.Name = "txtRC"
        Me.txtRC.Size = New System.Drawing.Size(56, 20)
        Me.txtRC.TabIndex = 177
        Me.txtRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRC.Visible = False
        '
        'lblErrorFrames
        '
        Me.lblErrorFrames.Location = New System.Drawing.Point(768, 192)
        Me.lblErrorFrames.Name = "lblErrorFrames"
        Me.lblErrorFrames.Size = New System.Drawing.Size(80, 16)
        Me.lblErrorFrames.TabIndex = 180
        Me.lblErrorFrames.Text = "Error Frames:"
        Me.lblErrorFrames.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblErrorFrames.Visible = False
        '
        'txtErrorFrames
        '
        Me.txtErrorFrames.Location = New System.Drawing.Point(848, 192)
        Me.txtErrorFrames.Name = "txtErrorFrames"
        Me.txtErrorFrames.Size = New System.Drawing.Size(56, 20)
        Me.txtErrorFrames.TabIndex = 179
        Me.txtErrorFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtErrorFrames.Visible = False
        '
        'lblFER
        '
        Me.lblFER.Location = New System.Drawing.Point(768, 240)
        Me.lblFER.Name = "lblFER"
        Me.lblFER.Size = New System.Drawing.Size(80, 16)
        Me.lblFER.TabIndex = 182
        Me.lblFER.Text = "FER:"
        Me.lblFER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFER.Visible = False
        '
        'txtFER
        '
        Me.txtFER.Location = New System.Drawing.Point(848, 240)
        Me.txtFER.Name = "txtFER"
        Me.txtFER.Size = New System.Drawing.Size(56, 20)
        Me.txtFER.TabIndex = 181
        Me.txtFER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFER.Visible = False
        '
        'lblDB
        '
        Me.lblDB.Location = New System.Drawing.Point(640, 200)
        Me.lblDB.Name = "lblDB"
        Me.lblDB.Size = New System.Drawing.Size(56, 24)
        Me.lblDB.TabIndex = 184
        Me.lblDB.Text = "Decision Block:"
        Me.lblDB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDB.Visible = False
        '
        'txtDB
        '
        Me.txtDB.Location = New System.Drawing.Point(696, 200)
        Me.txtDB.Name = "txtDB"
        Me.txtDB.Size = New System.Drawing.Size(56, 20)
        Me.txtDB.TabIndex = 183
        Me.txtDB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDB.Visible = False
        '
        'GroupBoxHandoff
        '
        Me.GroupBoxHandoff.Controls.Add(Me.RadioButtonHandoffRPC)
        Me.GroupBoxHandoff.Controls.Add(Me.RadioButtonHandoffOpenLoop)
        Me.GroupBoxHandoff.Controls.Add(Me.ButtonHandoff)
        Me.GroupBoxHandoff.Controls.Add(Me.Label1)
        Me.GroupBoxHandoff.Controls.Add(Me.TextBoxHandoff)
        Me.GroupBoxHandoff.Controls.Add(Me.ComboBoxHandoff)
        Me.GroupBoxHandoff.Location = New System.Drawing.Point(328, 307)
        Me.GroupBoxHandoff.Name = "GroupBoxHandoff"
        Me.GroupBoxHandoff.Size = New System.Drawing.Size(152, 113)
        Me.GroupBoxHandoff.TabIndex = 185
        Me.GroupBoxHandoff.TabStop = False
        Me.GroupBoxHandoff.Text = "Handoff"
        '
        'RadioButtonHandoffRPC
        '
        Me.RadioButtonHandoffRPC.AutoSize = True
        Me.RadioButtonHandoffRPC.Location = New System.Drawing.Point(85, 63)
        Me.RadioButtonHandoffRPC.Name = "RadioButtonHandoffRPC"
        Me.RadioButtonHandoffRPC.Size = New System.Drawing.Size(47, 17)
        Me.RadioButtonHandoffRPC.TabIndex = 7
        Me.RadioButtonHandoffRPC.Text = "RPC"
        Me.RadioButtonHandoffRPC.UseVisualStyleBackColor = True
        '
        'RadioButtonHandoffOpenLoop
        '
        Me.RadioButtonHandoffOpenLoop.AutoSize = True
        Me.RadioButtonHandoffOpenLoop.Checked = True
        Me.RadioButtonHandoffOpenLoop.Location = New System.Drawing.Point(6, 63)
        Me.RadioButtonHandoffOpenLoop.Name = "RadioButtonHandoffOpenLoop"
        Me.RadioButtonHandoffOpenLoop.Size = New System.Drawing.Size(78, 17)
        Me.RadioButtonHandoffOpenLoop.TabIndex = 6
        Me.RadioButtonHandoffOpenLoop.TabStop = True
        Me.RadioButtonHandoffOpenLoop.Text = "Open Loop"
        Me.RadioButtonHandoffOpenLoop.UseVisualStyleBackColor = True
        '
        'ButtonHandoff
        '
        Me.ButtonHandoff.Location = New System.Drawing.Point(48, 87)
        Me.ButtonHandoff.Name = "ButtonHandoff"
        Me.ButtonHandoff.Size = New System.Drawing.Size(56, 20)
        Me.ButtonHandoff.TabIndex = 5
        Me.ButtonHandoff.Text = "Execute"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Channel:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxHandoff
        '
        Me.TextBoxHandoff.Location = New System.Drawing.Point(84, 40)
        Me.TextBoxHandoff.Name = "TextBoxHandoff"
        Me.TextBoxHandoff.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxHandoff.TabIndex = 3
        Me.TextBoxHandoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxHandoff
        '
        Me.ComboBoxHandoff.Items.AddRange(New Object() {"CDMA", "PCS", "AWS"})
        Me.ComboBoxHandoff.Location = New System.Drawing.Point(4, 15)
        Me.ComboBoxHandoff.Name = "ComboBoxHandoff"
        Me.ComboBoxHandoff.Size = New System.Drawing.Size(144, 21)
        Me.ComboBoxHandoff.TabIndex = 1
        Me.ComboBoxHandoff.Text = "Select Band"
        '
        'ButtonLoadConfig
        '
        Me.ButtonLoadConfig.Location = New System.Drawing.Point(834, 7)
        Me.ButtonLoadConfig.Name = "ButtonLoadConfig"
        Me.ButtonLoadConfig.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLoadConfig.TabIndex = 187
        Me.ButtonLoadConfig.Text = "Load Config"
        Me.ButtonLoadConfig.UseVisualStyleBackColor = True
        '
        'ButtonSaveConfig
        '
        Me.ButtonSaveConfig.Location = New System.Drawing.Point(756, 7)
        Me.ButtonSaveConfig.Name = "ButtonSaveConfig"
        Me.ButtonSaveConfig.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSaveConfig.TabIndex = 186
        Me.ButtonSaveConfig.Text = "Save Config"
        Me.ButtonSaveConfig.UseVisualStyleBackColor = True
        '
        'FormCDMA1X_FTM5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.ButtonLoadConfig)
        Me.Controls.Add(Me.ButtonSaveConfig)
        Me.Controls.Add(Me.GroupBoxHandoff)
        Me.Controls.Add(Me.lblDB)
        Me.Controls.Add(Me.txtDB)
        Me.Controls.Add(Me.txtFER)
        Me.Controls.Add(Me.txtErrorFrames)
        Me.Controls.Add(Me.txtRC)
        Me.Controls.Add(Me.txtEREnergy)
        Me.Controls.Add(Me.txtQREnergy)
        Me.Controls.Add(Me.txtHREnergy)
        Me.Controls.Add(Me.txtFREnergy)
        Me.Controls.Add(Me.txtERSER)
        Me.Controls.Add(Me.txtQRSER)
        Me.Controls.Add(Me.txtHRSER)
        Me.Controls.Add(Me.txtFRSER)
        Me.Controls.Add(Me.txtERErrors)
        Me.Controls.Add(Me.txtQRErrors)
        Me.Controls.Add(Me.txtHRErrors)
        Me.Controls.Add(Me.txtFRErrors)
        Me.Controls.Add(Me.txtTotalFrames)
        Me.Controls.Add(Me.lblFER)
        Me.Controls.Add(Me.lblErrorFrames)
        Me.Controls.Add(Me.lblRC)
        Me.Controls.Add(Me.lblEnergy)
        Me.Controls.Add(Me.lblSERErrors)
        Me.Controls.Add(Me.chkShowRawData)
        Me.Controls.Add(Me.lblSERRawData)
        Me.Controls.Add(Me.txtRawSERData)
        Me.Controls.Add(Me.cmdDisableLogging)
        Me.Controls.Add(Me.cmdEnableLogging)
        Me.Controls.Add(Me.lblSER)
        Me.Controls.Add(Me.lblERErrors)
        Me.Controls.Add(Me.lblQRErrors)
        Me.Controls.Add(Me.lblHRErrors)
        Me.Controls.Add(Me.lblFRErrors)
        Me.Controls.Add(Me.lblTotalFrames)
        Me.Controls.Add(Me.frmAssignRDCC)
        Me.Controls.Add(Me.frmAssignFDCC)
        Me.Controls.Add(Me.frmAssignRSC)
        Me.Controls.Add(Me.frmAssignFSC)
        Me.Controls.Add(Me.frmAssignRFC)
        Me.Controls.Add(Me.cmdLoopbackDCC)
        Me.Controls.Add(Me.cmdLoopbackSC)
        Me.Controls.Add(Me.cmdLoopbackFC)
        Me.Controls.Add(Me.cmdDeassignAll)
        Me.Controls.Add(Me.cmdAcquireSyncChan)
        Me.Controls.Add(Me.groupASGNFFC)
        Me.Controls.Add(Me.grpAcquirePilot)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM5"
        Me.grpAcquirePilot.ResumeLayout(False)
        Me.grpAcquirePilot.PerformLayout()
        Me.groupASGNFFC.ResumeLayout(False)
        Me.groupASGNFFC.PerformLayout()
        Me.frmAssignRFC.ResumeLayout(False)
        Me.frmAssignRFC.PerformLayout()
        Me.frmAssignFSC.ResumeLayout(False)
        Me.frmAssignFSC.PerformLayout()
        Me.frmAssignRSC.ResumeLayout(False)
        Me.frmAssignRSC.PerformLayout()
        Me.frmAssignFDCC.ResumeLayout(False)
        Me.frmAssignFDCC.PerformLayout()
        Me.frmAssignRDCC.ResumeLayout(False)
        Me.frmAssignRDCC.PerformLayout()
        Me.GroupBoxHandoff.ResumeLayout(False)
        Me.GroupBoxHandoff.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
