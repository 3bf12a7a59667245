Option Strict Off
Option Explicit On
Partial Class FormCDMA1X_4G_P2K1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public WithEvents txtElemRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents txtElemElementID As System.Windows.Forms.TextBox
    Public WithEvents optELEMHex As System.Windows.Forms.RadioButton
    Public WithEvents optELEMDec As System.Windows.Forms.RadioButton
    Public WithEvents lblDataLength As System.Windows.Forms.Label
    Public WithEvents lblELEMStatus As System.Windows.Forms.Label
    Public WithEvents lblElemData As System.Windows.Forms.Label
    Public WithEvents lblElemLength As System.Windows.Forms.Label
    Public WithEvents lblElemRecordOffset As System.Windows.Forms.Label
    Public WithEvents lblElemRecordNumber As System.Windows.Forms.Label
    Public WithEvents lblElemElementID As System.Windows.Forms.Label
    Public WithEvents frmStelemRdelem As System.Windows.Forms.GroupBox
    Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
    Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
    Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
    Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
    Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
    Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents lblFrequency2 As System.Windows.Forms.Label
    Public WithEvents lblFrequency1 As System.Windows.Forms.Label
    Public WithEvents lblAUDTNGEN As System.Windows.Forms.Label
    Public WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
    Public WithEvents cmdRestart As System.Windows.Forms.Button
    Public WithEvents frmMisc As System.Windows.Forms.GroupBox
    Public WithEvents cmdVibOff As System.Windows.Forms.Button
    Public WithEvents cmdVibOn As System.Windows.Forms.Button
    Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetAudLvl As System.Windows.Forms.Button
    Public WithEvents cmdSetAudLvl As System.Windows.Forms.Button
    Public WithEvents frmAudLvl As System.Windows.Forms.GroupBox
    Public WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
    Public WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
    Public WithEvents txtAudPath As System.Windows.Forms.TextBox
    Public WithEvents cmdSetAudPath As System.Windows.Forms.Button
    Public WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
    Public WithEvents frmAudPath As System.Windows.Forms.GroupBox
    Public WithEvents txtRQ As System.Windows.Forms.TextBox
    Public WithEvents cmdRQ As System.Windows.Forms.Button
    Public WithEvents ComboRQ As System.Windows.Forms.ComboBox
    Public WithEvents lblRQ As System.Windows.Forms.Label
    Public WithEvents frmRQ As System.Windows.Forms.GroupBox
    Public WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRdelemExecute As System.Windows.Forms.Button
    Friend WithEvents cmdStelemExecute As System.Windows.Forms.Button
    Friend WithEvents txtDataLength As System.Windows.Forms.TextBox
    Friend WithEvents txtELEMStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtElemData As System.Windows.Forms.TextBox
    Friend WithEvents txtElemLength As System.Windows.Forms.TextBox
    Friend WithEvents txtElemRecordOffset As System.Windows.Forms.TextBox
    Friend WithEvents cmdPWROFF As System.Windows.Forms.Button
    Friend WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
    Friend WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
    Friend WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
    Friend WithEvents frmFlexSwitch As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFlexSwitchFactory As System.Windows.Forms.Button
    Friend WithEvents cmdFlexSwitchCustomer As System.Windows.Forms.Button
    Friend WithEvents cmdFlexSwitchGet As System.Windows.Forms.Button
    Friend WithEvents lblFlexSwitch As System.Windows.Forms.Label
    Friend WithEvents GroupBoxBatch As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBatchInputData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchInputData As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchReturnData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchReturnData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBatch As System.Windows.Forms.Button
    Friend WithEvents LabelBatchRepeatCount As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchRepeatCount As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchData As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBatchLogging As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBatchData As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBatchAction As System.Windows.Forms.ComboBox
    Friend WithEvents cmdBPControlsAudioOff As System.Windows.Forms.Button
    Friend WithEvents cmdBPControlsAudioOn As System.Windows.Forms.Button
    Friend WithEvents cmdBPControlsPCAPOff As System.Windows.Forms.Button
    Friend WithEvents cmdBPControlsPCAPOn As System.Windows.Forms.Button
    Friend WithEvents cmdNoiseSupOff As System.Windows.Forms.Button
    Friend WithEvents cmdEchoCancelOff As System.Windows.Forms.Button
    Friend WithEvents cmdEchoCancelOn As System.Windows.Forms.Button
    Friend WithEvents cmdNoiseSupOn As System.Windows.Forms.Button
    Friend WithEvents UpDownAudLvl As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdAudLpbkVocoderDisable As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkPCAPDisable As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkCodecDisable As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkCodec As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkPCAP As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkVocoder As System.Windows.Forms.Button
    Friend WithEvents ComboVocoder As System.Windows.Forms.ComboBox
    Friend WithEvents frmINVM As System.Windows.Forms.GroupBox
    Friend WithEvents cmdINVM As System.Windows.Forms.Button
    Friend WithEvents ComboINVM As System.Windows.Forms.ComboBox
    Friend WithEvents opt3Freqs As System.Windows.Forms.RadioButton
    Friend WithEvents txtFirstLevel As System.Windows.Forms.TextBox
    Friend WithEvents txtSecondLevel As System.Windows.Forms.TextBox
    Friend WithEvents txtThirdFreq As System.Windows.Forms.TextBox
    Friend WithEvents txtThirdLevel As System.Windows.Forms.TextBox
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Line3 As System.Windows.Forms.Label
    Friend WithEvents lblFrequency3 As System.Windows.Forms.Label
    Friend WithEvents lblLevel1 As System.Windows.Forms.Label
    Friend WithEvents lblLevel2 As System.Windows.Forms.Label
    Friend WithEvents lblLevel3 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSLIDER As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSLIDERUNKNOWN As System.Windows.Forms.Button
    Friend WithEvents ButtonSLIDERNUMERIC As System.Windows.Forms.Button
    Friend WithEvents ButtonSLIDERQWERTY As System.Windows.Forms.Button
    Friend WithEvents ButtonSLIDERCLOSED As System.Windows.Forms.Button
    Friend WithEvents ButtonFLIPGet As System.Windows.Forms.Button
    Friend WithEvents frmLeds As System.Windows.Forms.GroupBox
    Friend WithEvents chkVideoLED As System.Windows.Forms.CheckBox
    Friend WithEvents chkCameraFlash As System.Windows.Forms.CheckBox
    Friend WithEvents chkGreenLed As System.Windows.Forms.CheckBox
    Friend WithEvents chkRedLed As System.Windows.Forms.CheckBox
    Friend WithEvents chkCLIDisplay As System.Windows.Forms.CheckBox
    Friend WithEvents chkMainDisplay As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeypad As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxTST_MSD As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTST_MSDDevice As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTST_MSDData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonTST_MSD As System.Windows.Forms.Button
    Friend WithEvents ComboBoxTST_MSDParameter As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTST_MSDData As System.Windows.Forms.Label
    Friend WithEvents GroupBoxGET_DISPLAY As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxGET_DISPLAYFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGET_DISPLAYYScale As System.Windows.Forms.TextBox
    Friend WithEvents LabelGET_DISPLAYYScale As System.Windows.Forms.Label
    Friend WithEvents ButtonGET_DISPLAY As System.Windows.Forms.Button
    Friend WithEvents TextBoxGET_DISPLAYXScale As System.Windows.Forms.TextBox
    Friend WithEvents LabelGET_DISPLAYXScale As System.Windows.Forms.Label
    Friend WithEvents chkTxMute As System.Windows.Forms.CheckBox
    Friend WithEvents chkRxMute As System.Windows.Forms.CheckBox
    Friend WithEvents comboAudPathInput As System.Windows.Forms.ComboBox
    Friend WithEvents lblAudPathInput As System.Windows.Forms.Label
    Friend WithEvents lblAudPathOutput As System.Windows.Forms.Label
    Friend WithEvents GroupBoxAUD_REC As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxAUD_REC As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAUD_RECStop As System.Windows.Forms.Button
    Friend WithEvents ButtonAUD_RECStart As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownAUD_REC As System.Windows.Forms.NumericUpDown
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmStelemRdelem = New System.Windows.Forms.GroupBox()
        Me.cmdRdelemExecute = New System.Windows.Forms.Button()
        Me.cmdStelemExecute = New System.Windows.Forms.Button()
        Me.txtDataLength = New System.Windows.Forms.TextBox()
        Me.txtELEMStatus = New System.Windows.Forms.TextBox()
        Me.txtElemData = New System.Windows.Forms.TextBox()
        Me.txtElemLength = New System.Windows.Forms.TextBox()
        Me.txtElemRecordOffset = New System.Windows.Forms.TextBox()
        Me.txtElemRecordNumber = New System.Windows.Forms.TextBox()
        Me.txtElemElementID = New System.Windows.Forms.TextBox()
        Me.optELEMHex = New System.Windows.Forms.RadioButton()
        Me.optELEMDec = New System.Windows.Forms.RadioButton()
        Me.lblDataLength = New System.Windows.Forms.Label()
        Me.lblELEMStatus = New System.Windows.Forms.Label()
        Me.lblElemData = New System.Windows.Forms.Label()
        Me.lblElemLength = New System.Windows.Forms.Label()
        Me.lblElemRecordOffset = New System.Windows.Forms.Label()
        Me.lblElemRecordNumber = New System.Windows.Forms.Label()
        Me.lblElemElementID = New System.Windows.Forms.Label()
        Me.frmMisc = New System.Windows.Forms.GroupBox()
        Me.cmdPWROFF = New System.Windows.Forms.Button()
        Me.cmdRestart = New System.Windows.Forms.Button()
        Me.frmFactoryByte = New System.Windows.Forms.GroupBox()
        Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button()
        Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button()
        Me.cmdFactoryByteGet = New System.Windows.Forms.Button()
        Me.frmFlexSwitch = New System.Windows.Forms.GroupBox()
        Me.cmdFlexSwitchFactory = New System.Windows.Forms.Button()
        Me.cmdFlexSwitchCustomer = New System.Windows.Forms.Button()
        Me.cmdFlexSwitchGet = New System.Windows.Forms.Button()
        Me.lblFlexSwitch = New System.Windows.Forms.Label()
        Me.GroupBoxBatch = New System.Windows.Forms.GroupBox()
        Me.LabelBatchInputData = New System.Windows.Forms.Label()
        Me.TextBoxBatchInputData = New System.Windows.Forms.TextBox()
        Me.LabelBatchReturnData = New System.Windows.Forms.Label()
        Me.TextBoxBatchReturnData = New System.Windows.Forms.TextBox()
        Me.ButtonBatch = New System.Windows.Forms.Button()
        Me.LabelBatchRepeatCount = New System.Windows.Forms.Label()
        Me.TextBoxBatchRepeatCount = New System.Windows.Forms.TextBox()
        Me.LabelBatchData = New System.Windows.Forms.Label()
        Me.ComboBoxBatchLogging = New System.Windows.Forms.ComboBox()
        Me.TextBoxBatchData = New System.Windows.Forms.TextBox()
        Me.ComboBoxBatchAction = New System.Windows.Forms.ComboBox()
        Me.frmAudCtrl = New System.Windows.Forms.GroupBox()
        Me.cmdBPControlsAudioOff = New System.Windows.Forms.Button()
        Me.cmdBPControlsAudioOn = New System.Windows.Forms.Button()
        Me.cmdBPControlsPCAPOff = New System.Windows.Forms.Button()
        Me.cmdBPControlsPCAPOn = New System.Windows.Forms.Button()
        Me.cmdNoiseSupOff = New System.Windows.Forms.Button()
        Me.cmdEchoCancelOff = New System.Windows.Forms.Button()
        Me.cmdVibOff = New System.Windows.Forms.Button()
        Me.cmdVibOn = New System.Windows.Forms.Button()
        Me.cmdEchoCancelOn = New System.Windows.Forms.Button()
        Me.cmdNoiseSupOn = New System.Windows.Forms.Button()
        Me.frmAudLvl = New System.Windows.Forms.GroupBox()
        Me.UpDownAudLvl = New System.Windows.Forms.NumericUpDown()
        Me.cmdSetAudLvl = New System.Windows.Forms.Button()
        Me.cmdGetAudLvl = New System.Windows.Forms.Button()
        Me.frmAudLpbk = New System.Windows.Forms.GroupBox()
        Me.cmdAudLpbkVocoderDisable = New System.Windows.Forms.Button()
        Me.cmdAudLpbkPCAPDisable = New System.Windows.Forms.Button()
        Me.cmdAudLpbkCodecDisable = New System.Windows.Forms.Button()
        Me.cmdAudLpbkCodec = New System.Windows.Forms.Button()
        Me.cmdAudLpbkPCAP = New System.Windows.Forms.Button()
        Me.cmdAudLpbkVocoder = New System.Windows.Forms.Button()
        Me.ComboVocoder = New System.Windows.Forms.ComboBox()
        Me.frmINVM = New System.Windows.Forms.GroupBox()
        Me.cmdINVM = New System.Windows.Forms.Button()
        Me.ComboINVM = New System.Windows.Forms.ComboBox()
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdStopGeneratingTone = New System.Windows.Forms.Button()
        Me.opt1Freq = New System.Windows.Forms.RadioButton()
        Me.opt2Freqs = New System.Windows.Forms.RadioButton()
        Me.opt3Freqs = New System.Windows.Forms.RadioButton()
        Me.txtFirstFreq = New System.Windows.Forms.TextBox()
        Me.txtFirstLevel = New System.Windows.Forms.TextBox()
        Me.txtSecondFreq = New System.Windows.Forms.TextBox()
        Me.txtSecondLevel = New System.Windows.Forms.TextBox()
        Me.txtThirdFreq = New System.Windows.Forms.TextBox()
        Me.txtThirdLevel = New System.Windows.Forms.TextBox()
        Me.cmdGenerateTone = New System.Windows.Forms.Button()
        Me.lblAUDTNGEN = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblFrequency1 = New System.Windows.Forms.Label()
        Me.lblFrequency2 = New System.Windows.Forms.Label()
        Me.lblFrequency3 = New System.Windows.Forms.Label()
        Me.lblLevel1 = New System.Windows.Forms.Label()
        Me.lblLevel2 = New System.Windows.Forms.Label()
        Me.lblLevel3 = New System.Windows.Forms.Label()
        Me.GroupBoxSLIDER = New System.Windows.Forms.GroupBox()
        Me.ButtonSLIDERUNKNOWN = New System.Windows.Forms.Button()
        Me.ButtonSLIDERNUMERIC = New System.Windows.Forms.Button()
        Me.ButtonSLIDERQWERTY = New System.Windows.Forms.Button()
        Me.ButtonSLIDERCLOSED = New System.Windows.Forms.Button()
        Me.ButtonFLIPGet = New System.Windows.Forms.Button()
        Me.frmLeds = New System.Windows.Forms.GroupBox()
        Me.chkVideoLED = New System.Windows.Forms.CheckBox()
        Me.chkCameraFlash = New System.Windows.Forms.CheckBox()
        Me.chkGreenLed = New System.Windows.Forms.CheckBox()
        Me.chkRedLed = New System.Windows.Forms.CheckBox()
        Me.chkCLIDisplay = New System.Windows.Forms.CheckBox()
        Me.chkMainDisplay = New System.Windows.Forms.CheckBox()
        Me.chkKeypad = New System.Windows.Forms.CheckBox()
        Me.frmRQ = New System.Windows.Forms.GroupBox()
        Me.txtRQ = New System.Windows.Forms.TextBox()
        Me.cmdRQ = New System.Windows.Forms.Button()
        Me.ComboRQ = New System.Windows.Forms.ComboBox()
        Me.lblRQ = New System.Windows.Forms.Label()
        Me.GroupBoxTST_MSD = New System.Windows.Forms.GroupBox()
        Me.ComboBoxTST_MSDDevice = New System.Windows.Forms.ComboBox()
        Me.TextBoxTST_MSDData = New System.Windows.Forms.TextBox()
        Me.ButtonTST_MSD = New System.Windows.Forms.Button()
        Me.ComboBoxTST_MSDParameter = New System.Windows.Forms.ComboBox()
        Me.LabelTST_MSDData = New System.Windows.Forms.Label()
        Me.GroupBoxGET_DISPLAY = New System.Windows.Forms.GroupBox()
        Me.TextBoxGET_DISPLAYFilePath = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxGET_DISPLAYYScale = New System.Windows.Forms.TextBox()
        Me.LabelGET_DISPLAYYScale = New System.Windows.Forms.Label()
        Me.ButtonGET_DISPLAY = New System.Windows.Forms.Button()
        Me.TextBoxGET_DISPLAYXScale = New System.Windows.Forms.TextBox()
        Me.LabelGET_DISPLAYXScale = New System.Windows.Forms.Label()
        Me.frmAudPath = New System.Windows.Forms.GroupBox()
        Me.chkTxMute = New System.Windows.Forms.CheckBox()
        Me.chkRxMute = New System.Windows.Forms.CheckBox()
        Me.chkRightChanMute = New System.Windows.Forms.CheckBox()
        Me.chkLeftChanMute = New System.Windows.Forms.CheckBox()
        Me.txtAudPath = New System.Windows.Forms.TextBox()
        Me.cmdSetAudPath = New System.Windows.Forms.Button()
        Me.comboAudPathInput = New System.Windows.Forms.ComboBox()
        Me.comboAudPathOutput = New System.Windows.Forms.ComboBox()
        Me.lblAudPathInput = New System.Windows.Forms.Label()
        Me.lblAudPathOutput = New System.Windows.Forms.Label()
        Me.GroupBoxAUD_REC = New System.Windows.Forms.GroupBox()
        Me.TextBoxAUD_REC = New System.Windows.Forms.TextBox()
        Me.ButtonAUD_RECStop = New System.Windows.Forms.Button()
        Me.ButtonAUD_RECStart = New System.Windows.Forms.Button()
        Me.NumericUpDownAUD_REC = New System.Windows.Forms.NumericUpDown()
        Me.frmStelemRdelem.SuspendLayout()
        Me.frmMisc.SuspendLayout()
        Me.frmFactoryByte.SuspendLayout()
        Me.frmFlexSwitch.SuspendLayout()
        Me.GroupBoxBatch.SuspendLayout()
        Me.frmAudCtrl.SuspendLayout()
        Me.frmAudLvl.SuspendLayout()
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmAudLpbk.SuspendLayout()
        Me.frmINVM.SuspendLayout()
        Me.frmAUDTNGEN.SuspendLayout()
        Me.GroupBoxSLIDER.SuspendLayout()
        Me.frmLeds.SuspendLayout()
        Me.frmRQ.SuspendLayout()
        Me.GroupBoxTST_MSD.SuspendLayout()
        Me.GroupBoxGET_DISPLAY.SuspendLayout()
        Me.frmAudPath.SuspendLayout()
        Me.GroupBoxAUD_REC.SuspendLayout()
        CType(Me.NumericUpDownAUD_REC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmStelemRdelem
        '
        Me.frmStelemRdelem.BackColor = System.Drawing.SystemColors.Control
        Me.frmStelemRdelem.Controls.Add(Me.cmdRdelemExecute)
        Me.frmStelemRdelem.Controls.Add(Me.cmdStelemExecute)
        Me.frmStelemRdelem.Controls.Add(Me.txtDataLength)
        Me.frmStelemRdelem.Controls.Add(Me.txtELEMStatus)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemData)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemLength)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemRecordOffset)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemRecordNumber)
        Me.frmStelemRdelem.Controls.Add(Me.txtElemElementID)
        Me.frmStelemRdelem.Controls.Add(Me.optELEMHex)
        Me.frmStelemRdelem.Controls.Add(Me.optELEMDec)
        Me.frmStelemRdelem.Controls.Add(Me.lblDataLength)
        Me.frmStelemRdelem.Controls.Add(Me.lblELEMStatus)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemData)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemLength)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemRecordOffset)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemRecordNumber)
        Me.frmStelemRdelem.Controls.Add(Me.lblElemElementID)
        Me.frmStelemRdelem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStelemRdelem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStelemRdelem.Location = New System.Drawing.Point(2, 3)
        Me.frmStelemRdelem.Name = "frmStelemRdelem"
        Me.frmStelemRdelem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStelemRdelem.Size = New System.Drawing.Size(297, 145)
        Me.frmStelemRdelem.TabIndex = 145
        Me.frmStelemRdelem.TabStop = False
        Me.frmStelemRdelem.Text = "STELEM / RDELEM"
        '
        'cmdRdelemExecute
        '
        Me.cmdRdelemExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRdelemExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRdelemExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRdelemExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRdelemExecute.Location = New System.Drawing.Point(208, 35)
        Me.cmdRdelemExecute.Name = "cmdRdelemExecute"
        Me.cmdRdelemExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRdelemExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdRdelemExecute.TabIndex = 146
        Me.cmdRdelemExecute.Text = "RDELEM"
        Me.cmdRdelemExecute.UseVisualStyleBackColor = False
        '
        'cmdStelemExecute
        '
        Me.cmdStelemExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStelemExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStelemExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStelemExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStelemExecute.Location = New System.Drawing.Point(208, 16)
        Me.cmdStelemExecute.Name = "cmdStelemExecute"
        Me.cmdStelemExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStelemExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdStelemExecute.TabIndex = 147
        Me.cmdStelemExecute.Text = "STELEM"
        Me.cmdStelemExecute.UseVisualStyleBackColor = False
        '
        'txtDataLength
        '
        Me.txtDataLength.AcceptsReturn = True
        Me.txtDataLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDataLength.Enabled = False
        Me.txtDataLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDataLength.Location = New System.Drawing.Point(260, 80)
        Me.txtDataLength.MaxLength = 0
        Me.txtDataLength.Name = "txtDataLength"
        Me.txtDataLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDataLength.Size = New System.Drawing.Size(33, 20)
        Me.txtDataLength.TabIndex = 156
        Me.txtDataLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtELEMStatus
        '
        Me.txtELEMStatus.AcceptsReturn = True
        Me.txtELEMStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtELEMStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtELEMStatus.Enabled = False
        Me.txtELEMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtELEMStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtELEMStatus.Location = New System.Drawing.Point(264, 61)
        Me.txtELEMStatus.MaxLength = 0
        Me.txtELEMStatus.Name = "txtELEMStatus"
        Me.txtELEMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtELEMStatus.Size = New System.Drawing.Size(25, 20)
        Me.txtELEMStatus.TabIndex = 155
        Me.txtELEMStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemData
        '
        Me.txtElemData.AcceptsReturn = True
        Me.txtElemData.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemData.Location = New System.Drawing.Point(72, 107)
        Me.txtElemData.MaxLength = 0
        Me.txtElemData.Multiline = True
        Me.txtElemData.Name = "txtElemData"
        Me.txtElemData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtElemData.Size = New System.Drawing.Size(209, 35)
        Me.txtElemData.TabIndex = 154
        Me.txtElemData.WordWrap = False
        '
        'txtElemLength
        '
        Me.txtElemLength.AcceptsReturn = True
        Me.txtElemLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemLength.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemLength.Location = New System.Drawing.Point(72, 78)
        Me.txtElemLength.MaxLength = 4
        Me.txtElemLength.Name = "txtElemLength"
        Me.txtElemLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemLength.Size = New System.Drawing.Size(41, 20)
        Me.txtElemLength.TabIndex = 153
        Me.txtElemLength.Text = "0000"
        Me.txtElemLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemRecordOffset
        '
        Me.txtElemRecordOffset.AcceptsReturn = True
        Me.txtElemRecordOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemRecordOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemRecordOffset.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemRecordOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemRecordOffset.Location = New System.Drawing.Point(72, 57)
        Me.txtElemRecordOffset.MaxLength = 4
        Me.txtElemRecordOffset.Name = "txtElemRecordOffset"
        Me.txtElemRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemRecordOffset.Size = New System.Drawing.Size(41, 20)
        Me.txtElemRecordOffset.TabIndex = 152
        Me.txtElemRecordOffset.Text = "0000"
        Me.txtElemRecordOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemRecordNumber
        '
        Me.txtElemRecordNumber.AcceptsReturn = True
        Me.txtElemRecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemRecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemRecordNumber.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemRecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemRecordNumber.Location = New System.Drawing.Point(72, 36)
        Me.txtElemRecordNumber.MaxLength = 4
        Me.txtElemRecordNumber.Name = "txtElemRecordNumber"
        Me.txtElemRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemRecordNumber.Size = New System.Drawing.Size(41, 20)
        Me.txtElemRecordNumber.TabIndex = 151
        Me.txtElemRecordNumber.Text = "0000"
        Me.txtElemRecordNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtElemElementID
        '
        Me.txtElemElementID.AcceptsReturn = True
        Me.txtElemElementID.BackColor = System.Drawing.SystemColors.Window
        Me.txtElemElementID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElemElementID.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemElementID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElemElementID.Location = New System.Drawing.Point(72, 15)
        Me.txtElemElementID.MaxLength = 4
        Me.txtElemElementID.Name = "txtElemElementID"
        Me.txtElemElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElemElementID.Size = New System.Drawing.Size(41, 20)
        Me.txtElemElementID.TabIndex = 150
        Me.txtElemElementID.Text = "0000"
        Me.txtElemElementID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optELEMHex
        '
        Me.optELEMHex.BackColor = System.Drawing.SystemColors.Control
        Me.optELEMHex.Checked = True
        Me.optELEMHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optELEMHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optELEMHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optELEMHex.Location = New System.Drawing.Point(128, 16)
        Me.optELEMHex.Name = "optELEMHex"
        Me.optELEMHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optELEMHex.Size = New System.Drawing.Size(89, 17)
        Me.optELEMHex.TabIndex = 149
        Me.optELEMHex.TabStop = True
        Me.optELEMHex.Text = "Hex Entries"
        Me.optELEMHex.UseVisualStyleBackColor = False
        '
        'optELEMDec
        '
        Me.optELEMDec.BackColor = System.Drawing.SystemColors.Control
        Me.optELEMDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.optELEMDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optELEMDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optELEMDec.Location = New System.Drawing.Point(128, 32)
        Me.optELEMDec.Name = "optELEMDec"
        Me.optELEMDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optELEMDec.Size = New System.Drawing.Size(89, 17)
        Me.optELEMDec.TabIndex = 148
        Me.optELEMDec.TabStop = True
        Me.optELEMDec.Text = "Dec Entries"
        Me.optELEMDec.UseVisualStyleBackColor = False
        '
        'lblDataLength
        '
        Me.lblDataLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataLength.Location = New System.Drawing.Point(144, 80)
        Me.lblDataLength.Name = "lblDataLength"
        Me.lblDataLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataLength.Size = New System.Drawing.Size(117, 17)
        Me.lblDataLength.TabIndex = 163
        Me.lblDataLength.Text = "RDELEM Data Length:"
        '
        'lblELEMStatus
        '
        Me.lblELEMStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblELEMStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblELEMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblELEMStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblELEMStatus.Location = New System.Drawing.Point(192, 61)
        Me.lblELEMStatus.Name = "lblELEMStatus"
        Me.lblELEMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblELEMStatus.Size = New System.Drawing.Size(68, 17)
        Me.lblELEMStatus.TabIndex = 162
        Me.lblELEMStatus.Text = "Status (Hex):"
        Me.lblELEMStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemData
        '
        Me.lblElemData.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemData.Location = New System.Drawing.Point(8, 110)
        Me.lblElemData.Name = "lblElemData"
        Me.lblElemData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemData.Size = New System.Drawing.Size(55, 27)
        Me.lblElemData.TabIndex = 161
        Me.lblElemData.Text = "Data:   (Hex Only)"
        Me.lblElemData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemLength
        '
        Me.lblElemLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemLength.Location = New System.Drawing.Point(8, 81)
        Me.lblElemLength.Name = "lblElemLength"
        Me.lblElemLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemLength.Size = New System.Drawing.Size(59, 19)
        Me.lblElemLength.TabIndex = 160
        Me.lblElemLength.Text = "Length:"
        Me.lblElemLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemRecordOffset
        '
        Me.lblElemRecordOffset.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemRecordOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemRecordOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemRecordOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemRecordOffset.Location = New System.Drawing.Point(8, 60)
        Me.lblElemRecordOffset.Name = "lblElemRecordOffset"
        Me.lblElemRecordOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemRecordOffset.Size = New System.Drawing.Size(55, 19)
        Me.lblElemRecordOffset.TabIndex = 159
        Me.lblElemRecordOffset.Text = "Offset:"
        Me.lblElemRecordOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemRecordNumber
        '
        Me.lblElemRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemRecordNumber.Location = New System.Drawing.Point(8, 39)
        Me.lblElemRecordNumber.Name = "lblElemRecordNumber"
        Me.lblElemRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemRecordNumber.Size = New System.Drawing.Size(55, 19)
        Me.lblElemRecordNumber.TabIndex = 158
        Me.lblElemRecordNumber.Text = "Record #:"
        Me.lblElemRecordNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElemElementID
        '
        Me.lblElemElementID.BackColor = System.Drawing.SystemColors.Control
        Me.lblElemElementID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElemElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemElementID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElemElementID.Location = New System.Drawing.Point(8, 18)
        Me.lblElemElementID.Name = "lblElemElementID"
        Me.lblElemElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElemElementID.Size = New System.Drawing.Size(62, 19)
        Me.lblElemElementID.TabIndex = 157
        Me.lblElemElementID.Text = "Element ID:"
        Me.lblElemElementID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmMisc
        '
        Me.frmMisc.BackColor = System.Drawing.SystemColors.Control
        Me.frmMisc.Controls.Add(Me.cmdPWROFF)
        Me.frmMisc.Controls.Add(Me.cmdRestart)
        Me.frmMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMisc.Location = New System.Drawing.Point(390, 3)
        Me.frmMisc.Name = "frmMisc"
        Me.frmMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMisc.Size = New System.Drawing.Size(81, 69)
        Me.frmMisc.TabIndex = 114
        Me.frmMisc.TabStop = False
        Me.frmMisc.Text = "Misc"
        '
        'cmdPWROFF
        '
        Me.cmdPWROFF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPWROFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPWROFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPWROFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPWROFF.Location = New System.Drawing.Point(8, 37)
        Me.cmdPWROFF.Name = "cmdPWROFF"
        Me.cmdPWROFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPWROFF.Size = New System.Drawing.Size(65, 21)
        Me.cmdPWROFF.TabIndex = 136
        Me.cmdPWROFF.Text = "PWR OFF"
        Me.cmdPWROFF.UseVisualStyleBackColor = False
        '
        'cmdRestart
        '
        Me.cmdRestart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRestart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRestart.Location = New System.Drawing.Point(8, 17)
        Me.cmdRestart.Name = "cmdRestart"
        Me.cmdRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRestart.Size = New System.Drawing.Size(65, 19)
        Me.cmdRestart.TabIndex = 115
        Me.cmdRestart.Text = "RESTART"
        Me.cmdRestart.UseVisualStyleBackColor = False
        '
        'frmFactoryByte
        '
        Me.frmFactoryByte.BackColor = System.Drawing.SystemColors.Control
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
        Me.frmFactoryByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFactoryByte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFactoryByte.Location = New System.Drawing.Point(302, 3)
        Me.frmFactoryByte.Name = "frmFactoryByte"
        Me.frmFactoryByte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFactoryByte.Size = New System.Drawing.Size(84, 72)
        Me.frmFactoryByte.TabIndex = 146
        Me.frmFactoryByte.TabStop = False
        Me.frmFactoryByte.Text = "Factory Byte"
        '
        'cmdFactoryByteSetOut
        '
        Me.cmdFactoryByteSetOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFactoryByteSetOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFactoryByteSetOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFactoryByteSetOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFactoryByteSetOut.Location = New System.Drawing.Point(8, 50)
        Me.cmdFactoryByteSetOut.Name = "cmdFactoryByteSetOut"
        Me.cmdFactoryByteSetOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFactoryByteSetOut.Size = New System.Drawing.Size(65, 19)
        Me.cmdFactoryByteSetOut.TabIndex = 13
        Me.cmdFactoryByteSetOut.Text = "Out"
        Me.cmdFactoryByteSetOut.UseVisualStyleBackColor = False
        '
        'cmdFactoryByteSetIn
        '
        Me.cmdFactoryByteSetIn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFactoryByteSetIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFactoryByteSetIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFactoryByteSetIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFactoryByteSetIn.Location = New System.Drawing.Point(8, 32)
        Me.cmdFactoryByteSetIn.Name = "cmdFactoryByteSetIn"
        Me.cmdFactoryByteSetIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFactoryByteSetIn.Size = New System.Drawing.Size(65, 19)
        Me.cmdFactoryByteSetIn.TabIndex = 14
        Me.cmdFactoryByteSetIn.Text = "In"
        Me.cmdFactoryByteSetIn.UseVisualStyleBackColor = False
        '
        'cmdFactoryByteGet
        '
        Me.cmdFactoryByteGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFactoryByteGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFactoryByteGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFactoryByteGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFactoryByteGet.Location = New System.Drawing.Point(8, 14)
        Me.cmdFactoryByteGet.Name = "cmdFactoryByteGet"
        Me.cmdFactoryByteGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFactoryByteGet.Size = New System.Drawing.Size(65, 19)
        Me.cmdFactoryByteGet.TabIndex = 15
        Me.cmdFactoryByteGet.Text = "Get"
        Me.cmdFactoryByteGet.UseVisualStyleBackColor = False
        '
        'frmFlexSwitch
        '
        Me.frmFlexSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchFactory)
        Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchCustomer)
        Me.frmFlexSwitch.Controls.Add(Me.cmdFlexSwitchGet)
        Me.frmFlexSwitch.Controls.Add(Me.lblFlexSwitch)
        Me.frmFlexSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFlexSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFlexSwitch.Location = New System.Drawing.Point(2, 154)
        Me.frmFlexSwitch.Name = "frmFlexSwitch"
        Me.frmFlexSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFlexSwitch.Size = New System.Drawing.Size(96, 148)
        Me.frmFlexSwitch.TabIndex = 147
        Me.frmFlexSwitch.TabStop = False
        Me.frmFlexSwitch.Text = "Flex Switch"
        '
        'cmdFlexSwitchFactory
        '
        Me.cmdFlexSwitchFactory.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFlexSwitchFactory.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFlexSwitchFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFlexSwitchFactory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFlexSwitchFactory.Location = New System.Drawing.Point(8, 121)
        Me.cmdFlexSwitchFactory.Name = "cmdFlexSwitchFactory"
        Me.cmdFlexSwitchFactory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFlexSwitchFactory.Size = New System.Drawing.Size(73, 19)
        Me.cmdFlexSwitchFactory.TabIndex = 3
        Me.cmdFlexSwitchFactory.Text = "Factory"
        Me.cmdFlexSwitchFactory.UseVisualStyleBackColor = False
        '
        'cmdFlexSwitchCustomer
        '
        Me.cmdFlexSwitchCustomer.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFlexSwitchCustomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFlexSwitchCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFlexSwitchCustomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFlexSwitchCustomer.Location = New System.Drawing.Point(8, 103)
        Me.cmdFlexSwitchCustomer.Name = "cmdFlexSwitchCustomer"
        Me.cmdFlexSwitchCustomer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFlexSwitchCustomer.Size = New System.Drawing.Size(73, 19)
        Me.cmdFlexSwitchCustomer.TabIndex = 2
        Me.cmdFlexSwitchCustomer.Text = "Customer"
        Me.cmdFlexSwitchCustomer.UseVisualStyleBackColor = False
        '
        'cmdFlexSwitchGet
        '
        Me.cmdFlexSwitchGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFlexSwitchGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFlexSwitchGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFlexSwitchGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFlexSwitchGet.Location = New System.Drawing.Point(8, 85)
        Me.cmdFlexSwitchGet.Name = "cmdFlexSwitchGet"
        Me.cmdFlexSwitchGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFlexSwitchGet.Size = New System.Drawing.Size(73, 19)
        Me.cmdFlexSwitchGet.TabIndex = 1
        Me.cmdFlexSwitchGet.Text = "Get Status"
        Me.cmdFlexSwitchGet.UseVisualStyleBackColor = False
        '
        'lblFlexSwitch
        '
        Me.lblFlexSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlexSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlexSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlexSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlexSwitch.Location = New System.Drawing.Point(8, 16)
        Me.lblFlexSwitch.Name = "lblFlexSwitch"
        Me.lblFlexSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlexSwitch.Size = New System.Drawing.Size(72, 72)
        Me.lblFlexSwitch.TabIndex = 4
        Me.lblFlexSwitch.Text = "A power cycle may be required after this command to activate new flex chosen."
        '
        'GroupBoxBatch
        '
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.ButtonBatch)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchLogging)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchAction)
        Me.GroupBoxBatch.Location = New System.Drawing.Point(104, 158)
        Me.GroupBoxBatch.Name = "GroupBoxBatch"
        Me.GroupBoxBatch.Size = New System.Drawing.Size(320, 144)
        Me.GroupBoxBatch.TabIndex = 148
        Me.GroupBoxBatch.TabStop = False
        Me.GroupBoxBatch.Text = "BATCH"
        '
        'LabelBatchInputData
        '
        Me.LabelBatchInputData.Location = New System.Drawing.Point(176, 8)
        Me.LabelBatchInputData.Name = "LabelBatchInputData"
        Me.LabelBatchInputData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchInputData.TabIndex = 10
        Me.LabelBatchInputData.Text = "Input Data:"
        '
        'TextBoxBatchInputData
        '
        Me.TextBoxBatchInputData.Location = New System.Drawing.Point(176, 23)
        Me.TextBoxBatchInputData.Multiline = True
        Me.TextBoxBatchInputData.Name = "TextBoxBatchInputData"
        Me.TextBoxBatchInputData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchInputData.Size = New System.Drawing.Size(136, 32)
        Me.TextBoxBatchInputData.TabIndex = 9
        '
        'LabelBatchReturnData
        '
        Me.LabelBatchReturnData.Enabled = False
        Me.LabelBatchReturnData.Location = New System.Drawing.Point(176, 80)
        Me.LabelBatchReturnData.Name = "LabelBatchReturnData"
        Me.LabelBatchReturnData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchReturnData.TabIndex = 8
        Me.LabelBatchReturnData.Text = "Return Data:"
        '
        'TextBoxBatchReturnData
        '
        Me.TextBoxBatchReturnData.Enabled = False
        Me.TextBoxBatchReturnData.Location = New System.Drawing.Point(176, 95)
        Me.TextBoxBatchReturnData.Multiline = True
        Me.TextBoxBatchReturnData.Name = "TextBoxBatchReturnData"
        Me.TextBoxBatchReturnData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchReturnData.Size = New System.Drawing.Size(136, 41)
        Me.TextBoxBatchReturnData.TabIndex = 7
        '
        'ButtonBatch
        '
        Me.ButtonBatch.Location = New System.Drawing.Point(202, 60)
        Me.ButtonBatch.Name = "ButtonBatch"
        Me.ButtonBatch.Size = New System.Drawing.Size(75, 20)
        Me.ButtonBatch.TabIndex = 6
        Me.ButtonBatch.Text = "Execute"
        '
        'LabelBatchRepeatCount
        '
        Me.LabelBatchRepeatCount.Enabled = False
        Me.LabelBatchRepeatCount.Location = New System.Drawing.Point(32, 72)
        Me.LabelBatchRepeatCount.Name = "LabelBatchRepeatCount"
        Me.LabelBatchRepeatCount.Size = New System.Drawing.Size(80, 16)
        Me.LabelBatchRepeatCount.TabIndex = 5
        Me.LabelBatchRepeatCount.Text = "Repeat Count:"
        '
        'TextBoxBatchRepeatCount
        '
        Me.TextBoxBatchRepeatCount.Enabled = False
        Me.TextBoxBatchRepeatCount.Location = New System.Drawing.Point(112, 72)
        Me.TextBoxBatchRepeatCount.Name = "TextBoxBatchRepeatCount"
        Me.TextBoxBatchRepeatCount.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxBatchRepeatCount.TabIndex = 4
        Me.TextBoxBatchRepeatCount.Text = "1"
        Me.TextBoxBatchRepeatCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBatchData
        '
        Me.LabelBatchData.Enabled = False
        Me.LabelBatchData.Location = New System.Drawing.Point(8, 96)
        Me.LabelBatchData.Name = "LabelBatchData"
        Me.LabelBatchData.Size = New System.Drawing.Size(176, 16)
        Me.LabelBatchData.TabIndex = 3
        Me.LabelBatchData.Text = "Path and Filename:"
        '
        'ComboBoxBatchLogging
        '
        Me.ComboBoxBatchLogging.Enabled = False
        Me.ComboBoxBatchLogging.Items.AddRange(New Object() {"0000 - No Logging", "0001 - Log Responses", "0002 - Log Errors", "0004 - Log Commands"})
        Me.ComboBoxBatchLogging.Location = New System.Drawing.Point(8, 48)
        Me.ComboBoxBatchLogging.Name = "ComboBoxBatchLogging"
        Me.ComboBoxBatchLogging.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxBatchLogging.TabIndex = 2
        Me.ComboBoxBatchLogging.Text = "Select Logging"
        '
        'TextBoxBatchData
        '
        Me.TextBoxBatchData.Enabled = False
        Me.TextBoxBatchData.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxBatchData.Name = "TextBoxBatchData"
        Me.TextBoxBatchData.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxBatchData.TabIndex = 1
        '
        'ComboBoxBatchAction
        '
        Me.ComboBoxBatchAction.Items.AddRange(New Object() {"0000 - Start Batch File", "0001 - Stop Current Batch", "0002 - Get Current Batch State", "0003 - Set for Auto Run", "0004 - Clear Auto Run File ", "0005 - Execute Auto Run"})
        Me.ComboBoxBatchAction.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxBatchAction.Name = "ComboBoxBatchAction"
        Me.ComboBoxBatchAction.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxBatchAction.TabIndex = 0
        Me.ComboBoxBatchAction.Text = "Select Action"
        '
        'frmAudCtrl
        '
        Me.frmAudCtrl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsAudioOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsAudioOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsPCAPOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdBPControlsPCAPOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOn)
        Me.frmAudCtrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudCtrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudCtrl.Location = New System.Drawing.Point(2, 308)
        Me.frmAudCtrl.Name = "frmAudCtrl"
        Me.frmAudCtrl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudCtrl.Size = New System.Drawing.Size(192, 184)
        Me.frmAudCtrl.TabIndex = 149
        Me.frmAudCtrl.TabStop = False
        Me.frmAudCtrl.Text = "AUD_CTRL"
        '
        'cmdBPControlsAudioOff
        '
        Me.cmdBPControlsAudioOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBPControlsAudioOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBPControlsAudioOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBPControlsAudioOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBPControlsAudioOff.Location = New System.Drawing.Point(88, 34)
        Me.cmdBPControlsAudioOff.Name = "cmdBPControlsAudioOff"
        Me.cmdBPControlsAudioOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBPControlsAudioOff.Size = New System.Drawing.Size(96, 19)
        Me.cmdBPControlsAudioOff.TabIndex = 127
        Me.cmdBPControlsAudioOff.Text = "BP ctrl Audio Off"
        Me.cmdBPControlsAudioOff.UseVisualStyleBackColor = False
        '
        'cmdBPControlsAudioOn
        '
        Me.cmdBPControlsAudioOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBPControlsAudioOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBPControlsAudioOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBPControlsAudioOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBPControlsAudioOn.Location = New System.Drawing.Point(88, 16)
        Me.cmdBPControlsAudioOn.Name = "cmdBPControlsAudioOn"
        Me.cmdBPControlsAudioOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBPControlsAudioOn.Size = New System.Drawing.Size(96, 19)
        Me.cmdBPControlsAudioOn.TabIndex = 126
        Me.cmdBPControlsAudioOn.Text = "BP ctrl Audio On"
        Me.cmdBPControlsAudioOn.UseVisualStyleBackColor = False
        '
        'cmdBPControlsPCAPOff
        '
        Me.cmdBPControlsPCAPOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBPControlsPCAPOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBPControlsPCAPOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBPControlsPCAPOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBPControlsPCAPOff.Location = New System.Drawing.Point(11, 154)
        Me.cmdBPControlsPCAPOff.Name = "cmdBPControlsPCAPOff"
        Me.cmdBPControlsPCAPOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBPControlsPCAPOff.Size = New System.Drawing.Size(96, 19)
        Me.cmdBPControlsPCAPOff.TabIndex = 125
        Me.cmdBPControlsPCAPOff.Text = "BP ctrl PCAP Off"
        Me.cmdBPControlsPCAPOff.UseVisualStyleBackColor = False
        '
        'cmdBPControlsPCAPOn
        '
        Me.cmdBPControlsPCAPOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBPControlsPCAPOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBPControlsPCAPOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBPControlsPCAPOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBPControlsPCAPOn.Location = New System.Drawing.Point(11, 136)
        Me.cmdBPControlsPCAPOn.Name = "cmdBPControlsPCAPOn"
        Me.cmdBPControlsPCAPOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBPControlsPCAPOn.Size = New System.Drawing.Size(96, 19)
        Me.cmdBPControlsPCAPOn.TabIndex = 124
        Me.cmdBPControlsPCAPOn.Text = "BP ctrl PCAP On"
        Me.cmdBPControlsPCAPOn.UseVisualStyleBackColor = False
        '
        'cmdNoiseSupOff
        '
        Me.cmdNoiseSupOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNoiseSupOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNoiseSupOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNoiseSupOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNoiseSupOff.Location = New System.Drawing.Point(10, 114)
        Me.cmdNoiseSupOff.Name = "cmdNoiseSupOff"
        Me.cmdNoiseSupOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNoiseSupOff.Size = New System.Drawing.Size(89, 19)
        Me.cmdNoiseSupOff.TabIndex = 118
        Me.cmdNoiseSupOff.Text = "Noise Sup. OFF"
        Me.cmdNoiseSupOff.UseVisualStyleBackColor = False
        '
        'cmdEchoCancelOff
        '
        Me.cmdEchoCancelOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEchoCancelOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEchoCancelOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEchoCancelOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEchoCancelOff.Location = New System.Drawing.Point(10, 74)
        Me.cmdEchoCancelOff.Name = "cmdEchoCancelOff"
        Me.cmdEchoCancelOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEchoCancelOff.Size = New System.Drawing.Size(85, 19)
        Me.cmdEchoCancelOff.TabIndex = 120
        Me.cmdEchoCancelOff.Text = "Echo Cncl OFF"
        Me.cmdEchoCancelOff.UseVisualStyleBackColor = False
        '
        'cmdVibOff
        '
        Me.cmdVibOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOff.Location = New System.Drawing.Point(10, 34)
        Me.cmdVibOff.Name = "cmdVibOff"
        Me.cmdVibOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOff.Size = New System.Drawing.Size(67, 19)
        Me.cmdVibOff.TabIndex = 122
        Me.cmdVibOff.Text = "Vib OFF"
        Me.cmdVibOff.UseVisualStyleBackColor = False
        '
        'cmdVibOn
        '
        Me.cmdVibOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOn.Location = New System.Drawing.Point(10, 16)
        Me.cmdVibOn.Name = "cmdVibOn"
        Me.cmdVibOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOn.Size = New System.Drawing.Size(67, 19)
        Me.cmdVibOn.TabIndex = 123
        Me.cmdVibOn.Text = "Vib ON"
        Me.cmdVibOn.UseVisualStyleBackColor = False
        '
        'cmdEchoCancelOn
        '
        Me.cmdEchoCancelOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEchoCancelOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEchoCancelOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEchoCancelOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEchoCancelOn.Location = New System.Drawing.Point(10, 56)
        Me.cmdEchoCancelOn.Name = "cmdEchoCancelOn"
        Me.cmdEchoCancelOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEchoCancelOn.Size = New System.Drawing.Size(85, 19)
        Me.cmdEchoCancelOn.TabIndex = 121
        Me.cmdEchoCancelOn.Text = "Echo Cncl ON"
        Me.cmdEchoCancelOn.UseVisualStyleBackColor = False
        '
        'cmdNoiseSupOn
        '
        Me.cmdNoiseSupOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNoiseSupOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNoiseSupOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNoiseSupOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNoiseSupOn.Location = New System.Drawing.Point(10, 96)
        Me.cmdNoiseSupOn.Name = "cmdNoiseSupOn"
        Me.cmdNoiseSupOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNoiseSupOn.Size = New System.Drawing.Size(89, 19)
        Me.cmdNoiseSupOn.TabIndex = 119
        Me.cmdNoiseSupOn.Text = "Noise Sup. ON"
        Me.cmdNoiseSupOn.UseVisualStyleBackColor = False
        '
        'frmAudLvl
        '
        Me.frmAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudLvl.Controls.Add(Me.UpDownAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdSetAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdGetAudLvl)
        Me.frmAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudLvl.Location = New System.Drawing.Point(200, 303)
        Me.frmAudLvl.Name = "frmAudLvl"
        Me.frmAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudLvl.Size = New System.Drawing.Size(152, 40)
        Me.frmAudLvl.TabIndex = 150
        Me.frmAudLvl.TabStop = False
        Me.frmAudLvl.Text = "AUD_LVL"
        '
        'UpDownAudLvl
        '
        Me.UpDownAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownAudLvl.Location = New System.Drawing.Point(8, 16)
        Me.UpDownAudLvl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.UpDownAudLvl.Name = "UpDownAudLvl"
        Me.UpDownAudLvl.Size = New System.Drawing.Size(40, 20)
        Me.UpDownAudLvl.TabIndex = 112
        Me.UpDownAudLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownAudLvl.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cmdSetAudLvl
        '
        Me.cmdSetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudLvl.Location = New System.Drawing.Point(56, 12)
        Me.cmdSetAudLvl.Name = "cmdSetAudLvl"
        Me.cmdSetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudLvl.Size = New System.Drawing.Size(35, 21)
        Me.cmdSetAudLvl.TabIndex = 109
        Me.cmdSetAudLvl.Text = "Set"
        Me.cmdSetAudLvl.UseVisualStyleBackColor = False
        '
        'cmdGetAudLvl
        '
        Me.cmdGetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetAudLvl.Location = New System.Drawing.Point(91, 12)
        Me.cmdGetAudLvl.Name = "cmdGetAudLvl"
        Me.cmdGetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetAudLvl.Size = New System.Drawing.Size(35, 21)
        Me.cmdGetAudLvl.TabIndex = 108
        Me.cmdGetAudLvl.Text = "Get"
        Me.cmdGetAudLvl.UseVisualStyleBackColor = False
        '
        'frmAudLpbk
        '
        Me.frmAudLpbk.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkVocoderDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkPCAPDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkCodecDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkCodec)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkPCAP)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkVocoder)
        Me.frmAudLpbk.Controls.Add(Me.ComboVocoder)
        Me.frmAudLpbk.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudLpbk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudLpbk.Location = New System.Drawing.Point(357, 308)
        Me.frmAudLpbk.Name = "frmAudLpbk"
        Me.frmAudLpbk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudLpbk.Size = New System.Drawing.Size(106, 177)
        Me.frmAudLpbk.TabIndex = 151
        Me.frmAudLpbk.TabStop = False
        Me.frmAudLpbk.Text = "AUD_LPB"
        '
        'cmdAudLpbkVocoderDisable
        '
        Me.cmdAudLpbkVocoderDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkVocoderDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkVocoderDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkVocoderDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkVocoderDisable.Location = New System.Drawing.Point(8, 126)
        Me.cmdAudLpbkVocoderDisable.Name = "cmdAudLpbkVocoderDisable"
        Me.cmdAudLpbkVocoderDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkVocoderDisable.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkVocoderDisable.TabIndex = 101
        Me.cmdAudLpbkVocoderDisable.Text = "Disable"
        Me.cmdAudLpbkVocoderDisable.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkPCAPDisable
        '
        Me.cmdAudLpbkPCAPDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkPCAPDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkPCAPDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkPCAPDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkPCAPDisable.Location = New System.Drawing.Point(8, 78)
        Me.cmdAudLpbkPCAPDisable.Name = "cmdAudLpbkPCAPDisable"
        Me.cmdAudLpbkPCAPDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkPCAPDisable.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkPCAPDisable.TabIndex = 103
        Me.cmdAudLpbkPCAPDisable.Text = "Disable"
        Me.cmdAudLpbkPCAPDisable.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkCodecDisable
        '
        Me.cmdAudLpbkCodecDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkCodecDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkCodecDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkCodecDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkCodecDisable.Location = New System.Drawing.Point(8, 34)
        Me.cmdAudLpbkCodecDisable.Name = "cmdAudLpbkCodecDisable"
        Me.cmdAudLpbkCodecDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkCodecDisable.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkCodecDisable.TabIndex = 105
        Me.cmdAudLpbkCodecDisable.Text = "Disable"
        Me.cmdAudLpbkCodecDisable.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkCodec
        '
        Me.cmdAudLpbkCodec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkCodec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkCodec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkCodec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkCodec.Location = New System.Drawing.Point(8, 16)
        Me.cmdAudLpbkCodec.Name = "cmdAudLpbkCodec"
        Me.cmdAudLpbkCodec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkCodec.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkCodec.TabIndex = 106
        Me.cmdAudLpbkCodec.Text = "Codec"
        Me.cmdAudLpbkCodec.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkPCAP
        '
        Me.cmdAudLpbkPCAP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkPCAP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkPCAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkPCAP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkPCAP.Location = New System.Drawing.Point(8, 60)
        Me.cmdAudLpbkPCAP.Name = "cmdAudLpbkPCAP"
        Me.cmdAudLpbkPCAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkPCAP.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkPCAP.TabIndex = 104
        Me.cmdAudLpbkPCAP.Text = "PCAP"
        Me.cmdAudLpbkPCAP.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkVocoder
        '
        Me.cmdAudLpbkVocoder.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkVocoder.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkVocoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkVocoder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkVocoder.Location = New System.Drawing.Point(8, 108)
        Me.cmdAudLpbkVocoder.Name = "cmdAudLpbkVocoder"
        Me.cmdAudLpbkVocoder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkVocoder.Size = New System.Drawing.Size(80, 19)
        Me.cmdAudLpbkVocoder.TabIndex = 102
        Me.cmdAudLpbkVocoder.Text = "Vocoder"
        Me.cmdAudLpbkVocoder.UseVisualStyleBackColor = False
        '
        'ComboVocoder
        '
        Me.ComboVocoder.BackColor = System.Drawing.SystemColors.Window
        Me.ComboVocoder.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboVocoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboVocoder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboVocoder.Items.AddRange(New Object() {"00 - AMR  4.75", "01 - AMR   5.15", "02 - AMR   5.90", "03 - AMR   6.70", "04 - AMR   7.40", "05 - AMR   7.95", "06 - AMR 10.20", "07 - AMR 12.20", "08 - Full Rate", "16 - Enhanced Full Rate", "32 - Half Rate"})
        Me.ComboVocoder.Location = New System.Drawing.Point(4, 148)
        Me.ComboVocoder.Name = "ComboVocoder"
        Me.ComboVocoder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboVocoder.Size = New System.Drawing.Size(100, 21)
        Me.ComboVocoder.TabIndex = 100
        Me.ComboVocoder.Text = "Vocoder"
        '
        'frmINVM
        '
        Me.frmINVM.BackColor = System.Drawing.SystemColors.Control
        Me.frmINVM.Controls.Add(Me.cmdINVM)
        Me.frmINVM.Controls.Add(Me.ComboINVM)
        Me.frmINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmINVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmINVM.Location = New System.Drawing.Point(302, 78)
        Me.frmINVM.Name = "frmINVM"
        Me.frmINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmINVM.Size = New System.Drawing.Size(280, 48)
        Me.frmINVM.TabIndex = 152
        Me.frmINVM.TabStop = False
        Me.frmINVM.Text = "INVM"
        '
        'cmdINVM
        '
        Me.cmdINVM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdINVM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdINVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdINVM.Location = New System.Drawing.Point(221, 16)
        Me.cmdINVM.Name = "cmdINVM"
        Me.cmdINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdINVM.Size = New System.Drawing.Size(55, 21)
        Me.cmdINVM.TabIndex = 64
        Me.cmdINVM.Text = "Execute"
        Me.cmdINVM.UseVisualStyleBackColor = False
        '
        'ComboINVM
        '
        Me.ComboINVM.BackColor = System.Drawing.SystemColors.Window
        Me.ComboINVM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboINVM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboINVM.Items.AddRange(New Object() {"00 - Mstr Rst", "01 - Mstr Clr w/ LT (Old Mstr Clr)", "02 - Mstr Clr w/ LT & brew/kjava", "03 - Mstr Clr", "04 - Mstr Clr w/ brew/kjava", "05 - Mstr Clr w/ LT & brew/kjava & codes", "06 - Clr User Lock Code only", "07 - Clr Security Code only", "08 - Clr User Lock Code & Security Code"})
        Me.ComboINVM.Location = New System.Drawing.Point(8, 16)
        Me.ComboINVM.Name = "ComboINVM"
        Me.ComboINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboINVM.Size = New System.Drawing.Size(211, 21)
        Me.ComboINVM.TabIndex = 63
        Me.ComboINVM.Text = "Select"
        '
        'frmAUDTNGEN
        '
        Me.frmAUDTNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
        Me.frmAUDTNGEN.Controls.Add(Me.opt1Freq)
        Me.frmAUDTNGEN.Controls.Add(Me.opt2Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt3Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
        Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
        Me.frmAUDTNGEN.Controls.Add(Me.Line2)
        Me.frmAUDTNGEN.Controls.Add(Me.Line3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel3)
        Me.frmAUDTNGEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUDTNGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(430, 132)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(209, 172)
        Me.frmAUDTNGEN.TabIndex = 153
        Me.frmAUDTNGEN.TabStop = False
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(139, 16)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(60, 22)
        Me.cmdClear.TabIndex = 76
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'cmdStopGeneratingTone
        '
        Me.cmdStopGeneratingTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStopGeneratingTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStopGeneratingTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStopGeneratingTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStopGeneratingTone.Location = New System.Drawing.Point(73, 16)
        Me.cmdStopGeneratingTone.Name = "cmdStopGeneratingTone"
        Me.cmdStopGeneratingTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStopGeneratingTone.Size = New System.Drawing.Size(67, 22)
        Me.cmdStopGeneratingTone.TabIndex = 77
        Me.cmdStopGeneratingTone.Text = "Stop Tones"
        Me.cmdStopGeneratingTone.UseVisualStyleBackColor = False
        '
        'opt1Freq
        '
        Me.opt1Freq.BackColor = System.Drawing.SystemColors.Control
        Me.opt1Freq.Checked = True
        Me.opt1Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1Freq.Location = New System.Drawing.Point(14, 56)
        Me.opt1Freq.Name = "opt1Freq"
        Me.opt1Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1Freq.Size = New System.Drawing.Size(60, 17)
        Me.opt1Freq.TabIndex = 87
        Me.opt1Freq.TabStop = True
        Me.opt1Freq.Text = "1 Freq."
        Me.opt1Freq.UseVisualStyleBackColor = False
        '
        'opt2Freqs
        '
        Me.opt2Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.opt2Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt2Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Freqs.Location = New System.Drawing.Point(77, 56)
        Me.opt2Freqs.Name = "opt2Freqs"
        Me.opt2Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Freqs.Size = New System.Drawing.Size(63, 17)
        Me.opt2Freqs.TabIndex = 86
        Me.opt2Freqs.TabStop = True
        Me.opt2Freqs.Text = "2 Freqs."
        Me.opt2Freqs.UseVisualStyleBackColor = False
        '
        'opt3Freqs
        '
        Me.opt3Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.opt3Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt3Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3Freqs.Location = New System.Drawing.Point(144, 56)
        Me.opt3Freqs.Name = "opt3Freqs"
        Me.opt3Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3Freqs.Size = New System.Drawing.Size(63, 17)
        Me.opt3Freqs.TabIndex = 85
        Me.opt3Freqs.TabStop = True
        Me.opt3Freqs.Text = "3 Freqs."
        Me.opt3Freqs.UseVisualStyleBackColor = False
        '
        'txtFirstFreq
        '
        Me.txtFirstFreq.AcceptsReturn = True
        Me.txtFirstFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstFreq.Location = New System.Drawing.Point(24, 80)
        Me.txtFirstFreq.MaxLength = 0
        Me.txtFirstFreq.Name = "txtFirstFreq"
        Me.txtFirstFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstFreq.Size = New System.Drawing.Size(32, 20)
        Me.txtFirstFreq.TabIndex = 84
        '
        'txtFirstLevel
        '
        Me.txtFirstLevel.AcceptsReturn = True
        Me.txtFirstLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstLevel.Location = New System.Drawing.Point(24, 128)
        Me.txtFirstLevel.MaxLength = 0
        Me.txtFirstLevel.Name = "txtFirstLevel"
        Me.txtFirstLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstLevel.Size = New System.Drawing.Size(32, 20)
        Me.txtFirstLevel.TabIndex = 83
        Me.txtFirstLevel.Text = "7FFF"
        '
        'txtSecondFreq
        '
        Me.txtSecondFreq.AcceptsReturn = True
        Me.txtSecondFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecondFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSecondFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecondFreq.Location = New System.Drawing.Point(88, 80)
        Me.txtSecondFreq.MaxLength = 0
        Me.txtSecondFreq.Name = "txtSecondFreq"
        Me.txtSecondFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSecondFreq.Size = New System.Drawing.Size(32, 20)
        Me.txtSecondFreq.TabIndex = 82
        Me.txtSecondFreq.Visible = False
        '
        'txtSecondLevel
        '
        Me.txtSecondLevel.AcceptsReturn = True
        Me.txtSecondLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecondLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSecondLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecondLevel.Location = New System.Drawing.Point(88, 128)
        Me.txtSecondLevel.MaxLength = 0
        Me.txtSecondLevel.Name = "txtSecondLevel"
        Me.txtSecondLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSecondLevel.Size = New System.Drawing.Size(32, 20)
        Me.txtSecondLevel.TabIndex = 81
        Me.txtSecondLevel.Text = "7FFF"
        Me.txtSecondLevel.Visible = False
        '
        'txtThirdFreq
        '
        Me.txtThirdFreq.AcceptsReturn = True
        Me.txtThirdFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtThirdFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtThirdFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThirdFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtThirdFreq.Location = New System.Drawing.Point(152, 80)
        Me.txtThirdFreq.MaxLength = 0
        Me.txtThirdFreq.Name = "txtThirdFreq"
        Me.txtThirdFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThirdFreq.Size = New System.Drawing.Size(32, 20)
        Me.txtThirdFreq.TabIndex = 80
        Me.txtThirdFreq.Visible = False
        '
        'txtThirdLevel
        '
        Me.txtThirdLevel.AcceptsReturn = True
        Me.txtThirdLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtThirdLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtThirdLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThirdLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtThirdLevel.Location = New System.Drawing.Point(152, 128)
        Me.txtThirdLevel.MaxLength = 0
        Me.txtThirdLevel.Name = "txtThirdLevel"
        Me.txtThirdLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThirdLevel.Size = New System.Drawing.Size(32, 20)
        Me.txtThirdLevel.TabIndex = 79
        Me.txtThirdLevel.Text = "7FFF"
        Me.txtThirdLevel.Visible = False
        '
        'cmdGenerateTone
        '
        Me.cmdGenerateTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGenerateTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGenerateTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGenerateTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGenerateTone.Location = New System.Drawing.Point(8, 16)
        Me.cmdGenerateTone.Name = "cmdGenerateTone"
        Me.cmdGenerateTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGenerateTone.Size = New System.Drawing.Size(66, 22)
        Me.cmdGenerateTone.TabIndex = 78
        Me.cmdGenerateTone.Text = "Start Tones"
        Me.cmdGenerateTone.UseVisualStyleBackColor = False
        '
        'lblAUDTNGEN
        '
        Me.lblAUDTNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUDTNGEN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUDTNGEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUDTNGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUDTNGEN.Location = New System.Drawing.Point(8, 40)
        Me.lblAUDTNGEN.Name = "lblAUDTNGEN"
        Me.lblAUDTNGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUDTNGEN.Size = New System.Drawing.Size(195, 17)
        Me.lblAUDTNGEN.TabIndex = 94
        Me.lblAUDTNGEN.Text = "Number of Frequencies to be Generated"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(72, 56)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 112)
        Me.Line2.TabIndex = 95
        Me.Line2.Visible = False
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(136, 56)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 112)
        Me.Line3.TabIndex = 96
        Me.Line3.Visible = False
        '
        'lblFrequency1
        '
        Me.lblFrequency1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency1.Location = New System.Drawing.Point(8, 101)
        Me.lblFrequency1.Name = "lblFrequency1"
        Me.lblFrequency1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency1.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency1.TabIndex = 93
        Me.lblFrequency1.Text = "Freq. 1 (Hz)"
        '
        'lblFrequency2
        '
        Me.lblFrequency2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency2.Location = New System.Drawing.Point(77, 101)
        Me.lblFrequency2.Name = "lblFrequency2"
        Me.lblFrequency2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency2.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency2.TabIndex = 92
        Me.lblFrequency2.Text = "Freq. 2 (Hz)"
        Me.lblFrequency2.Visible = False
        '
        'lblFrequency3
        '
        Me.lblFrequency3.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency3.Location = New System.Drawing.Point(143, 101)
        Me.lblFrequency3.Name = "lblFrequency3"
        Me.lblFrequency3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency3.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency3.TabIndex = 91
        Me.lblFrequency3.Text = "Freq. 3 (Hz)"
        Me.lblFrequency3.Visible = False
        '
        'lblLevel1
        '
        Me.lblLevel1.BackColor = System.Drawing.SystemColors.Control
        Me.lblLevel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLevel1.Location = New System.Drawing.Point(22, 152)
        Me.lblLevel1.Name = "lblLevel1"
        Me.lblLevel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLevel1.Size = New System.Drawing.Size(45, 14)
        Me.lblLevel1.TabIndex = 90
        Me.lblLevel1.Text = "Level 1"
        '
        'lblLevel2
        '
        Me.lblLevel2.BackColor = System.Drawing.SystemColors.Control
        Me.lblLevel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLevel2.Location = New System.Drawing.Point(85, 152)
        Me.lblLevel2.Name = "lblLevel2"
        Me.lblLevel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLevel2.Size = New System.Drawing.Size(45, 13)
        Me.lblLevel2.TabIndex = 89
        Me.lblLevel2.Text = "Level 2"
        Me.lblLevel2.Visible = False
        '
        'lblLevel3
        '
        Me.lblLevel3.BackColor = System.Drawing.SystemColors.Control
        Me.lblLevel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLevel3.Location = New System.Drawing.Point(150, 152)
        Me.lblLevel3.Name = "lblLevel3"
        Me.lblLevel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLevel3.Size = New System.Drawing.Size(45, 13)
        Me.lblLevel3.TabIndex = 88
        Me.lblLevel3.Text = "Level 3"
        Me.lblLevel3.Visible = False
        '
        'GroupBoxSLIDER
        '
        Me.GroupBoxSLIDER.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSLIDER.Controls.Add(Me.ButtonSLIDERUNKNOWN)
        Me.GroupBoxSLIDER.Controls.Add(Me.ButtonSLIDERNUMERIC)
        Me.GroupBoxSLIDER.Controls.Add(Me.ButtonSLIDERQWERTY)
        Me.GroupBoxSLIDER.Controls.Add(Me.ButtonSLIDERCLOSED)
        Me.GroupBoxSLIDER.Controls.Add(Me.ButtonFLIPGet)
        Me.GroupBoxSLIDER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSLIDER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSLIDER.Location = New System.Drawing.Point(200, 347)
        Me.GroupBoxSLIDER.Name = "GroupBoxSLIDER"
        Me.GroupBoxSLIDER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSLIDER.Size = New System.Drawing.Size(85, 130)
        Me.GroupBoxSLIDER.TabIndex = 154
        Me.GroupBoxSLIDER.TabStop = False
        Me.GroupBoxSLIDER.Text = "SLIDER"
        '
        'ButtonSLIDERUNKNOWN
        '
        Me.ButtonSLIDERUNKNOWN.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSLIDERUNKNOWN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSLIDERUNKNOWN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSLIDERUNKNOWN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSLIDERUNKNOWN.Location = New System.Drawing.Point(6, 99)
        Me.ButtonSLIDERUNKNOWN.Name = "ButtonSLIDERUNKNOWN"
        Me.ButtonSLIDERUNKNOWN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSLIDERUNKNOWN.Size = New System.Drawing.Size(74, 21)
        Me.ButtonSLIDERUNKNOWN.TabIndex = 19
        Me.ButtonSLIDERUNKNOWN.Text = "UNKNOWN"
        Me.ButtonSLIDERUNKNOWN.UseVisualStyleBackColor = False
        '
        'ButtonSLIDERNUMERIC
        '
        Me.ButtonSLIDERNUMERIC.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSLIDERNUMERIC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSLIDERNUMERIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSLIDERNUMERIC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSLIDERNUMERIC.Location = New System.Drawing.Point(6, 79)
        Me.ButtonSLIDERNUMERIC.Name = "ButtonSLIDERNUMERIC"
        Me.ButtonSLIDERNUMERIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSLIDERNUMERIC.Size = New System.Drawing.Size(74, 21)
        Me.ButtonSLIDERNUMERIC.TabIndex = 18
        Me.ButtonSLIDERNUMERIC.Text = "NUMERIC"
        Me.ButtonSLIDERNUMERIC.UseVisualStyleBackColor = False
        '
        'ButtonSLIDERQWERTY
        '
        Me.ButtonSLIDERQWERTY.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSLIDERQWERTY.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSLIDERQWERTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSLIDERQWERTY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSLIDERQWERTY.Location = New System.Drawing.Point(6, 59)
        Me.ButtonSLIDERQWERTY.Name = "ButtonSLIDERQWERTY"
        Me.ButtonSLIDERQWERTY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSLIDERQWERTY.Size = New System.Drawing.Size(74, 21)
        Me.ButtonSLIDERQWERTY.TabIndex = 16
        Me.ButtonSLIDERQWERTY.Text = "QWERTY"
        Me.ButtonSLIDERQWERTY.UseVisualStyleBackColor = False
        '
        'ButtonSLIDERCLOSED
        '
        Me.ButtonSLIDERCLOSED.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSLIDERCLOSED.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSLIDERCLOSED.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSLIDERCLOSED.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSLIDERCLOSED.Location = New System.Drawing.Point(6, 39)
        Me.ButtonSLIDERCLOSED.Name = "ButtonSLIDERCLOSED"
        Me.ButtonSLIDERCLOSED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSLIDERCLOSED.Size = New System.Drawing.Size(74, 21)
        Me.ButtonSLIDERCLOSED.TabIndex = 17
        Me.ButtonSLIDERCLOSED.Text = "CLOSED"
        Me.ButtonSLIDERCLOSED.UseVisualStyleBackColor = False
        '
        'ButtonFLIPGet
        '
        Me.ButtonFLIPGet.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFLIPGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFLIPGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFLIPGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFLIPGet.Location = New System.Drawing.Point(6, 19)
        Me.ButtonFLIPGet.Name = "ButtonFLIPGet"
        Me.ButtonFLIPGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFLIPGet.Size = New System.Drawing.Size(74, 21)
        Me.ButtonFLIPGet.TabIndex = 14
        Me.ButtonFLIPGet.Text = "GET"
        Me.ButtonFLIPGet.UseVisualStyleBackColor = False
        '
        'frmLeds
        '
        Me.frmLeds.BackColor = System.Drawing.SystemColors.Control
        Me.frmLeds.Controls.Add(Me.chkVideoLED)
        Me.frmLeds.Controls.Add(Me.chkCameraFlash)
        Me.frmLeds.Controls.Add(Me.chkGreenLed)
        Me.frmLeds.Controls.Add(Me.chkRedLed)
        Me.frmLeds.Controls.Add(Me.chkCLIDisplay)
        Me.frmLeds.Controls.Add(Me.chkMainDisplay)
        Me.frmLeds.Controls.Add(Me.chkKeypad)
        Me.frmLeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLeds.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLeds.Location = New System.Drawing.Point(469, 308)
        Me.frmLeds.Name = "frmLeds"
        Me.frmLeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLeds.Size = New System.Drawing.Size(105, 160)
        Me.frmLeds.TabIndex = 155
        Me.frmLeds.TabStop = False
        Me.frmLeds.Text = "LEDS"
        '
        'chkVideoLED
        '
        Me.chkVideoLED.BackColor = System.Drawing.SystemColors.Control
        Me.chkVideoLED.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVideoLED.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVideoLED.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkVideoLED.Location = New System.Drawing.Point(8, 136)
        Me.chkVideoLED.Name = "chkVideoLED"
        Me.chkVideoLED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVideoLED.Size = New System.Drawing.Size(85, 17)
        Me.chkVideoLED.TabIndex = 153
        Me.chkVideoLED.Text = "Video LED"
        Me.chkVideoLED.UseVisualStyleBackColor = False
        '
        'chkCameraFlash
        '
        Me.chkCameraFlash.BackColor = System.Drawing.SystemColors.Control
        Me.chkCameraFlash.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCameraFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCameraFlash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCameraFlash.Location = New System.Drawing.Point(8, 120)
        Me.chkCameraFlash.Name = "chkCameraFlash"
        Me.chkCameraFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCameraFlash.Size = New System.Drawing.Size(92, 17)
        Me.chkCameraFlash.TabIndex = 152
        Me.chkCameraFlash.Text = "Camera Flash"
        Me.chkCameraFlash.UseVisualStyleBackColor = False
        '
        'chkGreenLed
        '
        Me.chkGreenLed.BackColor = System.Drawing.SystemColors.Control
        Me.chkGreenLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGreenLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGreenLed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGreenLed.Location = New System.Drawing.Point(8, 96)
        Me.chkGreenLed.Name = "chkGreenLed"
        Me.chkGreenLed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGreenLed.Size = New System.Drawing.Size(87, 17)
        Me.chkGreenLed.TabIndex = 74
        Me.chkGreenLed.Text = "Green LED"
        Me.chkGreenLed.UseVisualStyleBackColor = False
        '
        'chkRedLed
        '
        Me.chkRedLed.BackColor = System.Drawing.SystemColors.Control
        Me.chkRedLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRedLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRedLed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRedLed.Location = New System.Drawing.Point(8, 80)
        Me.chkRedLed.Name = "chkRedLed"
        Me.chkRedLed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRedLed.Size = New System.Drawing.Size(81, 17)
        Me.chkRedLed.TabIndex = 73
        Me.chkRedLed.Text = "Red LED"
        Me.chkRedLed.UseVisualStyleBackColor = False
        '
        'chkCLIDisplay
        '
        Me.chkCLIDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.chkCLIDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCLIDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCLIDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCLIDisplay.Location = New System.Drawing.Point(8, 56)
        Me.chkCLIDisplay.Name = "chkCLIDisplay"
        Me.chkCLIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCLIDisplay.Size = New System.Drawing.Size(81, 17)
        Me.chkCLIDisplay.TabIndex = 72
        Me.chkCLIDisplay.Text = "CLI Display"
        Me.chkCLIDisplay.UseVisualStyleBackColor = False
        '
        'chkMainDisplay
        '
        Me.chkMainDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.chkMainDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMainDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMainDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMainDisplay.Location = New System.Drawing.Point(8, 40)
        Me.chkMainDisplay.Name = "chkMainDisplay"
        Me.chkMainDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMainDisplay.Size = New System.Drawing.Size(87, 17)
        Me.chkMainDisplay.TabIndex = 71
        Me.chkMainDisplay.Text = "Main Display"
        Me.chkMainDisplay.UseVisualStyleBackColor = False
        '
        'chkKeypad
        '
        Me.chkKeypad.BackColor = System.Drawing.SystemColors.Control
        Me.chkKeypad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkKeypad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKeypad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKeypad.Location = New System.Drawing.Point(8, 16)
        Me.chkKeypad.Name = "chkKeypad"
        Me.chkKeypad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKeypad.Size = New System.Drawing.Size(81, 17)
        Me.chkKeypad.TabIndex = 70
        Me.chkKeypad.Text = "Keypad"
        Me.chkKeypad.UseVisualStyleBackColor = False
        '
        'frmRQ
        '
        Me.frmRQ.BackColor = System.Drawing.SystemColors.Control
        Me.frmRQ.Controls.Add(Me.txtRQ)
        Me.frmRQ.Controls.Add(Me.cmdRQ)
        Me.frmRQ.Controls.Add(Me.ComboRQ)
        Me.frmRQ.Controls.Add(Me.lblRQ)
        Me.frmRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRQ.Location = New System.Drawing.Point(584, 3)
        Me.frmRQ.Name = "frmRQ"
        Me.frmRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQ.Size = New System.Drawing.Size(209, 89)
        Me.frmRQ.TabIndex = 156
        Me.frmRQ.TabStop = False
        Me.frmRQ.Text = "RQ"
        '
        'txtRQ
        '
        Me.txtRQ.AcceptsReturn = True
        Me.txtRQ.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQ.Location = New System.Drawing.Point(40, 44)
        Me.txtRQ.MaxLength = 0
        Me.txtRQ.Multiline = True
        Me.txtRQ.Name = "txtRQ"
        Me.txtRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQ.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtRQ.Size = New System.Drawing.Size(161, 37)
        Me.txtRQ.TabIndex = 17
        Me.txtRQ.WordWrap = False
        '
        'cmdRQ
        '
        Me.cmdRQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQ.Location = New System.Drawing.Point(150, 16)
        Me.cmdRQ.Name = "cmdRQ"
        Me.cmdRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQ.Size = New System.Drawing.Size(55, 21)
        Me.cmdRQ.TabIndex = 16
        Me.cmdRQ.Text = "Execute"
        Me.cmdRQ.UseVisualStyleBackColor = False
        '
        'ComboRQ
        '
        Me.ComboRQ.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRQ.Items.AddRange(New Object() {"00 - (Manual Entry)", "00 - Camp Status", "02 - Smart Battery Data", "03 - Request System Info", "0D - Alert Status", "0E - Hardware Band Capability", "0F - RQIQ", "10 - RQEP", "11 - RQPI", "12 - WCDMA Camp Status", "13 - WCDMA AFC DAC Cnt"})
        Me.ComboRQ.Location = New System.Drawing.Point(8, 16)
        Me.ComboRQ.Name = "ComboRQ"
        Me.ComboRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRQ.Size = New System.Drawing.Size(137, 21)
        Me.ComboRQ.TabIndex = 15
        Me.ComboRQ.Text = "RQ Parameter"
        '
        'lblRQ
        '
        Me.lblRQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQ.Location = New System.Drawing.Point(3, 46)
        Me.lblRQ.Name = "lblRQ"
        Me.lblRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQ.Size = New System.Drawing.Size(35, 17)
        Me.lblRQ.TabIndex = 18
        Me.lblRQ.Text = "Data:"
        Me.lblRQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxTST_MSD
        '
        Me.GroupBoxTST_MSD.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDDevice)
        Me.GroupBoxTST_MSD.Controls.Add(Me.TextBoxTST_MSDData)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ButtonTST_MSD)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDParameter)
        Me.GroupBoxTST_MSD.Controls.Add(Me.LabelTST_MSDData)
        Me.GroupBoxTST_MSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_MSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_MSD.Location = New System.Drawing.Point(643, 94)
        Me.GroupBoxTST_MSD.Name = "GroupBoxTST_MSD"
        Me.GroupBoxTST_MSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_MSD.Size = New System.Drawing.Size(240, 128)
        Me.GroupBoxTST_MSD.TabIndex = 157
        Me.GroupBoxTST_MSD.TabStop = False
        Me.GroupBoxTST_MSD.Text = "TST_MSD"
        '
        'ComboBoxTST_MSDDevice
        '
        Me.ComboBoxTST_MSDDevice.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_MSDDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_MSDDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_MSDDevice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_MSDDevice.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - External Device", "0001 - RAM", "0002 - Disk on Chip", "0003 - NAND"})
        Me.ComboBoxTST_MSDDevice.Location = New System.Drawing.Point(8, 48)
        Me.ComboBoxTST_MSDDevice.Name = "ComboBoxTST_MSDDevice"
        Me.ComboBoxTST_MSDDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_MSDDevice.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxTST_MSDDevice.TabIndex = 45
        Me.ComboBoxTST_MSDDevice.Text = "TST_MSD Device ID"
        '
        'TextBoxTST_MSDData
        '
        Me.TextBoxTST_MSDData.AcceptsReturn = True
        Me.TextBoxTST_MSDData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_MSDData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_MSDData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_MSDData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_MSDData.Location = New System.Drawing.Point(8, 88)
        Me.TextBoxTST_MSDData.MaxLength = 0
        Me.TextBoxTST_MSDData.Multiline = True
        Me.TextBoxTST_MSDData.Name = "TextBoxTST_MSDData"
        Me.TextBoxTST_MSDData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_MSDData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxTST_MSDData.Size = New System.Drawing.Size(145, 37)
        Me.TextBoxTST_MSDData.TabIndex = 43
        Me.TextBoxTST_MSDData.WordWrap = False
        '
        'ButtonTST_MSD
        '
        Me.ButtonTST_MSD.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_MSD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_MSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_MSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_MSD.Location = New System.Drawing.Point(168, 89)
        Me.ButtonTST_MSD.Name = "ButtonTST_MSD"
        Me.ButtonTST_MSD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_MSD.Size = New System.Drawing.Size(54, 21)
        Me.ButtonTST_MSD.TabIndex = 42
        Me.ButtonTST_MSD.Text = "Execute"
        Me.ButtonTST_MSD.UseVisualStyleBackColor = False
        '
        'ComboBoxTST_MSDParameter
        '
        Me.ComboBoxTST_MSDParameter.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_MSDParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_MSDParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_MSDParameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_MSDParameter.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - Read conn MSD IDs", "0001 - Read MMC/TRF Reg", "0002 - Read MSD Data", "0003 - Detect MSD Status", "0004 - Read write protect Stat", "0100 - Write MSD Data"})
        Me.ComboBoxTST_MSDParameter.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_MSDParameter.Name = "ComboBoxTST_MSDParameter"
        Me.ComboBoxTST_MSDParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_MSDParameter.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxTST_MSDParameter.TabIndex = 41
        Me.ComboBoxTST_MSDParameter.Text = "TST_MSD Parameter"
        '
        'LabelTST_MSDData
        '
        Me.LabelTST_MSDData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_MSDData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_MSDData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_MSDData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_MSDData.Location = New System.Drawing.Point(8, 72)
        Me.LabelTST_MSDData.Name = "LabelTST_MSDData"
        Me.LabelTST_MSDData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_MSDData.Size = New System.Drawing.Size(50, 15)
        Me.LabelTST_MSDData.TabIndex = 44
        Me.LabelTST_MSDData.Text = "Data:"
        Me.LabelTST_MSDData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxGET_DISPLAY
        '
        Me.GroupBoxGET_DISPLAY.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.TextBoxGET_DISPLAYFilePath)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.Label1)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.TextBoxGET_DISPLAYYScale)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.LabelGET_DISPLAYYScale)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.ButtonGET_DISPLAY)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.TextBoxGET_DISPLAYXScale)
        Me.GroupBoxGET_DISPLAY.Controls.Add(Me.LabelGET_DISPLAYXScale)
        Me.GroupBoxGET_DISPLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGET_DISPLAY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGET_DISPLAY.Location = New System.Drawing.Point(643, 228)
        Me.GroupBoxGET_DISPLAY.Name = "GroupBoxGET_DISPLAY"
        Me.GroupBoxGET_DISPLAY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGET_DISPLAY.Size = New System.Drawing.Size(216, 104)
        Me.GroupBoxGET_DISPLAY.TabIndex = 158
        Me.GroupBoxGET_DISPLAY.TabStop = False
        Me.GroupBoxGET_DISPLAY.Text = "GET_DISPLAY"
        '
        'TextBoxGET_DISPLAYFilePath
        '
        Me.TextBoxGET_DISPLAYFilePath.AcceptsReturn = True
        Me.TextBoxGET_DISPLAYFilePath.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGET_DISPLAYFilePath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGET_DISPLAYFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGET_DISPLAYFilePath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGET_DISPLAYFilePath.Location = New System.Drawing.Point(56, 72)
        Me.TextBoxGET_DISPLAYFilePath.MaxLength = 0
        Me.TextBoxGET_DISPLAYFilePath.Name = "TextBoxGET_DISPLAYFilePath"
        Me.TextBoxGET_DISPLAYFilePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGET_DISPLAYFilePath.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxGET_DISPLAYFilePath.TabIndex = 22
        Me.TextBoxGET_DISPLAYFilePath.Text = "\a\DisplayCapture"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "File Path (ASCII):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxGET_DISPLAYYScale
        '
        Me.TextBoxGET_DISPLAYYScale.AcceptsReturn = True
        Me.TextBoxGET_DISPLAYYScale.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGET_DISPLAYYScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGET_DISPLAYYScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGET_DISPLAYYScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGET_DISPLAYYScale.Location = New System.Drawing.Point(72, 40)
        Me.TextBoxGET_DISPLAYYScale.MaxLength = 4
        Me.TextBoxGET_DISPLAYYScale.Name = "TextBoxGET_DISPLAYYScale"
        Me.TextBoxGET_DISPLAYYScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGET_DISPLAYYScale.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxGET_DISPLAYYScale.TabIndex = 20
        Me.TextBoxGET_DISPLAYYScale.Text = "FFFF"
        Me.TextBoxGET_DISPLAYYScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGET_DISPLAYYScale
        '
        Me.LabelGET_DISPLAYYScale.BackColor = System.Drawing.SystemColors.Control
        Me.LabelGET_DISPLAYYScale.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelGET_DISPLAYYScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGET_DISPLAYYScale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGET_DISPLAYYScale.Location = New System.Drawing.Point(16, 40)
        Me.LabelGET_DISPLAYYScale.Name = "LabelGET_DISPLAYYScale"
        Me.LabelGET_DISPLAYYScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelGET_DISPLAYYScale.Size = New System.Drawing.Size(57, 17)
        Me.LabelGET_DISPLAYYScale.TabIndex = 21
        Me.LabelGET_DISPLAYYScale.Text = "Y Scale:"
        Me.LabelGET_DISPLAYYScale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonGET_DISPLAY
        '
        Me.ButtonGET_DISPLAY.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGET_DISPLAY.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGET_DISPLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGET_DISPLAY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGET_DISPLAY.Location = New System.Drawing.Point(152, 32)
        Me.ButtonGET_DISPLAY.Name = "ButtonGET_DISPLAY"
        Me.ButtonGET_DISPLAY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGET_DISPLAY.Size = New System.Drawing.Size(57, 19)
        Me.ButtonGET_DISPLAY.TabIndex = 18
        Me.ButtonGET_DISPLAY.Text = "Execute"
        Me.ButtonGET_DISPLAY.UseVisualStyleBackColor = False
        '
        'TextBoxGET_DISPLAYXScale
        '
        Me.TextBoxGET_DISPLAYXScale.AcceptsReturn = True
        Me.TextBoxGET_DISPLAYXScale.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGET_DISPLAYXScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGET_DISPLAYXScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGET_DISPLAYXScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGET_DISPLAYXScale.Location = New System.Drawing.Point(72, 16)
        Me.TextBoxGET_DISPLAYXScale.MaxLength = 4
        Me.TextBoxGET_DISPLAYXScale.Name = "TextBoxGET_DISPLAYXScale"
        Me.TextBoxGET_DISPLAYXScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGET_DISPLAYXScale.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxGET_DISPLAYXScale.TabIndex = 17
        Me.TextBoxGET_DISPLAYXScale.Text = "FFFF"
        Me.TextBoxGET_DISPLAYXScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGET_DISPLAYXScale
        '
        Me.LabelGET_DISPLAYXScale.BackColor = System.Drawing.SystemColors.Control
        Me.LabelGET_DISPLAYXScale.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelGET_DISPLAYXScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGET_DISPLAYXScale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGET_DISPLAYXScale.Location = New System.Drawing.Point(16, 16)
        Me.LabelGET_DISPLAYXScale.Name = "LabelGET_DISPLAYXScale"
        Me.LabelGET_DISPLAYXScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelGET_DISPLAYXScale.Size = New System.Drawing.Size(57, 17)
        Me.LabelGET_DISPLAYXScale.TabIndex = 19
        Me.LabelGET_DISPLAYXScale.Text = "X Scale:"
        Me.LabelGET_DISPLAYXScale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmAudPath
        '
        Me.frmAudPath.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudPath.Controls.Add(Me.chkTxMute)
        Me.frmAudPath.Controls.Add(Me.chkRxMute)
        Me.frmAudPath.Controls.Add(Me.chkRightChanMute)
        Me.frmAudPath.Controls.Add(Me.chkLeftChanMute)
        Me.frmAudPath.Controls.Add(Me.txtAudPath)
        Me.frmAudPath.Controls.Add(Me.cmdSetAudPath)
        Me.frmAudPath.Controls.Add(Me.comboAudPathInput)
        Me.frmAudPath.Controls.Add(Me.comboAudPathOutput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathInput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathOutput)
        Me.frmAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudPath.Location = New System.Drawing.Point(580, 335)
        Me.frmAudPath.Name = "frmAudPath"
        Me.frmAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudPath.Size = New System.Drawing.Size(181, 125)
        Me.frmAudPath.TabIndex = 159
        Me.frmAudPath.TabStop = False
        Me.frmAudPath.Text = "AUD_PATH"
        '
        'chkTxMute
        '
        Me.chkTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkTxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTxMute.Location = New System.Drawing.Point(8, 88)
        Me.chkTxMute.Name = "chkTxMute"
        Me.chkTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTxMute.Size = New System.Drawing.Size(70, 17)
        Me.chkTxMute.TabIndex = 151
        Me.chkTxMute.Text = "TX MUTE"
        Me.chkTxMute.UseVisualStyleBackColor = False
        '
        'chkRxMute
        '
        Me.chkRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRxMute.Location = New System.Drawing.Point(8, 104)
        Me.chkRxMute.Name = "chkRxMute"
        Me.chkRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRxMute.Size = New System.Drawing.Size(72, 17)
        Me.chkRxMute.TabIndex = 150
        Me.chkRxMute.Text = "RX MUTE"
        Me.chkRxMute.UseVisualStyleBackColor = False
        '
        'chkRightChanMute
        '
        Me.chkRightChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRightChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRightChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRightChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRightChanMute.Location = New System.Drawing.Point(80, 104)
        Me.chkRightChanMute.Name = "chkRightChanMute"
        Me.chkRightChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRightChanMute.Size = New System.Drawing.Size(96, 17)
        Me.chkRightChanMute.TabIndex = 149
        Me.chkRightChanMute.Text = "R. Chan MUTE"
        Me.chkRightChanMute.UseVisualStyleBackColor = False
        '
        'chkLeftChanMute
        '
        Me.chkLeftChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkLeftChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLeftChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeftChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeftChanMute.Location = New System.Drawing.Point(80, 88)
        Me.chkLeftChanMute.Name = "chkLeftChanMute"
        Me.chkLeftChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLeftChanMute.Size = New System.Drawing.Size(94, 17)
        Me.chkLeftChanMute.TabIndex = 148
        Me.chkLeftChanMute.Text = "L. Chan MUTE"
        Me.chkLeftChanMute.UseVisualStyleBackColor = False
        '
        'txtAudPath
        '
        Me.txtAudPath.AcceptsReturn = True
        Me.txtAudPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtAudPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAudPath.Enabled = False
        Me.txtAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAudPath.Location = New System.Drawing.Point(96, 63)
        Me.txtAudPath.MaxLength = 0
        Me.txtAudPath.Name = "txtAudPath"
        Me.txtAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudPath.Size = New System.Drawing.Size(39, 20)
        Me.txtAudPath.TabIndex = 128
        Me.txtAudPath.Text = "00"
        Me.txtAudPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetAudPath
        '
        Me.cmdSetAudPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudPath.Location = New System.Drawing.Point(48, 63)
        Me.cmdSetAudPath.Name = "cmdSetAudPath"
        Me.cmdSetAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudPath.Size = New System.Drawing.Size(39, 21)
        Me.cmdSetAudPath.TabIndex = 127
        Me.cmdSetAudPath.Text = "Set "
        Me.cmdSetAudPath.UseVisualStyleBackColor = False
        '
        'comboAudPathInput
        '
        Me.comboAudPathInput.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathInput.Items.AddRange(New Object() {"99 -  (Manual Entry)", "00 - As Is", "01 - Mute Input Path", "02 - Internal Mic", "03 - External (CE Bus)", "04 - EMU Mic", "05 - External USB Mic", "06 - External DAI Box", "07 - Bluetooth TS1", "08 - Bluetooth TS2", "09 - Bluetooth TS3", "10 - Aux Internal Mic", "11 - x.5mm Headset Mic"})
        Me.comboAudPathInput.Location = New System.Drawing.Point(44, 16)
        Me.comboAudPathInput.Name = "comboAudPathInput"
        Me.comboAudPathInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathInput.Size = New System.Drawing.Size(129, 21)
        Me.comboAudPathInput.TabIndex = 126
        Me.comboAudPathInput.Text = "Audio Input Path"
        '
        'comboAudPathOutput
        '
        Me.comboAudPathOutput.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathOutput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathOutput.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - As Is", "01 - Mute Output Path", "02 - Internal Speaker", "03 - Alert", "04 - External (CE Bus)", "05 - SpeakerPhone", "06 - EMU Headset Right", "07 - EMU Headset Left", "08 - EMU Headset Stereo", "09 - External USB", "10 - External DAI Box", "11 - Bluetooth TS1", "12 - Bluetooth TS2", "13 - Bluetooth TS3", "14 - Mono x.5mm Headset", "15 - Stereo x.5mm Headset"})
        Me.comboAudPathOutput.Location = New System.Drawing.Point(44, 40)
        Me.comboAudPathOutput.Name = "comboAudPathOutput"
        Me.comboAudPathOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathOutput.Size = New System.Drawing.Size(129, 21)
        Me.comboAudPathOutput.TabIndex = 125
        Me.comboAudPathOutput.Text = "Audio Output Path"
        '
        'lblAudPathInput
        '
        Me.lblAudPathInput.BackColor = System.Drawing.SystemColors.Control
        Me.lblAudPathInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAudPathInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudPathInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAudPathInput.Location = New System.Drawing.Point(5, 20)
        Me.lblAudPathInput.Name = "lblAudPathInput"
        Me.lblAudPathInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAudPathInput.Size = New System.Drawing.Size(35, 13)
        Me.lblAudPathInput.TabIndex = 130
        Me.lblAudPathInput.Text = "Input:"
        Me.lblAudPathInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAudPathOutput
        '
        Me.lblAudPathOutput.BackColor = System.Drawing.SystemColors.Control
        Me.lblAudPathOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAudPathOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudPathOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAudPathOutput.Location = New System.Drawing.Point(5, 44)
        Me.lblAudPathOutput.Name = "lblAudPathOutput"
        Me.lblAudPathOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAudPathOutput.Size = New System.Drawing.Size(42, 13)
        Me.lblAudPathOutput.TabIndex = 129
        Me.lblAudPathOutput.Text = "Output:"
        Me.lblAudPathOutput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxAUD_REC
        '
        Me.GroupBoxAUD_REC.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAUD_REC.Controls.Add(Me.TextBoxAUD_REC)
        Me.GroupBoxAUD_REC.Controls.Add(Me.ButtonAUD_RECStop)
        Me.GroupBoxAUD_REC.Controls.Add(Me.ButtonAUD_RECStart)
        Me.GroupBoxAUD_REC.Controls.Add(Me.NumericUpDownAUD_REC)
        Me.GroupBoxAUD_REC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAUD_REC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAUD_REC.Location = New System.Drawing.Point(767, 343)
        Me.GroupBoxAUD_REC.Name = "GroupBoxAUD_REC"
        Me.GroupBoxAUD_REC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAUD_REC.Size = New System.Drawing.Size(134, 75)
        Me.GroupBoxAUD_REC.TabIndex = 160
        Me.GroupBoxAUD_REC.TabStop = False
        Me.GroupBoxAUD_REC.Text = "AUD_REC"
        '
        'TextBoxAUD_REC
        '
        Me.TextBoxAUD_REC.Location = New System.Drawing.Point(16, 46)
        Me.TextBoxAUD_REC.Name = "TextBoxAUD_REC"
        Me.TextBoxAUD_REC.Size = New System.Drawing.Size(100, 18)
        Me.TextBoxAUD_REC.TabIndex = 113
        '
        'ButtonAUD_RECStop
        '
        Me.ButtonAUD_RECStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUD_RECStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUD_RECStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUD_RECStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUD_RECStop.Location = New System.Drawing.Point(92, 16)
        Me.ButtonAUD_RECStop.Name = "ButtonAUD_RECStop"
        Me.ButtonAUD_RECStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_RECStop.Size = New System.Drawing.Size(37, 21)
        Me.ButtonAUD_RECStop.TabIndex = 108
        Me.ButtonAUD_RECStop.Text = "Stop"
        Me.ButtonAUD_RECStop.UseVisualStyleBackColor = False
        '
        'ButtonAUD_RECStart
        '
        Me.ButtonAUD_RECStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUD_RECStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUD_RECStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUD_RECStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUD_RECStart.Location = New System.Drawing.Point(56, 16)
        Me.ButtonAUD_RECStart.Name = "ButtonAUD_RECStart"
        Me.ButtonAUD_RECStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_RECStart.Size = New System.Drawing.Size(37, 21)
        Me.ButtonAUD_RECStart.TabIndex = 109
        Me.ButtonAUD_RECStart.Text = "Start"
        Me.ButtonAUD_RECStart.UseVisualStyleBackColor = False
        '
        'NumericUpDownAUD_REC
        '
        Me.NumericUpDownAUD_REC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAUD_REC.Location = New System.Drawing.Point(8, 16)
        Me.NumericUpDownAUD_REC.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownAUD_REC.Name = "NumericUpDownAUD_REC"
        Me.NumericUpDownAUD_REC.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownAUD_REC.TabIndex = 112
        Me.NumericUpDownAUD_REC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownAUD_REC.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'FormCDMA1X_4G_P2K1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBoxAUD_REC)
        Me.Controls.Add(Me.frmAudPath)
        Me.Controls.Add(Me.GroupBoxGET_DISPLAY)
        Me.Controls.Add(Me.GroupBoxTST_MSD)
        Me.Controls.Add(Me.frmRQ)
        Me.Controls.Add(Me.frmLeds)
        Me.Controls.Add(Me.GroupBoxSLIDER)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.frmINVM)
        Me.Controls.Add(Me.frmAudLpbk)
        Me.Controls.Add(Me.frmAudLvl)
        Me.Controls.Add(Me.frmAudCtrl)
        Me.Controls.Add(Me.GroupBoxBatch)
        Me.Controls.Add(Me.frmFlexSwitch)
        Me.Controls.Add(Me.frmFactoryByte)
        Me.Controls.Add(Me.frmStelemRdelem)
        Me.Controls.Add(Me.frmMisc)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_4G_P2K1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmStelemRdelem.ResumeLayout(False)
        Me.frmStelemRdelem.PerformLayout()
        Me.frmMisc.ResumeLayout(False)
        Me.frmFactoryByte.ResumeLayout(False)
        Me.frmFlexSwitch.ResumeLayout(False)
        Me.GroupBoxBatch.ResumeLayout(False)
        Me.GroupBoxBatch.PerformLayout()
        Me.frmAudCtrl.ResumeLayout(False)
        Me.frmAudLvl.ResumeLayout(False)
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmAudLpbk.ResumeLayout(False)
        Me.frmINVM.ResumeLayout(False)
        Me.frmAUDTNGEN.ResumeLayout(False)
        Me.frmAUDTNGEN.PerformLayout()
        Me.GroupBoxSLIDER.ResumeLayout(False)
        Me.frmLeds.ResumeLayout(False)
        Me.frmRQ.ResumeLayout(False)
        Me.frmRQ.PerformLayout()
        Me.GroupBoxTST_MSD.ResumeLayout(False)
        Me.GroupBoxTST_MSD.PerformLayout()
        Me.GroupBoxGET_DISPLAY.ResumeLayout(False)
        Me.GroupBoxGET_DISPLAY.PerformLayout()
        Me.frmAudPath.ResumeLayout(False)
        Me.frmAudPath.PerformLayout()
        Me.GroupBoxAUD_REC.ResumeLayout(False)
        Me.GroupBoxAUD_REC.PerformLayout()
        CType(Me.NumericUpDownAUD_REC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
