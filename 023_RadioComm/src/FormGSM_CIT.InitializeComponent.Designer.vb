Partial Class FormGSM_CIT
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdClear = New System.Windows.Forms.Button
        Me.txtThirdLevel = New System.Windows.Forms.TextBox
        Me.txtThirdFreq = New System.Windows.Forms.TextBox
        Me.txtSecondLevel = New System.Windows.Forms.TextBox
        Me.txtSecondFreq = New System.Windows.Forms.TextBox
        Me.txtFirstLevel = New System.Windows.Forms.TextBox
        Me.txtFirstFreq = New System.Windows.Forms.TextBox
        Me.frmINVM = New System.Windows.Forms.GroupBox
        Me.cmdINVM = New System.Windows.Forms.Button
        Me.ComboINVM = New System.Windows.Forms.ComboBox
        Me.frmAud_SAMP = New System.Windows.Forms.GroupBox
        Me.txtAUD_SAMP = New System.Windows.Forms.TextBox
        Me.frmAUD_SAMPTime = New System.Windows.Forms.GroupBox
        Me.optAUD_SAMPTime100 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime80 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime60 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime40 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime20 = New System.Windows.Forms.RadioButton
        Me.txtAUD_SAMPSamples = New System.Windows.Forms.TextBox
        Me.cmdAUD_SAMP = New System.Windows.Forms.Button
        Me.frmAUD_SAMPRate = New System.Windows.Forms.GroupBox
        Me.optAUD_SAMPRate16 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPRate8 = New System.Windows.Forms.RadioButton
        Me.lblAUD_SAMPData = New System.Windows.Forms.Label
        Me.lblAUD_SAMPSamples = New System.Windows.Forms.Label
        Me.frmAudCtrl = New System.Windows.Forms.GroupBox
        Me.cmdSidetoneOff = New System.Windows.Forms.Button
        Me.cmdSidetoneOn = New System.Windows.Forms.Button
        Me.cmdMFTRightOff = New System.Windows.Forms.Button
        Me.cmdMFTRightOn = New System.Windows.Forms.Button
        Me.cmdMFTLeftOff = New System.Windows.Forms.Button
        Me.cmdMFTLeftOn = New System.Windows.Forms.Button
        Me.cmdNoiseSupOff = New System.Windows.Forms.Button
        Me.cmdEchoCancelOff = New System.Windows.Forms.Button
        Me.cmdVibOff = New System.Windows.Forms.Button
        Me.cmdVibOn = New System.Windows.Forms.Button
        Me.cmdEchoCancelOn = New System.Windows.Forms.Button
        Me.cmdNoiseSupOn = New System.Windows.Forms.Button
        Me.frmRTCC = New System.Windows.Forms.GroupBox
        Me.optRTCCSet = New System.Windows.Forms.RadioButton
        Me.OptRTCCGet = New System.Windows.Forms.RadioButton
        Me.txtRTCCDay = New System.Windows.Forms.TextBox
        Me.txtRTCCTime = New System.Windows.Forms.TextBox
        Me.cmdRTCCExecute = New System.Windows.Forms.Button
        Me.lblRTCCTime = New System.Windows.Forms.Label
        Me.lblRTCCDay = New System.Windows.Forms.Label
        Me.lblRTCCSet = New System.Windows.Forms.Label
        Me.lblRTCCGet = New System.Windows.Forms.Label
        Me.frmAudPath = New System.Windows.Forms.GroupBox
        Me.chkRightChanMute = New System.Windows.Forms.CheckBox
        Me.chkLeftChanMute = New System.Windows.Forms.CheckBox
        Me.chkTxMute = New System.Windows.Forms.CheckBox
        Me.chkRxMute = New System.Windows.Forms.CheckBox
        Me.txtAudPath = New System.Windows.Forms.TextBox
        Me.cmdSetAudPath = New System.Windows.Forms.Button
        Me.comboAudPathInput = New System.Windows.Forms.ComboBox
        Me.comboAudPathOutput = New System.Windows.Forms.ComboBox
        Me.lblAudPathInput = New System.Windows.Forms.Label
        Me.lblAudPathOutput = New System.Windows.Forms.Label
        Me.frmIRDA = New System.Windows.Forms.GroupBox
        Me.cmdIRDADisable = New System.Windows.Forms.Button
        Me.cmdIRDAEnable = New System.Windows.Forms.Button
        Me.txtIRDA = New System.Windows.Forms.TextBox
        Me.frmAudLvl = New System.Windows.Forms.GroupBox
        Me.UpDownAudLvl = New System.Windows.Forms.NumericUpDown
        Me.cmdGetAudLvl = New System.Windows.Forms.Button
        Me.cmdSetAudLvl = New System.Windows.Forms.Button
        Me.frmFactoryByte = New System.Windows.Forms.GroupBox
        Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button
        Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button
        Me.cmdFactoryByteGet = New System.Windows.Forms.Button
        Me.frmMainDispBacklight = New System.Windows.Forms.GroupBox
        Me.chkGreen = New System.Windows.Forms.CheckBox
        Me.chkOrange = New System.Windows.Forms.CheckBox
        Me.chkRed = New System.Windows.Forms.CheckBox
        Me.lblMainDisplayBacklight = New System.Windows.Forms.Label
        Me.frmVersion = New System.Windows.Forms.GroupBox
        Me.ComboGetVersion = New System.Windows.Forms.ComboBox
        Me.cmdGetVersion = New System.Windows.Forms.Button
        Me.txtGetVersion = New System.Windows.Forms.TextBox
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox
        Me.opt3Freqs = New System.Windows.Forms.RadioButton
        Me.opt2Freqs = New System.Windows.Forms.RadioButton
        Me.opt1Freq = New System.Windows.Forms.RadioButton
        Me.cmdStopGeneratingTone = New System.Windows.Forms.Button
        Me.cmdGenerateTone = New System.Windows.Forms.Button
        Me.lblFrequency3 = New System.Windows.Forms.Label
        Me.lblFrequency2 = New System.Windows.Forms.Label
        Me.lblFrequency1 = New System.Windows.Forms.Label
        Me.lblLevel3 = New System.Windows.Forms.Label
        Me.lblLevel2 = New System.Windows.Forms.Label
        Me.lblLevel1 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblAUDTNGEN = New System.Windows.Forms.Label
        Me.frmAlert = New System.Windows.Forms.GroupBox
        Me.cmdAlertDisable = New System.Windows.Forms.Button
        Me.cmdAlertEnable = New System.Windows.Forms.Button
        Me.optAlertClassic = New System.Windows.Forms.RadioButton
        Me.optAlertContinental = New System.Windows.Forms.RadioButton
        Me.optAlertAttention = New System.Windows.Forms.RadioButton
        Me.optAlertDingDong = New System.Windows.Forms.RadioButton
        Me.optAlertBeep = New System.Windows.Forms.RadioButton
        Me.frmMisc = New System.Windows.Forms.GroupBox
        Me.cmdPWROFF = New System.Windows.Forms.Button
        Me.cmdAutoCycleEnable = New System.Windows.Forms.Button
        Me.frmAudTnLst = New System.Windows.Forms.GroupBox
        Me.cmdDisableTone = New System.Windows.Forms.Button
        Me.cmdEnableTone = New System.Windows.Forms.Button
        Me.txtTone = New System.Windows.Forms.TextBox
        Me.lblTone = New System.Windows.Forms.Label
        Me.frmFlip = New System.Windows.Forms.GroupBox
        Me.cmdSetFlipClosed = New System.Windows.Forms.Button
        Me.cmdSetFlipOpen = New System.Windows.Forms.Button
        Me.cmdGetFlipState = New System.Windows.Forms.Button
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblFlipState = New System.Windows.Forms.Label
        Me.frmTstDisp = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxTST_DISPShiftPeriod = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftPeriod = New System.Windows.Forms.Label
        Me.ComboBoxTST_DISPShift = New System.Windows.Forms.ComboBox
        Me.ButtonTST_DISPShift = New System.Windows.Forms.Button
        Me.TextBoxTST_DISPShiftNumPixels = New System.Windows.Forms.TextBox
        Me.LabelTST_DISPShiftNumPixels = New System.Windows.Forms.Label
        Me.grpRGBFill = New System.Windows.Forms.GroupBox
        Me.cmdRGBFill = New System.Windows.Forms.Button
        Me.txtSupportingData = New System.Windows.Forms.TextBox
        Me.lblSupportingData = New System.Windows.Forms.Label
        Me.frmTstDispPixels = New System.Windows.Forms.GroupBox
        Me.ComboTstDisp = New System.Windows.Forms.ComboBox
        Me.cmdTstDispPreset = New System.Windows.Forms.Button
        Me.cmdSetTstDispExternal = New System.Windows.Forms.Button
        Me.cmdSetTstDispCLI = New System.Windows.Forms.Button
        Me.cmdSetTstDispMain = New System.Windows.Forms.Button
        Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.cmdGetDisplayConfig = New System.Windows.Forms.Button
        Me.lblTstDispChooseDisp = New System.Windows.Forms.Label
        Me.frmLeds = New System.Windows.Forms.GroupBox
        Me.CheckBoxLEDSRegion3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRegion2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSRegion1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSTorlalioLogo = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSBT = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSSOCBCI = New System.Windows.Forms.CheckBox
        Me.CheckBoxLEDSSOL = New System.Windows.Forms.CheckBox
        Me.chkCameraFlash = New System.Windows.Forms.CheckBox
        Me.chkExtKeypad = New System.Windows.Forms.CheckBox
        Me.chkFunLightsWhite = New System.Windows.Forms.CheckBox
        Me.chkFunLightsCyan = New System.Windows.Forms.CheckBox
        Me.chkFunLightsMagenta = New System.Windows.Forms.CheckBox
        Me.chkFunLightsBlue = New System.Windows.Forms.CheckBox
        Me.chkFunLightsYellow = New System.Windows.Forms.CheckBox
        Me.chkFunLightsGreen = New System.Windows.Forms.CheckBox
        Me.chkFunLightsRed = New System.Windows.Forms.CheckBox
        Me.chkFunLightsBlack = New System.Windows.Forms.CheckBox
        Me.chkCameraTorch = New System.Windows.Forms.CheckBox
        Me.chkGreenLed = New System.Windows.Forms.CheckBox
        Me.chkRedLed = New System.Windows.Forms.CheckBox
        Me.chkCLIDisplay = New System.Windows.Forms.CheckBox
        Me.chkMainDisplay = New System.Windows.Forms.CheckBox
        Me.chkKeypad = New System.Windows.Forms.CheckBox
        Me.grpLightSensor = New System.Windows.Forms.GroupBox
        Me.ButtonGetLightSensorP2K05 = New System.Windows.Forms.Button
        Me.TextBoxLightSensor = New System.Windows.Forms.TextBox
        Me.ButtonGetLightSensor = New System.Windows.Forms.Button
        Me.grpAUD_EMU = New System.Windows.Forms.GroupBox
        Me.cmdAUD_EMU = New System.Windows.Forms.Button
        Me.frmPDSVersion = New System.Windows.Forms.GroupBox
        Me.cmdPDSVersion = New System.Windows.Forms.Button
        Me.txtPDSVersion = New System.Windows.Forms.TextBox
        Me.GroupBoxVibrator = New System.Windows.Forms.GroupBox
        Me.ButtonVibratorOff = New System.Windows.Forms.Button
        Me.ButtonVibratorFull = New System.Windows.Forms.Button
        Me.ButtonVibratorThreeQuarter = New System.Windows.Forms.Button
        Me.ButtonVibratorHalf = New System.Windows.Forms.Button
        Me.ButtonVibratorQuarter = New System.Windows.Forms.Button
        Me.frmVSTVersion = New System.Windows.Forms.GroupBox
        Me.cmdVSTVersion = New System.Windows.Forms.Button
        Me.txtVSTVersion = New System.Windows.Forms.TextBox
        Me.GroupBoxMIDI = New System.Windows.Forms.GroupBox
        Me.ButtonMIDIDisable = New System.Windows.Forms.Button
        Me.ButtonMIDIEnable = New System.Windows.Forms.Button
        Me.GroupBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.GroupBox
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable = New System.Windows.Forms.Button
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable = New System.Windows.Forms.Button
        Me.TextBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.TextBox
        Me.LabelAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.Label
        Me.GroupBoxAUD_LPBK = New System.Windows.Forms.GroupBox
        Me.ButtonAUD_LPBK = New System.Windows.Forms.Button
        Me.ComboBoxAUD_LPBK = New System.Windows.Forms.ComboBox
        Me.RadioButtonAUD_LPBKDisable = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUD_LPBKEnable = New System.Windows.Forms.RadioButton
        Me.frmINVM.SuspendLayout()
        Me.frmAud_SAMP.SuspendLayout()
        Me.frmAUD_SAMPTime.SuspendLayout()
        Me.frmAUD_SAMPRate.SuspendLayout()
        Me.frmAudCtrl.SuspendLayout()
        Me.frmRTCC.SuspendLayout()
        Me.frmAudPath.SuspendLayout()
        Me.frmIRDA.SuspendLayout()
        Me.frmAudLvl.SuspendLayout()
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmFactoryByte.SuspendLayout()
        Me.frmMainDispBacklight.SuspendLayout()
        Me.frmVersion.SuspendLayout()
        Me.frmAUDTNGEN.SuspendLayout()
        Me.frmAlert.SuspendLayout()
        Me.frmMisc.SuspendLayout()
        Me.frmAudTnLst.SuspendLayout()
        Me.frmFlip.SuspendLayout()
        Me.frmTstDisp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpRGBFill.SuspendLayout()
        Me.frmTstDispPixels.SuspendLayout()
        Me.frmLeds.SuspendLayout()
        Me.grpLightSensor.SuspendLayout()
        Me.grpAUD_EMU.SuspendLayout()
        Me.frmPDSVersion.SuspendLayout()
        Me.GroupBoxVibrator.SuspendLayout()
        Me.frmVSTVersion.SuspendLayout()
        Me.GroupBoxMIDI.SuspendLayout()
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.SuspendLayout()
        Me.GroupBoxAUD_LPBK.SuspendLayout()
        Me.SuspendLayout()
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
        Me.cmdClear.TabIndex = 45
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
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
        Me.txtThirdLevel.TabIndex = 44
        Me.txtThirdLevel.Text = "7FFF"
        Me.txtThirdLevel.Visible = False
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
        Me.txtThirdFreq.TabIndex = 43
        Me.txtThirdFreq.Visible = False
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
        Me.txtSecondLevel.TabIndex = 42
        Me.txtSecondLevel.Text = "7FFF"
        Me.txtSecondLevel.Visible = False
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
        Me.txtSecondFreq.TabIndex = 41
        Me.txtSecondFreq.Visible = False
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
        Me.txtFirstLevel.TabIndex = 40
        Me.txtFirstLevel.Text = "7FFF"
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
        Me.txtFirstFreq.TabIndex = 39
        '
        'frmINVM
        '
        Me.frmINVM.BackColor = System.Drawing.SystemColors.Control
        Me.frmINVM.Controls.Add(Me.cmdINVM)
        Me.frmINVM.Controls.Add(Me.ComboINVM)
        Me.frmINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmINVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmINVM.Location = New System.Drawing.Point(248, 404)
        Me.frmINVM.Name = "frmINVM"
        Me.frmINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmINVM.Size = New System.Drawing.Size(240, 60)
        Me.frmINVM.TabIndex = 138
        Me.frmINVM.TabStop = False
        Me.frmINVM.Text = "INVM"
        '
        'cmdINVM
        '
        Me.cmdINVM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdINVM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdINVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdINVM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdINVM.Location = New System.Drawing.Point(48, 37)
        Me.cmdINVM.Name = "cmdINVM"
        Me.cmdINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdINVM.Size = New System.Drawing.Size(61, 19)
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
        Me.ComboINVM.Location = New System.Drawing.Point(8, 13)
        Me.ComboINVM.Name = "ComboINVM"
        Me.ComboINVM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboINVM.Size = New System.Drawing.Size(224, 21)
        Me.ComboINVM.TabIndex = 63
        Me.ComboINVM.Text = "Select"
        '
        'frmAud_SAMP
        '
        Me.frmAud_SAMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.frmAUD_SAMPTime)
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMPSamples)
        Me.frmAud_SAMP.Controls.Add(Me.cmdAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.frmAUD_SAMPRate)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPData)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPSamples)
        Me.frmAud_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAud_SAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAud_SAMP.Location = New System.Drawing.Point(600, 335)
        Me.frmAud_SAMP.Name = "frmAud_SAMP"
        Me.frmAud_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAud_SAMP.Size = New System.Drawing.Size(313, 193)
        Me.frmAud_SAMP.TabIndex = 123
        Me.frmAud_SAMP.TabStop = False
        Me.frmAud_SAMP.Text = "AUD_SAMP"
        '
        'txtAUD_SAMP
        '
        Me.txtAUD_SAMP.AcceptsReturn = True
        Me.txtAUD_SAMP.BackColor = System.Drawing.SystemColors.Window
        Me.txtAUD_SAMP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAUD_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAUD_SAMP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAUD_SAMP.Location = New System.Drawing.Point(16, 110)
        Me.txtAUD_SAMP.MaxLength = 0
        Me.txtAUD_SAMP.Multiline = True
        Me.txtAUD_SAMP.Name = "txtAUD_SAMP"
        Me.txtAUD_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAUD_SAMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAUD_SAMP.Size = New System.Drawing.Size(281, 80)
        Me.txtAUD_SAMP.TabIndex = 135
        '
        'frmAUD_SAMPTime
        '
        Me.frmAUD_SAMPTime.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime100)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime80)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime60)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime40)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime20)
        Me.frmAUD_SAMPTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUD_SAMPTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUD_SAMPTime.Location = New System.Drawing.Point(88, 16)
        Me.frmAUD_SAMPTime.Name = "frmAUD_SAMPTime"
        Me.frmAUD_SAMPTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUD_SAMPTime.Size = New System.Drawing.Size(177, 57)
        Me.frmAUD_SAMPTime.TabIndex = 129
        Me.frmAUD_SAMPTime.TabStop = False
        Me.frmAUD_SAMPTime.Text = "Sample Time"
        '
        'optAUD_SAMPTime100
        '
        Me.optAUD_SAMPTime100.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime100.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime100.Location = New System.Drawing.Point(115, 16)
        Me.optAUD_SAMPTime100.Name = "optAUD_SAMPTime100"
        Me.optAUD_SAMPTime100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime100.Size = New System.Drawing.Size(58, 17)
        Me.optAUD_SAMPTime100.TabIndex = 134
        Me.optAUD_SAMPTime100.TabStop = True
        Me.optAUD_SAMPTime100.Text = "100mS"
        Me.optAUD_SAMPTime100.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime80
        '
        Me.optAUD_SAMPTime80.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime80.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime80.Location = New System.Drawing.Point(61, 32)
        Me.optAUD_SAMPTime80.Name = "optAUD_SAMPTime80"
        Me.optAUD_SAMPTime80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime80.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime80.TabIndex = 133
        Me.optAUD_SAMPTime80.TabStop = True
        Me.optAUD_SAMPTime80.Text = "80mS"
        Me.optAUD_SAMPTime80.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime60
        '
        Me.optAUD_SAMPTime60.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime60.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime60.Location = New System.Drawing.Point(61, 16)
        Me.optAUD_SAMPTime60.Name = "optAUD_SAMPTime60"
        Me.optAUD_SAMPTime60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime60.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime60.TabIndex = 132
        Me.optAUD_SAMPTime60.TabStop = True
        Me.optAUD_SAMPTime60.Text = "60mS"
        Me.optAUD_SAMPTime60.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime40
        '
        Me.optAUD_SAMPTime40.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime40.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime40.Location = New System.Drawing.Point(8, 32)
        Me.optAUD_SAMPTime40.Name = "optAUD_SAMPTime40"
        Me.optAUD_SAMPTime40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime40.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime40.TabIndex = 131
        Me.optAUD_SAMPTime40.TabStop = True
        Me.optAUD_SAMPTime40.Text = "40mS"
        Me.optAUD_SAMPTime40.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime20
        '
        Me.optAUD_SAMPTime20.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime20.Checked = True
        Me.optAUD_SAMPTime20.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime20.Location = New System.Drawing.Point(8, 16)
        Me.optAUD_SAMPTime20.Name = "optAUD_SAMPTime20"
        Me.optAUD_SAMPTime20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime20.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime20.TabIndex = 130
        Me.optAUD_SAMPTime20.TabStop = True
        Me.optAUD_SAMPTime20.Text = "20mS"
        Me.optAUD_SAMPTime20.UseVisualStyleBackColor = False
        '
        'txtAUD_SAMPSamples
        '
        Me.txtAUD_SAMPSamples.AcceptsReturn = True
        Me.txtAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Window
        Me.txtAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAUD_SAMPSamples.Location = New System.Drawing.Point(224, 80)
        Me.txtAUD_SAMPSamples.MaxLength = 0
        Me.txtAUD_SAMPSamples.Name = "txtAUD_SAMPSamples"
        Me.txtAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAUD_SAMPSamples.Size = New System.Drawing.Size(41, 20)
        Me.txtAUD_SAMPSamples.TabIndex = 128
        '
        'cmdAUD_SAMP
        '
        Me.cmdAUD_SAMP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAUD_SAMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAUD_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAUD_SAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAUD_SAMP.Location = New System.Drawing.Point(32, 77)
        Me.cmdAUD_SAMP.Name = "cmdAUD_SAMP"
        Me.cmdAUD_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAUD_SAMP.Size = New System.Drawing.Size(57, 19)
        Me.cmdAUD_SAMP.TabIndex = 127
        Me.cmdAUD_SAMP.Text = "Execute"
        Me.cmdAUD_SAMP.UseVisualStyleBackColor = False
        '
        'frmAUD_SAMPRate
        '
        Me.frmAUD_SAMPRate.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUD_SAMPRate.Controls.Add(Me.optAUD_SAMPRate16)
        Me.frmAUD_SAMPRate.Controls.Add(Me.optAUD_SAMPRate8)
        Me.frmAUD_SAMPRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUD_SAMPRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUD_SAMPRate.Location = New System.Drawing.Point(8, 16)
        Me.frmAUD_SAMPRate.Name = "frmAUD_SAMPRate"
        Me.frmAUD_SAMPRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUD_SAMPRate.Size = New System.Drawing.Size(81, 57)
        Me.frmAUD_SAMPRate.TabIndex = 124
        Me.frmAUD_SAMPRate.TabStop = False
        Me.frmAUD_SAMPRate.Text = "Sample Rate"
        '
        'optAUD_SAMPRate16
        '
        Me.optAUD_SAMPRate16.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate16.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate16.Location = New System.Drawing.Point(8, 32)
        Me.optAUD_SAMPRate16.Name = "optAUD_SAMPRate16"
        Me.optAUD_SAMPRate16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate16.Size = New System.Drawing.Size(57, 17)
        Me.optAUD_SAMPRate16.TabIndex = 126
        Me.optAUD_SAMPRate16.TabStop = True
        Me.optAUD_SAMPRate16.Text = "16 kHz"
        Me.optAUD_SAMPRate16.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPRate8
        '
        Me.optAUD_SAMPRate8.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate8.Checked = True
        Me.optAUD_SAMPRate8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate8.Location = New System.Drawing.Point(8, 16)
        Me.optAUD_SAMPRate8.Name = "optAUD_SAMPRate8"
        Me.optAUD_SAMPRate8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate8.Size = New System.Drawing.Size(65, 17)
        Me.optAUD_SAMPRate8.TabIndex = 125
        Me.optAUD_SAMPRate8.TabStop = True
        Me.optAUD_SAMPRate8.Text = "8 kHz"
        Me.optAUD_SAMPRate8.UseVisualStyleBackColor = False
        '
        'lblAUD_SAMPData
        '
        Me.lblAUD_SAMPData.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPData.Location = New System.Drawing.Point(16, 96)
        Me.lblAUD_SAMPData.Name = "lblAUD_SAMPData"
        Me.lblAUD_SAMPData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPData.Size = New System.Drawing.Size(81, 17)
        Me.lblAUD_SAMPData.TabIndex = 137
        Me.lblAUD_SAMPData.Text = "Returned Data"
        '
        'lblAUD_SAMPSamples
        '
        Me.lblAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPSamples.Location = New System.Drawing.Point(120, 80)
        Me.lblAUD_SAMPSamples.Name = "lblAUD_SAMPSamples"
        Me.lblAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPSamples.Size = New System.Drawing.Size(105, 17)
        Me.lblAUD_SAMPSamples.TabIndex = 136
        Me.lblAUD_SAMPSamples.Text = "# Samples Returned"
        '
        'frmAudCtrl
        '
        Me.frmAudCtrl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudCtrl.Controls.Add(Me.cmdSidetoneOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdSidetoneOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdMFTRightOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdMFTRightOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdMFTLeftOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdMFTLeftOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdEchoCancelOn)
        Me.frmAudCtrl.Controls.Add(Me.cmdNoiseSupOn)
        Me.frmAudCtrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudCtrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudCtrl.Location = New System.Drawing.Point(405, 270)
        Me.frmAudCtrl.Name = "frmAudCtrl"
        Me.frmAudCtrl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudCtrl.Size = New System.Drawing.Size(507, 65)
        Me.frmAudCtrl.TabIndex = 114
        Me.frmAudCtrl.TabStop = False
        Me.frmAudCtrl.Text = "AUD_CTRL"
        '
        'cmdSidetoneOff
        '
        Me.cmdSidetoneOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSidetoneOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSidetoneOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSidetoneOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSidetoneOff.Location = New System.Drawing.Point(75, 34)
        Me.cmdSidetoneOff.Name = "cmdSidetoneOff"
        Me.cmdSidetoneOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSidetoneOff.Size = New System.Drawing.Size(80, 19)
        Me.cmdSidetoneOff.TabIndex = 117
        Me.cmdSidetoneOff.Text = "Sidetone OFF"
        Me.cmdSidetoneOff.UseVisualStyleBackColor = False
        '
        'cmdSidetoneOn
        '
        Me.cmdSidetoneOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSidetoneOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSidetoneOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSidetoneOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSidetoneOn.Location = New System.Drawing.Point(75, 16)
        Me.cmdSidetoneOn.Name = "cmdSidetoneOn"
        Me.cmdSidetoneOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSidetoneOn.Size = New System.Drawing.Size(80, 19)
        Me.cmdSidetoneOn.TabIndex = 118
        Me.cmdSidetoneOn.Text = "Sidetone ON "
        Me.cmdSidetoneOn.UseVisualStyleBackColor = False
        '
        'cmdMFTRightOff
        '
        Me.cmdMFTRightOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMFTRightOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMFTRightOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMFTRightOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMFTRightOff.Location = New System.Drawing.Point(417, 34)
        Me.cmdMFTRightOff.Name = "cmdMFTRightOff"
        Me.cmdMFTRightOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMFTRightOff.Size = New System.Drawing.Size(85, 19)
        Me.cmdMFTRightOff.TabIndex = 125
        Me.cmdMFTRightOff.Text = "MFT Right OFF"
        Me.cmdMFTRightOff.UseVisualStyleBackColor = False
        '
        'cmdMFTRightOn
        '
        Me.cmdMFTRightOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMFTRightOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMFTRightOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMFTRightOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMFTRightOn.Location = New System.Drawing.Point(417, 16)
        Me.cmdMFTRightOn.Name = "cmdMFTRightOn"
        Me.cmdMFTRightOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMFTRightOn.Size = New System.Drawing.Size(85, 19)
        Me.cmdMFTRightOn.TabIndex = 126
        Me.cmdMFTRightOn.Text = "MFT Right ON"
        Me.cmdMFTRightOn.UseVisualStyleBackColor = False
        '
        'cmdMFTLeftOff
        '
        Me.cmdMFTLeftOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMFTLeftOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMFTLeftOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMFTLeftOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMFTLeftOff.Location = New System.Drawing.Point(338, 34)
        Me.cmdMFTLeftOff.Name = "cmdMFTLeftOff"
        Me.cmdMFTLeftOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMFTLeftOff.Size = New System.Drawing.Size(79, 19)
        Me.cmdMFTLeftOff.TabIndex = 123
        Me.cmdMFTLeftOff.Text = "MFT Left OFF"
        Me.cmdMFTLeftOff.UseVisualStyleBackColor = False
        '
        'cmdMFTLeftOn
        '
        Me.cmdMFTLeftOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMFTLeftOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMFTLeftOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMFTLeftOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMFTLeftOn.Location = New System.Drawing.Point(338, 16)
        Me.cmdMFTLeftOn.Name = "cmdMFTLeftOn"
        Me.cmdMFTLeftOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMFTLeftOn.Size = New System.Drawing.Size(79, 19)
        Me.cmdMFTLeftOn.TabIndex = 124
        Me.cmdMFTLeftOn.Text = "MFT Left ON"
        Me.cmdMFTLeftOn.UseVisualStyleBackColor = False
        '
        'cmdNoiseSupOff
        '
        Me.cmdNoiseSupOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNoiseSupOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNoiseSupOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNoiseSupOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNoiseSupOff.Location = New System.Drawing.Point(243, 34)
        Me.cmdNoiseSupOff.Name = "cmdNoiseSupOff"
        Me.cmdNoiseSupOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNoiseSupOff.Size = New System.Drawing.Size(96, 19)
        Me.cmdNoiseSupOff.TabIndex = 115
        Me.cmdNoiseSupOff.Text = "Noise Supp. OFF"
        Me.cmdNoiseSupOff.UseVisualStyleBackColor = False
        '
        'cmdEchoCancelOff
        '
        Me.cmdEchoCancelOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEchoCancelOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEchoCancelOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEchoCancelOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEchoCancelOff.Location = New System.Drawing.Point(155, 34)
        Me.cmdEchoCancelOff.Name = "cmdEchoCancelOff"
        Me.cmdEchoCancelOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEchoCancelOff.Size = New System.Drawing.Size(88, 19)
        Me.cmdEchoCancelOff.TabIndex = 119
        Me.cmdEchoCancelOff.Text = "Echo Cncl. OFF"
        Me.cmdEchoCancelOff.UseVisualStyleBackColor = False
        '
        'cmdVibOff
        '
        Me.cmdVibOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOff.Location = New System.Drawing.Point(4, 34)
        Me.cmdVibOff.Name = "cmdVibOff"
        Me.cmdVibOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOff.Size = New System.Drawing.Size(74, 19)
        Me.cmdVibOff.TabIndex = 121
        Me.cmdVibOff.Text = "Vibrator OFF"
        Me.cmdVibOff.UseVisualStyleBackColor = False
        '
        'cmdVibOn
        '
        Me.cmdVibOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOn.Location = New System.Drawing.Point(4, 16)
        Me.cmdVibOn.Name = "cmdVibOn"
        Me.cmdVibOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOn.Size = New System.Drawing.Size(74, 19)
        Me.cmdVibOn.TabIndex = 122
        Me.cmdVibOn.Text = "Vibrator ON"
        Me.cmdVibOn.UseVisualStyleBackColor = False
        '
        'cmdEchoCancelOn
        '
        Me.cmdEchoCancelOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEchoCancelOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEchoCancelOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEchoCancelOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEchoCancelOn.Location = New System.Drawing.Point(155, 16)
        Me.cmdEchoCancelOn.Name = "cmdEchoCancelOn"
        Me.cmdEchoCancelOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEchoCancelOn.Size = New System.Drawing.Size(88, 19)
        Me.cmdEchoCancelOn.TabIndex = 120
        Me.cmdEchoCancelOn.Text = "Echo Cncl. ON "
        Me.cmdEchoCancelOn.UseVisualStyleBackColor = False
        '
        'cmdNoiseSupOn
        '
        Me.cmdNoiseSupOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNoiseSupOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNoiseSupOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNoiseSupOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNoiseSupOn.Location = New System.Drawing.Point(243, 16)
        Me.cmdNoiseSupOn.Name = "cmdNoiseSupOn"
        Me.cmdNoiseSupOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNoiseSupOn.Size = New System.Drawing.Size(96, 19)
        Me.cmdNoiseSupOn.TabIndex = 116
        Me.cmdNoiseSupOn.Text = "Noise Supp. ON"
        Me.cmdNoiseSupOn.UseVisualStyleBackColor = False
        '
        'frmRTCC
        '
        Me.frmRTCC.BackColor = System.Drawing.SystemColors.Control
        Me.frmRTCC.Controls.Add(Me.optRTCCSet)
        Me.frmRTCC.Controls.Add(Me.OptRTCCGet)
        Me.frmRTCC.Controls.Add(Me.txtRTCCDay)
        Me.frmRTCC.Controls.Add(Me.txtRTCCTime)
        Me.frmRTCC.Controls.Add(Me.cmdRTCCExecute)
        Me.frmRTCC.Controls.Add(Me.lblRTCCTime)
        Me.frmRTCC.Controls.Add(Me.lblRTCCDay)
        Me.frmRTCC.Controls.Add(Me.lblRTCCSet)
        Me.frmRTCC.Controls.Add(Me.lblRTCCGet)
        Me.frmRTCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRTCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRTCC.Location = New System.Drawing.Point(0, 368)
        Me.frmRTCC.Name = "frmRTCC"
        Me.frmRTCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRTCC.Size = New System.Drawing.Size(242, 65)
        Me.frmRTCC.TabIndex = 104
        Me.frmRTCC.TabStop = False
        Me.frmRTCC.Text = "RTCC"
        '
        'optRTCCSet
        '
        Me.optRTCCSet.BackColor = System.Drawing.SystemColors.Control
        Me.optRTCCSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRTCCSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRTCCSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRTCCSet.Location = New System.Drawing.Point(8, 16)
        Me.optRTCCSet.Name = "optRTCCSet"
        Me.optRTCCSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRTCCSet.Size = New System.Drawing.Size(17, 17)
        Me.optRTCCSet.TabIndex = 109
        Me.optRTCCSet.TabStop = True
        Me.optRTCCSet.Text = "Option1"
        Me.optRTCCSet.UseVisualStyleBackColor = False
        '
        'OptRTCCGet
        '
        Me.OptRTCCGet.BackColor = System.Drawing.SystemColors.Control
        Me.OptRTCCGet.Checked = True
        Me.OptRTCCGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptRTCCGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptRTCCGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptRTCCGet.Location = New System.Drawing.Point(8, 34)
        Me.OptRTCCGet.Name = "OptRTCCGet"
        Me.OptRTCCGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptRTCCGet.Size = New System.Drawing.Size(17, 17)
        Me.OptRTCCGet.TabIndex = 108
        Me.OptRTCCGet.TabStop = True
        Me.OptRTCCGet.Text = "Option2"
        Me.OptRTCCGet.UseVisualStyleBackColor = False
        '
        'txtRTCCDay
        '
        Me.txtRTCCDay.AcceptsReturn = True
        Me.txtRTCCDay.BackColor = System.Drawing.SystemColors.Window
        Me.txtRTCCDay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTCCDay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRTCCDay.Location = New System.Drawing.Point(136, 16)
        Me.txtRTCCDay.MaxLength = 4
        Me.txtRTCCDay.Name = "txtRTCCDay"
        Me.txtRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRTCCDay.Size = New System.Drawing.Size(41, 20)
        Me.txtRTCCDay.TabIndex = 107
        '
        'txtRTCCTime
        '
        Me.txtRTCCTime.AcceptsReturn = True
        Me.txtRTCCTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtRTCCTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTCCTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRTCCTime.Location = New System.Drawing.Point(136, 39)
        Me.txtRTCCTime.MaxLength = 8
        Me.txtRTCCTime.Name = "txtRTCCTime"
        Me.txtRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRTCCTime.Size = New System.Drawing.Size(60, 20)
        Me.txtRTCCTime.TabIndex = 106
        Me.txtRTCCTime.Text = "00"
        '
        'cmdRTCCExecute
        '
        Me.cmdRTCCExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRTCCExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRTCCExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRTCCExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRTCCExecute.Location = New System.Drawing.Point(184, 16)
        Me.cmdRTCCExecute.Name = "cmdRTCCExecute"
        Me.cmdRTCCExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRTCCExecute.Size = New System.Drawing.Size(54, 19)
        Me.cmdRTCCExecute.TabIndex = 105
        Me.cmdRTCCExecute.Text = "Execute"
        Me.cmdRTCCExecute.UseVisualStyleBackColor = False
        '
        'lblRTCCTime
        '
        Me.lblRTCCTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCTime.Location = New System.Drawing.Point(64, 40)
        Me.lblRTCCTime.Name = "lblRTCCTime"
        Me.lblRTCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCTime.Size = New System.Drawing.Size(63, 17)
        Me.lblRTCCTime.TabIndex = 110
        Me.lblRTCCTime.Text = "Time of Day:"
        Me.lblRTCCTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRTCCDay
        '
        Me.lblRTCCDay.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCDay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCDay.Location = New System.Drawing.Point(64, 18)
        Me.lblRTCCDay.Name = "lblRTCCDay"
        Me.lblRTCCDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCDay.Size = New System.Drawing.Size(63, 17)
        Me.lblRTCCDay.TabIndex = 111
        Me.lblRTCCDay.Text = "Day Counter:"
        Me.lblRTCCDay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRTCCSet
        '
        Me.lblRTCCSet.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCSet.Location = New System.Drawing.Point(25, 19)
        Me.lblRTCCSet.Name = "lblRTCCSet"
        Me.lblRTCCSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCSet.Size = New System.Drawing.Size(65, 14)
        Me.lblRTCCSet.TabIndex = 113
        Me.lblRTCCSet.Text = "Set"
        '
        'lblRTCCGet
        '
        Me.lblRTCCGet.BackColor = System.Drawing.SystemColors.Control
        Me.lblRTCCGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRTCCGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTCCGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRTCCGet.Location = New System.Drawing.Point(24, 35)
        Me.lblRTCCGet.Name = "lblRTCCGet"
        Me.lblRTCCGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRTCCGet.Size = New System.Drawing.Size(57, 14)
        Me.lblRTCCGet.TabIndex = 112
        Me.lblRTCCGet.Text = "Get"
        '
        'frmAudPath
        '
        Me.frmAudPath.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudPath.Controls.Add(Me.chkRightChanMute)
        Me.frmAudPath.Controls.Add(Me.chkLeftChanMute)
        Me.frmAudPath.Controls.Add(Me.chkTxMute)
        Me.frmAudPath.Controls.Add(Me.chkRxMute)
        Me.frmAudPath.Controls.Add(Me.txtAudPath)
        Me.frmAudPath.Controls.Add(Me.cmdSetAudPath)
        Me.frmAudPath.Controls.Add(Me.comboAudPathInput)
        Me.frmAudPath.Controls.Add(Me.comboAudPathOutput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathInput)
        Me.frmAudPath.Controls.Add(Me.lblAudPathOutput)
        Me.frmAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudPath.Location = New System.Drawing.Point(496, 172)
        Me.frmAudPath.Name = "frmAudPath"
        Me.frmAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudPath.Size = New System.Drawing.Size(245, 98)
        Me.frmAudPath.TabIndex = 97
        Me.frmAudPath.TabStop = False
        Me.frmAudPath.Text = "AUD_PATH"
        '
        'chkRightChanMute
        '
        Me.chkRightChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRightChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRightChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRightChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRightChanMute.Location = New System.Drawing.Point(112, 80)
        Me.chkRightChanMute.Name = "chkRightChanMute"
        Me.chkRightChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRightChanMute.Size = New System.Drawing.Size(94, 15)
        Me.chkRightChanMute.TabIndex = 147
        Me.chkRightChanMute.Text = "R. Chan MUTE"
        Me.chkRightChanMute.UseVisualStyleBackColor = False
        '
        'chkLeftChanMute
        '
        Me.chkLeftChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkLeftChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLeftChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeftChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeftChanMute.Location = New System.Drawing.Point(112, 64)
        Me.chkLeftChanMute.Name = "chkLeftChanMute"
        Me.chkLeftChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLeftChanMute.Size = New System.Drawing.Size(94, 15)
        Me.chkLeftChanMute.TabIndex = 146
        Me.chkLeftChanMute.Text = "L. Chan MUTE"
        Me.chkLeftChanMute.UseVisualStyleBackColor = False
        '
        'chkTxMute
        '
        Me.chkTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkTxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTxMute.Location = New System.Drawing.Point(32, 64)
        Me.chkTxMute.Name = "chkTxMute"
        Me.chkTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTxMute.Size = New System.Drawing.Size(70, 15)
        Me.chkTxMute.TabIndex = 145
        Me.chkTxMute.Text = "TX MUTE"
        Me.chkTxMute.UseVisualStyleBackColor = False
        '
        'chkRxMute
        '
        Me.chkRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRxMute.Location = New System.Drawing.Point(32, 80)
        Me.chkRxMute.Name = "chkRxMute"
        Me.chkRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRxMute.Size = New System.Drawing.Size(70, 15)
        Me.chkRxMute.TabIndex = 144
        Me.chkRxMute.Text = "RX MUTE"
        Me.chkRxMute.UseVisualStyleBackColor = False
        '
        'txtAudPath
        '
        Me.txtAudPath.AcceptsReturn = True
        Me.txtAudPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtAudPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAudPath.Enabled = False
        Me.txtAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAudPath.Location = New System.Drawing.Point(200, 42)
        Me.txtAudPath.MaxLength = 0
        Me.txtAudPath.Name = "txtAudPath"
        Me.txtAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudPath.Size = New System.Drawing.Size(39, 20)
        Me.txtAudPath.TabIndex = 101
        Me.txtAudPath.Text = "0000"
        Me.txtAudPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetAudPath
        '
        Me.cmdSetAudPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudPath.Location = New System.Drawing.Point(200, 17)
        Me.cmdSetAudPath.Name = "cmdSetAudPath"
        Me.cmdSetAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudPath.Size = New System.Drawing.Size(39, 19)
        Me.cmdSetAudPath.TabIndex = 100
        Me.cmdSetAudPath.Text = "Set"
        Me.cmdSetAudPath.UseVisualStyleBackColor = False
        '
        'comboAudPathInput
        '
        Me.comboAudPathInput.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathInput.Items.AddRange(New Object() {"99 -  (Manual Entry)", "00 - As Is (Prev Set Path)", "01 - Mute Input Path", "02 - Internal Mic", "03 - External Audio (CE Bus)", "04 - Boom Mic", "07 - BT TS 1", "08 - BT TS 2", "09 - BT TS 3", "14 - Stereo both"})
        Me.comboAudPathInput.Location = New System.Drawing.Point(44, 16)
        Me.comboAudPathInput.Name = "comboAudPathInput"
        Me.comboAudPathInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathInput.Size = New System.Drawing.Size(153, 21)
        Me.comboAudPathInput.TabIndex = 99
        Me.comboAudPathInput.Text = "Audio Input Path"
        '
        'comboAudPathOutput
        '
        Me.comboAudPathOutput.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathOutput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathOutput.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - As Is (Prev Set Path)", "01 - Mute Output Path", "02 - Internal Speaker", "03 - Alert", "04 - External Audio (CE Bus)", "05 - SpeakerPhone", "06 - Boom Speaker", "11 - BT TS 1", "12 - BT TS 2", "13 - BT TS 3"})
        Me.comboAudPathOutput.Location = New System.Drawing.Point(44, 40)
        Me.comboAudPathOutput.Name = "comboAudPathOutput"
        Me.comboAudPathOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathOutput.Size = New System.Drawing.Size(153, 21)
        Me.comboAudPathOutput.TabIndex = 98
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
        Me.lblAudPathInput.TabIndex = 103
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
        Me.lblAudPathOutput.Size = New System.Drawing.Size(35, 13)
        Me.lblAudPathOutput.TabIndex = 102
        Me.lblAudPathOutput.Text = "Output:"
        Me.lblAudPathOutput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmIRDA
        '
        Me.frmIRDA.BackColor = System.Drawing.SystemColors.Control
        Me.frmIRDA.Controls.Add(Me.cmdIRDADisable)
        Me.frmIRDA.Controls.Add(Me.cmdIRDAEnable)
        Me.frmIRDA.Controls.Add(Me.txtIRDA)
        Me.frmIRDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIRDA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIRDA.Location = New System.Drawing.Point(176, 224)
        Me.frmIRDA.Name = "frmIRDA"
        Me.frmIRDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIRDA.Size = New System.Drawing.Size(90, 73)
        Me.frmIRDA.TabIndex = 84
        Me.frmIRDA.TabStop = False
        Me.frmIRDA.Text = "IRDA"
        '
        'cmdIRDADisable
        '
        Me.cmdIRDADisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIRDADisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIRDADisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIRDADisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIRDADisable.Location = New System.Drawing.Point(8, 36)
        Me.cmdIRDADisable.Name = "cmdIRDADisable"
        Me.cmdIRDADisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIRDADisable.Size = New System.Drawing.Size(50, 22)
        Me.cmdIRDADisable.TabIndex = 86
        Me.cmdIRDADisable.Text = "Disable"
        Me.cmdIRDADisable.UseVisualStyleBackColor = False
        '
        'cmdIRDAEnable
        '
        Me.cmdIRDAEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIRDAEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIRDAEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIRDAEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIRDAEnable.Location = New System.Drawing.Point(8, 15)
        Me.cmdIRDAEnable.Name = "cmdIRDAEnable"
        Me.cmdIRDAEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIRDAEnable.Size = New System.Drawing.Size(50, 22)
        Me.cmdIRDAEnable.TabIndex = 87
        Me.cmdIRDAEnable.Text = "Enable"
        Me.cmdIRDAEnable.UseVisualStyleBackColor = False
        '
        'txtIRDA
        '
        Me.txtIRDA.AcceptsReturn = True
        Me.txtIRDA.BackColor = System.Drawing.SystemColors.Window
        Me.txtIRDA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIRDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIRDA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIRDA.Location = New System.Drawing.Point(60, 24)
        Me.txtIRDA.MaxLength = 0
        Me.txtIRDA.Name = "txtIRDA"
        Me.txtIRDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIRDA.Size = New System.Drawing.Size(25, 20)
        Me.txtIRDA.TabIndex = 85
        '
        'frmAudLvl
        '
        Me.frmAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudLvl.Controls.Add(Me.UpDownAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdGetAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdSetAudLvl)
        Me.frmAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudLvl.Location = New System.Drawing.Point(760, 0)
        Me.frmAudLvl.Name = "frmAudLvl"
        Me.frmAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudLvl.Size = New System.Drawing.Size(97, 56)
        Me.frmAudLvl.TabIndex = 79
        Me.frmAudLvl.TabStop = False
        Me.frmAudLvl.Text = "AUD_LVL"
        '
        'UpDownAudLvl
        '
        Me.UpDownAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownAudLvl.Location = New System.Drawing.Point(8, 24)
        Me.UpDownAudLvl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.UpDownAudLvl.Name = "UpDownAudLvl"
        Me.UpDownAudLvl.Size = New System.Drawing.Size(40, 20)
        Me.UpDownAudLvl.TabIndex = 135
        Me.UpDownAudLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownAudLvl.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cmdGetAudLvl
        '
        Me.cmdGetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetAudLvl.Location = New System.Drawing.Point(56, 34)
        Me.cmdGetAudLvl.Name = "cmdGetAudLvl"
        Me.cmdGetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetAudLvl.Size = New System.Drawing.Size(35, 19)
        Me.cmdGetAudLvl.TabIndex = 80
        Me.cmdGetAudLvl.Text = "Get"
        Me.cmdGetAudLvl.UseVisualStyleBackColor = False
        '
        'cmdSetAudLvl
        '
        Me.cmdSetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudLvl.Location = New System.Drawing.Point(56, 16)
        Me.cmdSetAudLvl.Name = "cmdSetAudLvl"
        Me.cmdSetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudLvl.Size = New System.Drawing.Size(35, 19)
        Me.cmdSetAudLvl.TabIndex = 81
        Me.cmdSetAudLvl.Text = "Set"
        Me.cmdSetAudLvl.UseVisualStyleBackColor = False
        '
        'frmFactoryByte
        '
        Me.frmFactoryByte.BackColor = System.Drawing.SystemColors.Control
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
        Me.frmFactoryByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFactoryByte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFactoryByte.Location = New System.Drawing.Point(88, 224)
        Me.frmFactoryByte.Name = "frmFactoryByte"
        Me.frmFactoryByte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFactoryByte.Size = New System.Drawing.Size(81, 73)
        Me.frmFactoryByte.TabIndex = 66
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
        Me.cmdFactoryByteSetOut.TabIndex = 67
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
        Me.cmdFactoryByteSetIn.TabIndex = 68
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
        Me.cmdFactoryByteGet.TabIndex = 69
        Me.cmdFactoryByteGet.Text = "Get"
        Me.cmdFactoryByteGet.UseVisualStyleBackColor = False
        '
        'frmMainDispBacklight
        '
        Me.frmMainDispBacklight.BackColor = System.Drawing.SystemColors.Control
        Me.frmMainDispBacklight.Controls.Add(Me.chkGreen)
        Me.frmMainDispBacklight.Controls.Add(Me.chkOrange)
        Me.frmMainDispBacklight.Controls.Add(Me.chkRed)
        Me.frmMainDispBacklight.Controls.Add(Me.lblMainDisplayBacklight)
        Me.frmMainDispBacklight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMainDispBacklight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMainDispBacklight.Location = New System.Drawing.Point(405, 0)
        Me.frmMainDispBacklight.Name = "frmMainDispBacklight"
        Me.frmMainDispBacklight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMainDispBacklight.Size = New System.Drawing.Size(129, 129)
        Me.frmMainDispBacklight.TabIndex = 54
        Me.frmMainDispBacklight.TabStop = False
        Me.frmMainDispBacklight.Text = "Main Display Backlight"
        '
        'chkGreen
        '
        Me.chkGreen.BackColor = System.Drawing.SystemColors.Control
        Me.chkGreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGreen.Location = New System.Drawing.Point(8, 84)
        Me.chkGreen.Name = "chkGreen"
        Me.chkGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGreen.Size = New System.Drawing.Size(107, 17)
        Me.chkGreen.TabIndex = 57
        Me.chkGreen.Text = "Green Backlight"
        Me.chkGreen.UseVisualStyleBackColor = False
        '
        'chkOrange
        '
        Me.chkOrange.BackColor = System.Drawing.SystemColors.Control
        Me.chkOrange.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOrange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOrange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOrange.Location = New System.Drawing.Point(8, 104)
        Me.chkOrange.Name = "chkOrange"
        Me.chkOrange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkOrange.Size = New System.Drawing.Size(110, 17)
        Me.chkOrange.TabIndex = 56
        Me.chkOrange.Text = "Orange Backlight"
        Me.chkOrange.UseVisualStyleBackColor = False
        '
        'chkRed
        '
        Me.chkRed.BackColor = System.Drawing.SystemColors.Control
        Me.chkRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRed.Location = New System.Drawing.Point(8, 64)
        Me.chkRed.Name = "chkRed"
        Me.chkRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRed.Size = New System.Drawing.Size(97, 17)
        Me.chkRed.TabIndex = 55
        Me.chkRed.Text = "Red Backlight"
        Me.chkRed.UseVisualStyleBackColor = False
        '
        'lblMainDisplayBacklight
        '
        Me.lblMainDisplayBacklight.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainDisplayBacklight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainDisplayBacklight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainDisplayBacklight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainDisplayBacklight.Location = New System.Drawing.Point(8, 18)
        Me.lblMainDisplayBacklight.Name = "lblMainDisplayBacklight"
        Me.lblMainDisplayBacklight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainDisplayBacklight.Size = New System.Drawing.Size(105, 41)
        Me.lblMainDisplayBacklight.TabIndex = 58
        Me.lblMainDisplayBacklight.Text = "For use with displays capable of displaying three colors only!"
        '
        'frmVersion
        '
        Me.frmVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmVersion.Controls.Add(Me.ComboGetVersion)
        Me.frmVersion.Controls.Add(Me.cmdGetVersion)
        Me.frmVersion.Controls.Add(Me.txtGetVersion)
        Me.frmVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVersion.Location = New System.Drawing.Point(0, 300)
        Me.frmVersion.Name = "frmVersion"
        Me.frmVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVersion.Size = New System.Drawing.Size(185, 64)
        Me.frmVersion.TabIndex = 50
        Me.frmVersion.TabStop = False
        Me.frmVersion.Text = "VERSION"
        '
        'ComboGetVersion
        '
        Me.ComboGetVersion.BackColor = System.Drawing.SystemColors.Window
        Me.ComboGetVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGetVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboGetVersion.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Platform", "0002 - DSP", "0003 - Hardware", "0004 - Language Pack ID", "FFFF - Release Label", "1001 - GPS Chipset", "0006 - DRM Label", "2000 - AP Platform", "0007 - Preloaded Content", "0008 - AP Language Pack", "0009 - AP Setup", "110C - VST Language String", "110F - RF Chipset Version", "1200 - Bootloader", "110D - SPL/Stack Information"})
        Me.ComboGetVersion.Location = New System.Drawing.Point(8, 16)
        Me.ComboGetVersion.Name = "ComboGetVersion"
        Me.ComboGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboGetVersion.Size = New System.Drawing.Size(129, 21)
        Me.ComboGetVersion.TabIndex = 53
        Me.ComboGetVersion.Text = "< Select Parameter >"
        '
        'cmdGetVersion
        '
        Me.cmdGetVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetVersion.Location = New System.Drawing.Point(144, 16)
        Me.cmdGetVersion.Name = "cmdGetVersion"
        Me.cmdGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetVersion.Size = New System.Drawing.Size(33, 21)
        Me.cmdGetVersion.TabIndex = 52
        Me.cmdGetVersion.Text = "Get"
        Me.cmdGetVersion.UseVisualStyleBackColor = False
        '
        'txtGetVersion
        '
        Me.txtGetVersion.AcceptsReturn = True
        Me.txtGetVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetVersion.Location = New System.Drawing.Point(8, 40)
        Me.txtGetVersion.MaxLength = 0
        Me.txtGetVersion.Name = "txtGetVersion"
        Me.txtGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetVersion.Size = New System.Drawing.Size(169, 20)
        Me.txtGetVersion.TabIndex = 51
        '
        'frmAUDTNGEN
        '
        Me.frmAUDTNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtThirdFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstLevel)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.opt3Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt2Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt1Freq)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel3)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblLevel1)
        Me.frmAUDTNGEN.Controls.Add(Me.Line3)
        Me.frmAUDTNGEN.Controls.Add(Me.Line2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
        Me.frmAUDTNGEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUDTNGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(544, 0)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(209, 172)
        Me.frmAUDTNGEN.TabIndex = 33
        Me.frmAUDTNGEN.TabStop = False
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
        '
        'opt3Freqs
        '
        Me.opt3Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.opt3Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt3Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3Freqs.Location = New System.Drawing.Point(140, 56)
        Me.opt3Freqs.Name = "opt3Freqs"
        Me.opt3Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3Freqs.Size = New System.Drawing.Size(63, 17)
        Me.opt3Freqs.TabIndex = 38
        Me.opt3Freqs.TabStop = True
        Me.opt3Freqs.Text = "3 Freqs."
        Me.opt3Freqs.UseVisualStyleBackColor = False
        '
        'opt2Freqs
        '
        Me.opt2Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.opt2Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt2Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Freqs.Location = New System.Drawing.Point(73, 56)
        Me.opt2Freqs.Name = "opt2Freqs"
        Me.opt2Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Freqs.Size = New System.Drawing.Size(63, 17)
        Me.opt2Freqs.TabIndex = 37
        Me.opt2Freqs.TabStop = True
        Me.opt2Freqs.Text = "2 Freqs."
        Me.opt2Freqs.UseVisualStyleBackColor = False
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
        Me.opt1Freq.Size = New System.Drawing.Size(58, 17)
        Me.opt1Freq.TabIndex = 36
        Me.opt1Freq.TabStop = True
        Me.opt1Freq.Text = "1 Freq."
        Me.opt1Freq.UseVisualStyleBackColor = False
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
        Me.cmdStopGeneratingTone.TabIndex = 35
        Me.cmdStopGeneratingTone.Text = "Stop Tones"
        Me.cmdStopGeneratingTone.UseVisualStyleBackColor = False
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
        Me.cmdGenerateTone.TabIndex = 34
        Me.cmdGenerateTone.Text = "Start Tones"
        Me.cmdGenerateTone.UseVisualStyleBackColor = False
        '
        'lblFrequency3
        '
        Me.lblFrequency3.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency3.Location = New System.Drawing.Point(141, 104)
        Me.lblFrequency3.Name = "lblFrequency3"
        Me.lblFrequency3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency3.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency3.TabIndex = 65
        Me.lblFrequency3.Text = "Freq. 3 (Hz)"
        Me.lblFrequency3.Visible = False
        '
        'lblFrequency2
        '
        Me.lblFrequency2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency2.Location = New System.Drawing.Point(74, 104)
        Me.lblFrequency2.Name = "lblFrequency2"
        Me.lblFrequency2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency2.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency2.TabIndex = 64
        Me.lblFrequency2.Text = "Freq. 2 (Hz)"
        Me.lblFrequency2.Visible = False
        '
        'lblFrequency1
        '
        Me.lblFrequency1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency1.Location = New System.Drawing.Point(8, 104)
        Me.lblFrequency1.Name = "lblFrequency1"
        Me.lblFrequency1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency1.Size = New System.Drawing.Size(62, 17)
        Me.lblFrequency1.TabIndex = 63
        Me.lblFrequency1.Text = "Freq. 1 (Hz)"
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
        Me.lblLevel3.Size = New System.Drawing.Size(37, 13)
        Me.lblLevel3.TabIndex = 49
        Me.lblLevel3.Text = "Level 3"
        Me.lblLevel3.Visible = False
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
        Me.lblLevel2.Size = New System.Drawing.Size(37, 13)
        Me.lblLevel2.TabIndex = 48
        Me.lblLevel2.Text = "Level 2"
        Me.lblLevel2.Visible = False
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
        Me.lblLevel1.Size = New System.Drawing.Size(37, 14)
        Me.lblLevel1.TabIndex = 47
        Me.lblLevel1.Text = "Level 1"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(136, 56)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 112)
        Me.Line3.TabIndex = 66
        Me.Line3.Visible = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(72, 56)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 112)
        Me.Line2.TabIndex = 67
        Me.Line2.Visible = False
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
        Me.lblAUDTNGEN.Size = New System.Drawing.Size(193, 17)
        Me.lblAUDTNGEN.TabIndex = 46
        Me.lblAUDTNGEN.Text = "Number of Frequencies to be Generated"
        '
        'frmAlert
        '
        Me.frmAlert.BackColor = System.Drawing.SystemColors.Control
        Me.frmAlert.Controls.Add(Me.cmdAlertDisable)
        Me.frmAlert.Controls.Add(Me.cmdAlertEnable)
        Me.frmAlert.Controls.Add(Me.optAlertClassic)
        Me.frmAlert.Controls.Add(Me.optAlertContinental)
        Me.frmAlert.Controls.Add(Me.optAlertAttention)
        Me.frmAlert.Controls.Add(Me.optAlertDingDong)
        Me.frmAlert.Controls.Add(Me.optAlertBeep)
        Me.frmAlert.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAlert.Location = New System.Drawing.Point(760, 56)
        Me.frmAlert.Name = "frmAlert"
        Me.frmAlert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAlert.Size = New System.Drawing.Size(145, 80)
        Me.frmAlert.TabIndex = 25
        Me.frmAlert.TabStop = False
        Me.frmAlert.Text = "Alert"
        '
        'cmdAlertDisable
        '
        Me.cmdAlertDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlertDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlertDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlertDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlertDisable.Location = New System.Drawing.Point(88, 34)
        Me.cmdAlertDisable.Name = "cmdAlertDisable"
        Me.cmdAlertDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlertDisable.Size = New System.Drawing.Size(50, 19)
        Me.cmdAlertDisable.TabIndex = 31
        Me.cmdAlertDisable.Text = "Disable"
        Me.cmdAlertDisable.UseVisualStyleBackColor = False
        '
        'cmdAlertEnable
        '
        Me.cmdAlertEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlertEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlertEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlertEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlertEnable.Location = New System.Drawing.Point(88, 16)
        Me.cmdAlertEnable.Name = "cmdAlertEnable"
        Me.cmdAlertEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlertEnable.Size = New System.Drawing.Size(50, 19)
        Me.cmdAlertEnable.TabIndex = 32
        Me.cmdAlertEnable.Text = "Enable"
        Me.cmdAlertEnable.UseVisualStyleBackColor = False
        '
        'optAlertClassic
        '
        Me.optAlertClassic.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertClassic.Checked = True
        Me.optAlertClassic.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertClassic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertClassic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertClassic.Location = New System.Drawing.Point(8, 15)
        Me.optAlertClassic.Name = "optAlertClassic"
        Me.optAlertClassic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertClassic.Size = New System.Drawing.Size(73, 17)
        Me.optAlertClassic.TabIndex = 30
        Me.optAlertClassic.TabStop = True
        Me.optAlertClassic.Text = "Classic"
        Me.optAlertClassic.UseVisualStyleBackColor = False
        '
        'optAlertContinental
        '
        Me.optAlertContinental.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertContinental.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertContinental.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertContinental.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertContinental.Location = New System.Drawing.Point(8, 30)
        Me.optAlertContinental.Name = "optAlertContinental"
        Me.optAlertContinental.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertContinental.Size = New System.Drawing.Size(73, 17)
        Me.optAlertContinental.TabIndex = 29
        Me.optAlertContinental.TabStop = True
        Me.optAlertContinental.Text = "Continental"
        Me.optAlertContinental.UseVisualStyleBackColor = False
        '
        'optAlertAttention
        '
        Me.optAlertAttention.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertAttention.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertAttention.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertAttention.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertAttention.Location = New System.Drawing.Point(8, 45)
        Me.optAlertAttention.Name = "optAlertAttention"
        Me.optAlertAttention.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertAttention.Size = New System.Drawing.Size(73, 17)
        Me.optAlertAttention.TabIndex = 28
        Me.optAlertAttention.TabStop = True
        Me.optAlertAttention.Text = "Attention"
        Me.optAlertAttention.UseVisualStyleBackColor = False
        '
        'optAlertDingDong
        '
        Me.optAlertDingDong.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertDingDong.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertDingDong.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertDingDong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertDingDong.Location = New System.Drawing.Point(8, 60)
        Me.optAlertDingDong.Name = "optAlertDingDong"
        Me.optAlertDingDong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertDingDong.Size = New System.Drawing.Size(73, 17)
        Me.optAlertDingDong.TabIndex = 27
        Me.optAlertDingDong.TabStop = True
        Me.optAlertDingDong.Text = "Ding Dong"
        Me.optAlertDingDong.UseVisualStyleBackColor = False
        '
        'optAlertBeep
        '
        Me.optAlertBeep.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertBeep.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertBeep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertBeep.Location = New System.Drawing.Point(88, 60)
        Me.optAlertBeep.Name = "optAlertBeep"
        Me.optAlertBeep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertBeep.Size = New System.Drawing.Size(50, 17)
        Me.optAlertBeep.TabIndex = 26
        Me.optAlertBeep.TabStop = True
        Me.optAlertBeep.Text = "Beep"
        Me.optAlertBeep.UseVisualStyleBackColor = False
        '
        'frmMisc
        '
        Me.frmMisc.BackColor = System.Drawing.SystemColors.Control
        Me.frmMisc.Controls.Add(Me.cmdPWROFF)
        Me.frmMisc.Controls.Add(Me.cmdAutoCycleEnable)
        Me.frmMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMisc.Location = New System.Drawing.Point(0, 224)
        Me.frmMisc.Name = "frmMisc"
        Me.frmMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMisc.Size = New System.Drawing.Size(85, 65)
        Me.frmMisc.TabIndex = 23
        Me.frmMisc.TabStop = False
        Me.frmMisc.Text = "Misc"
        '
        'cmdPWROFF
        '
        Me.cmdPWROFF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPWROFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPWROFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPWROFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPWROFF.Location = New System.Drawing.Point(8, 40)
        Me.cmdPWROFF.Name = "cmdPWROFF"
        Me.cmdPWROFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPWROFF.Size = New System.Drawing.Size(65, 19)
        Me.cmdPWROFF.TabIndex = 59
        Me.cmdPWROFF.Text = "PWR_OFF"
        Me.cmdPWROFF.UseVisualStyleBackColor = False
        '
        'cmdAutoCycleEnable
        '
        Me.cmdAutoCycleEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAutoCycleEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAutoCycleEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutoCycleEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAutoCycleEnable.Location = New System.Drawing.Point(8, 16)
        Me.cmdAutoCycleEnable.Name = "cmdAutoCycleEnable"
        Me.cmdAutoCycleEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAutoCycleEnable.Size = New System.Drawing.Size(65, 19)
        Me.cmdAutoCycleEnable.TabIndex = 24
        Me.cmdAutoCycleEnable.Text = "Auto Cycle"
        Me.cmdAutoCycleEnable.UseVisualStyleBackColor = False
        '
        'frmAudTnLst
        '
        Me.frmAudTnLst.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudTnLst.Controls.Add(Me.cmdDisableTone)
        Me.frmAudTnLst.Controls.Add(Me.cmdEnableTone)
        Me.frmAudTnLst.Controls.Add(Me.txtTone)
        Me.frmAudTnLst.Controls.Add(Me.lblTone)
        Me.frmAudTnLst.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudTnLst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudTnLst.Location = New System.Drawing.Point(752, 216)
        Me.frmAudTnLst.Name = "frmAudTnLst"
        Me.frmAudTnLst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudTnLst.Size = New System.Drawing.Size(153, 56)
        Me.frmAudTnLst.TabIndex = 18
        Me.frmAudTnLst.TabStop = False
        Me.frmAudTnLst.Text = "AUD_TN_LIST"
        '
        'cmdDisableTone
        '
        Me.cmdDisableTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDisableTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDisableTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisableTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDisableTone.Location = New System.Drawing.Point(96, 34)
        Me.cmdDisableTone.Name = "cmdDisableTone"
        Me.cmdDisableTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDisableTone.Size = New System.Drawing.Size(50, 19)
        Me.cmdDisableTone.TabIndex = 22
        Me.cmdDisableTone.Text = "Disable"
        Me.cmdDisableTone.UseVisualStyleBackColor = False
        '
        'cmdEnableTone
        '
        Me.cmdEnableTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnableTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnableTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnableTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnableTone.Location = New System.Drawing.Point(96, 16)
        Me.cmdEnableTone.Name = "cmdEnableTone"
        Me.cmdEnableTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnableTone.Size = New System.Drawing.Size(50, 19)
        Me.cmdEnableTone.TabIndex = 21
        Me.cmdEnableTone.Text = "Enable"
        Me.cmdEnableTone.UseVisualStyleBackColor = False
        '
        'txtTone
        '
        Me.txtTone.AcceptsReturn = True
        Me.txtTone.BackColor = System.Drawing.SystemColors.Window
        Me.txtTone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTone.Location = New System.Drawing.Point(48, 16)
        Me.txtTone.MaxLength = 4
        Me.txtTone.Name = "txtTone"
        Me.txtTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTone.Size = New System.Drawing.Size(41, 20)
        Me.txtTone.TabIndex = 20
        Me.txtTone.Text = "0000"
        Me.txtTone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTone
        '
        Me.lblTone.BackColor = System.Drawing.SystemColors.Control
        Me.lblTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTone.Location = New System.Drawing.Point(8, 19)
        Me.lblTone.Name = "lblTone"
        Me.lblTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTone.Size = New System.Drawing.Size(33, 17)
        Me.lblTone.TabIndex = 19
        Me.lblTone.Text = "Tone:"
        Me.lblTone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmFlip
        '
        Me.frmFlip.BackColor = System.Drawing.SystemColors.Control
        Me.frmFlip.Controls.Add(Me.cmdSetFlipClosed)
        Me.frmFlip.Controls.Add(Me.cmdSetFlipOpen)
        Me.frmFlip.Controls.Add(Me.cmdGetFlipState)
        Me.frmFlip.Controls.Add(Me.Line1)
        Me.frmFlip.Controls.Add(Me.lblFlipState)
        Me.frmFlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFlip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFlip.Location = New System.Drawing.Point(405, 128)
        Me.frmFlip.Name = "frmFlip"
        Me.frmFlip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFlip.Size = New System.Drawing.Size(85, 142)
        Me.frmFlip.TabIndex = 13
        Me.frmFlip.TabStop = False
        Me.frmFlip.Text = "FLIP"
        '
        'cmdSetFlipClosed
        '
        Me.cmdSetFlipClosed.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetFlipClosed.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetFlipClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetFlipClosed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetFlipClosed.Location = New System.Drawing.Point(6, 112)
        Me.cmdSetFlipClosed.Name = "cmdSetFlipClosed"
        Me.cmdSetFlipClosed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetFlipClosed.Size = New System.Drawing.Size(74, 25)
        Me.cmdSetFlipClosed.TabIndex = 17
        Me.cmdSetFlipClosed.Text = "Set CLOSED"
        Me.cmdSetFlipClosed.UseVisualStyleBackColor = False
        '
        'cmdSetFlipOpen
        '
        Me.cmdSetFlipOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetFlipOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetFlipOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetFlipOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetFlipOpen.Location = New System.Drawing.Point(6, 88)
        Me.cmdSetFlipOpen.Name = "cmdSetFlipOpen"
        Me.cmdSetFlipOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetFlipOpen.Size = New System.Drawing.Size(74, 25)
        Me.cmdSetFlipOpen.TabIndex = 16
        Me.cmdSetFlipOpen.Text = "Set OPEN"
        Me.cmdSetFlipOpen.UseVisualStyleBackColor = False
        '
        'cmdGetFlipState
        '
        Me.cmdGetFlipState.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetFlipState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetFlipState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetFlipState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetFlipState.Location = New System.Drawing.Point(6, 19)
        Me.cmdGetFlipState.Name = "cmdGetFlipState"
        Me.cmdGetFlipState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetFlipState.Size = New System.Drawing.Size(74, 34)
        Me.cmdGetFlipState.TabIndex = 14
        Me.cmdGetFlipState.Text = "Get Flip State"
        Me.cmdGetFlipState.UseVisualStyleBackColor = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 80)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(72, 1)
        Me.Line1.TabIndex = 18
        '
        'lblFlipState
        '
        Me.lblFlipState.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlipState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlipState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlipState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlipState.Location = New System.Drawing.Point(16, 54)
        Me.lblFlipState.Name = "lblFlipState"
        Me.lblFlipState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlipState.Size = New System.Drawing.Size(49, 30)
        Me.lblFlipState.TabIndex = 15
        Me.lblFlipState.Text = "Flip State:"
        Me.lblFlipState.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmTstDisp
        '
        Me.frmTstDisp.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstDisp.Controls.Add(Me.GroupBox1)
        Me.frmTstDisp.Controls.Add(Me.grpRGBFill)
        Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispExternal)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
        Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.lblTstDispChooseDisp)
        Me.frmTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstDisp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstDisp.Location = New System.Drawing.Point(0, 0)
        Me.frmTstDisp.Name = "frmTstDisp"
        Me.frmTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstDisp.Size = New System.Drawing.Size(297, 217)
        Me.frmTstDisp.TabIndex = 6
        Me.frmTstDisp.TabStop = False
        Me.frmTstDisp.Text = "TST_DISP"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxTST_DISPShiftPeriod)
        Me.GroupBox1.Controls.Add(Me.LabelTST_DISPShiftPeriod)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTST_DISPShift)
        Me.GroupBox1.Controls.Add(Me.ButtonTST_DISPShift)
        Me.GroupBox1.Controls.Add(Me.TextBoxTST_DISPShiftNumPixels)
        Me.GroupBox1.Controls.Add(Me.LabelTST_DISPShiftNumPixels)
        Me.GroupBox1.Location = New System.Drawing.Point(168, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 112)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Shift Pattern"
        '
        'TextBoxTST_DISPShiftPeriod
        '
        Me.TextBoxTST_DISPShiftPeriod.Location = New System.Drawing.Point(72, 64)
        Me.TextBoxTST_DISPShiftPeriod.Name = "TextBoxTST_DISPShiftPeriod"
        Me.TextBoxTST_DISPShiftPeriod.Size = New System.Drawing.Size(40, 18)
        Me.TextBoxTST_DISPShiftPeriod.TabIndex = 70
        Me.TextBoxTST_DISPShiftPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTST_DISPShiftPeriod
        '
        Me.LabelTST_DISPShiftPeriod.Location = New System.Drawing.Point(8, 64)
        Me.LabelTST_DISPShiftPeriod.Name = "LabelTST_DISPShiftPeriod"
        Me.LabelTST_DISPShiftPeriod.Size = New System.Drawing.Size(56, 16)
        Me.LabelTST_DISPShiftPeriod.TabIndex = 69
        Me.LabelTST_DISPShiftPeriod.Text = "Period:"
        Me.LabelTST_DISPShiftPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTST_DISPShift
        '
        Me.ComboBoxTST_DISPShift.Items.AddRange(New Object() {"04 - Shift Left", "05 - Shift Right", "06 - Shift Up", "07 - Shift Down", "08 - Stop Shift"})
        Me.ComboBoxTST_DISPShift.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_DISPShift.Name = "ComboBoxTST_DISPShift"
        Me.ComboBoxTST_DISPShift.Size = New System.Drawing.Size(105, 21)
        Me.ComboBoxTST_DISPShift.TabIndex = 68
        '
        'ButtonTST_DISPShift
        '
        Me.ButtonTST_DISPShift.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_DISPShift.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_DISPShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_DISPShift.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_DISPShift.Location = New System.Drawing.Point(56, 88)
        Me.ButtonTST_DISPShift.Name = "ButtonTST_DISPShift"
        Me.ButtonTST_DISPShift.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_DISPShift.Size = New System.Drawing.Size(31, 19)
        Me.ButtonTST_DISPShift.TabIndex = 67
        Me.ButtonTST_DISPShift.Text = "Set"
        Me.ButtonTST_DISPShift.UseVisualStyleBackColor = False
        '
        'TextBoxTST_DISPShiftNumPixels
        '
        Me.TextBoxTST_DISPShiftNumPixels.Location = New System.Drawing.Point(72, 40)
        Me.TextBoxTST_DISPShiftNumPixels.Name = "TextBoxTST_DISPShiftNumPixels"
        Me.TextBoxTST_DISPShiftNumPixels.Size = New System.Drawing.Size(40, 18)
        Me.TextBoxTST_DISPShiftNumPixels.TabIndex = 66
        Me.TextBoxTST_DISPShiftNumPixels.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTST_DISPShiftNumPixels
        '
        Me.LabelTST_DISPShiftNumPixels.Location = New System.Drawing.Point(8, 40)
        Me.LabelTST_DISPShiftNumPixels.Name = "LabelTST_DISPShiftNumPixels"
        Me.LabelTST_DISPShiftNumPixels.Size = New System.Drawing.Size(56, 16)
        Me.LabelTST_DISPShiftNumPixels.TabIndex = 65
        Me.LabelTST_DISPShiftNumPixels.Text = "# Pixels:"
        Me.LabelTST_DISPShiftNumPixels.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpRGBFill
        '
        Me.grpRGBFill.Controls.Add(Me.cmdRGBFill)
        Me.grpRGBFill.Controls.Add(Me.txtSupportingData)
        Me.grpRGBFill.Controls.Add(Me.lblSupportingData)
        Me.grpRGBFill.Location = New System.Drawing.Point(176, 16)
        Me.grpRGBFill.Name = "grpRGBFill"
        Me.grpRGBFill.Size = New System.Drawing.Size(112, 80)
        Me.grpRGBFill.TabIndex = 61
        Me.grpRGBFill.TabStop = False
        Me.grpRGBFill.Text = "RGB Fill"
        '
        'cmdRGBFill
        '
        Me.cmdRGBFill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRGBFill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRGBFill.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRGBFill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRGBFill.Location = New System.Drawing.Point(40, 56)
        Me.cmdRGBFill.Name = "cmdRGBFill"
        Me.cmdRGBFill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRGBFill.Size = New System.Drawing.Size(31, 19)
        Me.cmdRGBFill.TabIndex = 67
        Me.cmdRGBFill.Text = "Set"
        Me.cmdRGBFill.UseVisualStyleBackColor = False
        '
        'txtSupportingData
        '
        Me.txtSupportingData.Location = New System.Drawing.Point(16, 32)
        Me.txtSupportingData.Name = "txtSupportingData"
        Me.txtSupportingData.Size = New System.Drawing.Size(80, 18)
        Me.txtSupportingData.TabIndex = 66
        Me.txtSupportingData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSupportingData
        '
        Me.lblSupportingData.Location = New System.Drawing.Point(16, 16)
        Me.lblSupportingData.Name = "lblSupportingData"
        Me.lblSupportingData.Size = New System.Drawing.Size(32, 16)
        Me.lblSupportingData.TabIndex = 65
        Me.lblSupportingData.Text = "Data:  "
        Me.lblSupportingData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmTstDispPixels
        '
        Me.frmTstDispPixels.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstDispPixels.Controls.Add(Me.ComboTstDisp)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispPreset)
        Me.frmTstDispPixels.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstDispPixels.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstDispPixels.Location = New System.Drawing.Point(8, 144)
        Me.frmTstDispPixels.Name = "frmTstDispPixels"
        Me.frmTstDispPixels.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstDispPixels.Size = New System.Drawing.Size(152, 65)
        Me.frmTstDispPixels.TabIndex = 60
        Me.frmTstDispPixels.TabStop = False
        Me.frmTstDispPixels.Text = "Pre Defined"
        '
        'ComboTstDisp
        '
        Me.ComboTstDisp.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTstDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTstDisp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboTstDisp.Items.AddRange(New Object() {"00 - All pixels Off", "01 - All pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Border On", "05 - Grayscale Strips", "06 - Hor. Zebra", "07 - Vert. Zebra", "08 - Color Strips", "09 - All White display", "0A - All Black display", "0B - All Red display", "0C - All Blue display", "0D - All Green display", "0E - Blocks", "0F - 6 Color Vertical Strips", "-----P2K05 Options Below-----", "00 - All Pixels On", "01 - All Pixels Off", "02 - Color Pallete", "03 - Hoirzontal Lines", "04 - Vertical Lines"})
        Me.ComboTstDisp.Location = New System.Drawing.Point(8, 16)
        Me.ComboTstDisp.Name = "ComboTstDisp"
        Me.ComboTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboTstDisp.Size = New System.Drawing.Size(136, 21)
        Me.ComboTstDisp.TabIndex = 62
        Me.ComboTstDisp.Text = "Select"
        '
        'cmdTstDispPreset
        '
        Me.cmdTstDispPreset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTstDispPreset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTstDispPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTstDispPreset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTstDispPreset.Location = New System.Drawing.Point(72, 40)
        Me.cmdTstDispPreset.Name = "cmdTstDispPreset"
        Me.cmdTstDispPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTstDispPreset.Size = New System.Drawing.Size(31, 19)
        Me.cmdTstDispPreset.TabIndex = 61
        Me.cmdTstDispPreset.Text = "Set"
        Me.cmdTstDispPreset.UseVisualStyleBackColor = False
        '
        'cmdSetTstDispExternal
        '
        Me.cmdSetTstDispExternal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTstDispExternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTstDispExternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTstDispExternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTstDispExternal.Location = New System.Drawing.Point(16, 122)
        Me.cmdSetTstDispExternal.Name = "cmdSetTstDispExternal"
        Me.cmdSetTstDispExternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTstDispExternal.Size = New System.Drawing.Size(65, 19)
        Me.cmdSetTstDispExternal.TabIndex = 11
        Me.cmdSetTstDispExternal.Text = "External"
        Me.cmdSetTstDispExternal.UseVisualStyleBackColor = False
        '
        'cmdSetTstDispCLI
        '
        Me.cmdSetTstDispCLI.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTstDispCLI.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTstDispCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTstDispCLI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(16, 104)
        Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
        Me.cmdSetTstDispCLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(65, 19)
        Me.cmdSetTstDispCLI.TabIndex = 10
        Me.cmdSetTstDispCLI.Text = "CLI"
        Me.cmdSetTstDispCLI.UseVisualStyleBackColor = False
        '
        'cmdSetTstDispMain
        '
        Me.cmdSetTstDispMain.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTstDispMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTstDispMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTstDispMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTstDispMain.Location = New System.Drawing.Point(16, 86)
        Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
        Me.cmdSetTstDispMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTstDispMain.Size = New System.Drawing.Size(65, 19)
        Me.cmdSetTstDispMain.TabIndex = 9
        Me.cmdSetTstDispMain.Text = "Main"
        Me.cmdSetTstDispMain.UseVisualStyleBackColor = False
        '
        'txtGetDisplayConfig
        '
        Me.txtGetDisplayConfig.AcceptsReturn = True
        Me.txtGetDisplayConfig.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetDisplayConfig.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetDisplayConfig.Location = New System.Drawing.Point(8, 40)
        Me.txtGetDisplayConfig.MaxLength = 0
        Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
        Me.txtGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetDisplayConfig.Size = New System.Drawing.Size(152, 20)
        Me.txtGetDisplayConfig.TabIndex = 8
        '
        'cmdGetDisplayConfig
        '
        Me.cmdGetDisplayConfig.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetDisplayConfig.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetDisplayConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetDisplayConfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetDisplayConfig.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetDisplayConfig.Name = "cmdGetDisplayConfig"
        Me.cmdGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetDisplayConfig.Size = New System.Drawing.Size(100, 21)
        Me.cmdGetDisplayConfig.TabIndex = 7
        Me.cmdGetDisplayConfig.Text = "Get Display Config"
        Me.cmdGetDisplayConfig.UseVisualStyleBackColor = False
        '
        'lblTstDispChooseDisp
        '
        Me.lblTstDispChooseDisp.BackColor = System.Drawing.SystemColors.Control
        Me.lblTstDispChooseDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTstDispChooseDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTstDispChooseDisp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTstDispChooseDisp.Location = New System.Drawing.Point(8, 68)
        Me.lblTstDispChooseDisp.Name = "lblTstDispChooseDisp"
        Me.lblTstDispChooseDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTstDispChooseDisp.Size = New System.Drawing.Size(89, 16)
        Me.lblTstDispChooseDisp.TabIndex = 12
        Me.lblTstDispChooseDisp.Text = "Choose Display:"
        Me.lblTstDispChooseDisp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmLeds
        '
        Me.frmLeds.BackColor = System.Drawing.SystemColors.Control
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSRegion3)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSRegion2)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSRegion1)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSTorlalioLogo)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSBT)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSSOCBCI)
        Me.frmLeds.Controls.Add(Me.CheckBoxLEDSSOL)
        Me.frmLeds.Controls.Add(Me.chkCameraFlash)
        Me.frmLeds.Controls.Add(Me.chkExtKeypad)
        Me.frmLeds.Controls.Add(Me.chkFunLightsWhite)
        Me.frmLeds.Controls.Add(Me.chkFunLightsCyan)
        Me.frmLeds.Controls.Add(Me.chkFunLightsMagenta)
        Me.frmLeds.Controls.Add(Me.chkFunLightsBlue)
        Me.frmLeds.Controls.Add(Me.chkFunLightsYellow)
        Me.frmLeds.Controls.Add(Me.chkFunLightsGreen)
        Me.frmLeds.Controls.Add(Me.chkFunLightsRed)
        Me.frmLeds.Controls.Add(Me.chkFunLightsBlack)
        Me.frmLeds.Controls.Add(Me.chkCameraTorch)
        Me.frmLeds.Controls.Add(Me.chkGreenLed)
        Me.frmLeds.Controls.Add(Me.chkRedLed)
        Me.frmLeds.Controls.Add(Me.chkCLIDisplay)
        Me.frmLeds.Controls.Add(Me.chkMainDisplay)
        Me.frmLeds.Controls.Add(Me.chkKeypad)
        Me.frmLeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLeds.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLeds.Location = New System.Drawing.Point(304, 0)
        Me.frmLeds.Name = "frmLeds"
        Me.frmLeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLeds.Size = New System.Drawing.Size(97, 405)
        Me.frmLeds.TabIndex = 0
        Me.frmLeds.TabStop = False
        Me.frmLeds.Text = "LEDS"
        '
        'CheckBoxLEDSRegion3
        '
        Me.CheckBoxLEDSRegion3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSRegion3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSRegion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSRegion3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSRegion3.Location = New System.Drawing.Point(5, 380)
        Me.CheckBoxLEDSRegion3.Name = "CheckBoxLEDSRegion3"
        Me.CheckBoxLEDSRegion3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSRegion3.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSRegion3.TabIndex = 165
        Me.CheckBoxLEDSRegion3.Text = "Region 3"
        Me.CheckBoxLEDSRegion3.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSRegion2
        '
        Me.CheckBoxLEDSRegion2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSRegion2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSRegion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSRegion2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSRegion2.Location = New System.Drawing.Point(5, 364)
        Me.CheckBoxLEDSRegion2.Name = "CheckBoxLEDSRegion2"
        Me.CheckBoxLEDSRegion2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSRegion2.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSRegion2.TabIndex = 164
        Me.CheckBoxLEDSRegion2.Text = "Region 2"
        Me.CheckBoxLEDSRegion2.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSRegion1
        '
        Me.CheckBoxLEDSRegion1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSRegion1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSRegion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSRegion1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSRegion1.Location = New System.Drawing.Point(5, 348)
        Me.CheckBoxLEDSRegion1.Name = "CheckBoxLEDSRegion1"
        Me.CheckBoxLEDSRegion1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSRegion1.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSRegion1.TabIndex = 163
        Me.CheckBoxLEDSRegion1.Text = "Region 1"
        Me.CheckBoxLEDSRegion1.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSTorlalioLogo
        '
        Me.CheckBoxLEDSTorlalioLogo.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSTorlalioLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSTorlalioLogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSTorlalioLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSTorlalioLogo.Location = New System.Drawing.Point(5, 332)
        Me.CheckBoxLEDSTorlalioLogo.Name = "CheckBoxLEDSTorlalioLogo"
        Me.CheckBoxLEDSTorlalioLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSTorlalioLogo.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSTorlalioLogo.TabIndex = 155
        Me.CheckBoxLEDSTorlalioLogo.Text = "TorlalioLogo"
        Me.CheckBoxLEDSTorlalioLogo.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSBT
        '
        Me.CheckBoxLEDSBT.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSBT.Location = New System.Drawing.Point(5, 316)
        Me.CheckBoxLEDSBT.Name = "CheckBoxLEDSBT"
        Me.CheckBoxLEDSBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSBT.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSBT.TabIndex = 154
        Me.CheckBoxLEDSBT.Text = "BT"
        Me.CheckBoxLEDSBT.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSSOCBCI
        '
        Me.CheckBoxLEDSSOCBCI.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSSOCBCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSSOCBCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSSOCBCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSSOCBCI.Location = New System.Drawing.Point(5, 300)
        Me.CheckBoxLEDSSOCBCI.Name = "CheckBoxLEDSSOCBCI"
        Me.CheckBoxLEDSSOCBCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSSOCBCI.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxLEDSSOCBCI.TabIndex = 153
        Me.CheckBoxLEDSSOCBCI.Text = "SOC/BCI"
        Me.CheckBoxLEDSSOCBCI.UseVisualStyleBackColor = False
        '
        'CheckBoxLEDSSOL
        '
        Me.CheckBoxLEDSSOL.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxLEDSSOL.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxLEDSSOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLEDSSOL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxLEDSSOL.Location = New System.Drawing.Point(5, 284)
        Me.CheckBoxLEDSSOL.Name = "CheckBoxLEDSSOL"
        Me.CheckBoxLEDSSOL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxLEDSSOL.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxLEDSSOL.TabIndex = 152
        Me.CheckBoxLEDSSOL.Text = "SOL"
        Me.CheckBoxLEDSSOL.UseVisualStyleBackColor = False
        '
        'chkCameraFlash
        '
        Me.chkCameraFlash.BackColor = System.Drawing.SystemColors.Control
        Me.chkCameraFlash.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCameraFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCameraFlash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCameraFlash.Location = New System.Drawing.Point(5, 128)
        Me.chkCameraFlash.Name = "chkCameraFlash"
        Me.chkCameraFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCameraFlash.Size = New System.Drawing.Size(90, 17)
        Me.chkCameraFlash.TabIndex = 151
        Me.chkCameraFlash.Text = "Camera Flash"
        Me.chkCameraFlash.UseVisualStyleBackColor = False
        '
        'chkExtKeypad
        '
        Me.chkExtKeypad.BackColor = System.Drawing.SystemColors.Control
        Me.chkExtKeypad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkExtKeypad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExtKeypad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkExtKeypad.Location = New System.Drawing.Point(5, 32)
        Me.chkExtKeypad.Name = "chkExtKeypad"
        Me.chkExtKeypad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkExtKeypad.Size = New System.Drawing.Size(88, 17)
        Me.chkExtKeypad.TabIndex = 150
        Me.chkExtKeypad.Text = "Ext. Keypad"
        Me.chkExtKeypad.UseVisualStyleBackColor = False
        '
        'chkFunLightsWhite
        '
        Me.chkFunLightsWhite.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsWhite.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsWhite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsWhite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsWhite.Location = New System.Drawing.Point(5, 262)
        Me.chkFunLightsWhite.Name = "chkFunLightsWhite"
        Me.chkFunLightsWhite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsWhite.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsWhite.TabIndex = 149
        Me.chkFunLightsWhite.Text = "White"
        Me.chkFunLightsWhite.UseVisualStyleBackColor = False
        '
        'chkFunLightsCyan
        '
        Me.chkFunLightsCyan.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsCyan.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsCyan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsCyan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsCyan.Location = New System.Drawing.Point(5, 246)
        Me.chkFunLightsCyan.Name = "chkFunLightsCyan"
        Me.chkFunLightsCyan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsCyan.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsCyan.TabIndex = 148
        Me.chkFunLightsCyan.Text = "Cyan"
        Me.chkFunLightsCyan.UseVisualStyleBackColor = False
        '
        'chkFunLightsMagenta
        '
        Me.chkFunLightsMagenta.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsMagenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsMagenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsMagenta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsMagenta.Location = New System.Drawing.Point(5, 230)
        Me.chkFunLightsMagenta.Name = "chkFunLightsMagenta"
        Me.chkFunLightsMagenta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsMagenta.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsMagenta.TabIndex = 147
        Me.chkFunLightsMagenta.Text = "Magenta"
        Me.chkFunLightsMagenta.UseVisualStyleBackColor = False
        '
        'chkFunLightsBlue
        '
        Me.chkFunLightsBlue.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsBlue.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsBlue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsBlue.Location = New System.Drawing.Point(5, 214)
        Me.chkFunLightsBlue.Name = "chkFunLightsBlue"
        Me.chkFunLightsBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsBlue.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsBlue.TabIndex = 146
        Me.chkFunLightsBlue.Text = "Blue"
        Me.chkFunLightsBlue.UseVisualStyleBackColor = False
        '
        'chkFunLightsYellow
        '
        Me.chkFunLightsYellow.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsYellow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsYellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsYellow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsYellow.Location = New System.Drawing.Point(5, 198)
        Me.chkFunLightsYellow.Name = "chkFunLightsYellow"
        Me.chkFunLightsYellow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsYellow.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsYellow.TabIndex = 145
        Me.chkFunLightsYellow.Text = "Yellow"
        Me.chkFunLightsYellow.UseVisualStyleBackColor = False
        '
        'chkFunLightsGreen
        '
        Me.chkFunLightsGreen.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsGreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsGreen.Location = New System.Drawing.Point(5, 182)
        Me.chkFunLightsGreen.Name = "chkFunLightsGreen"
        Me.chkFunLightsGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsGreen.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsGreen.TabIndex = 144
        Me.chkFunLightsGreen.Text = "Green"
        Me.chkFunLightsGreen.UseVisualStyleBackColor = False
        '
        'chkFunLightsRed
        '
        Me.chkFunLightsRed.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsRed.Location = New System.Drawing.Point(5, 166)
        Me.chkFunLightsRed.Name = "chkFunLightsRed"
        Me.chkFunLightsRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsRed.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsRed.TabIndex = 143
        Me.chkFunLightsRed.Text = "Red"
        Me.chkFunLightsRed.UseVisualStyleBackColor = False
        '
        'chkFunLightsBlack
        '
        Me.chkFunLightsBlack.BackColor = System.Drawing.SystemColors.Control
        Me.chkFunLightsBlack.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFunLightsBlack.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFunLightsBlack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFunLightsBlack.Location = New System.Drawing.Point(5, 150)
        Me.chkFunLightsBlack.Name = "chkFunLightsBlack"
        Me.chkFunLightsBlack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFunLightsBlack.Size = New System.Drawing.Size(89, 17)
        Me.chkFunLightsBlack.TabIndex = 142
        Me.chkFunLightsBlack.Text = "Black"
        Me.chkFunLightsBlack.UseVisualStyleBackColor = False
        '
        'chkCameraTorch
        '
        Me.chkCameraTorch.BackColor = System.Drawing.SystemColors.Control
        Me.chkCameraTorch.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCameraTorch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCameraTorch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCameraTorch.Location = New System.Drawing.Point(5, 112)
        Me.chkCameraTorch.Name = "chkCameraTorch"
        Me.chkCameraTorch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCameraTorch.Size = New System.Drawing.Size(90, 17)
        Me.chkCameraTorch.TabIndex = 141
        Me.chkCameraTorch.Text = "Camera Torch"
        Me.chkCameraTorch.UseVisualStyleBackColor = False
        '
        'chkGreenLed
        '
        Me.chkGreenLed.BackColor = System.Drawing.SystemColors.Control
        Me.chkGreenLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGreenLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGreenLed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGreenLed.Location = New System.Drawing.Point(5, 96)
        Me.chkGreenLed.Name = "chkGreenLed"
        Me.chkGreenLed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGreenLed.Size = New System.Drawing.Size(88, 17)
        Me.chkGreenLed.TabIndex = 5
        Me.chkGreenLed.Text = "Green LED"
        Me.chkGreenLed.UseVisualStyleBackColor = False
        '
        'chkRedLed
        '
        Me.chkRedLed.BackColor = System.Drawing.SystemColors.Control
        Me.chkRedLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRedLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRedLed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRedLed.Location = New System.Drawing.Point(5, 80)
        Me.chkRedLed.Name = "chkRedLed"
        Me.chkRedLed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRedLed.Size = New System.Drawing.Size(88, 17)
        Me.chkRedLed.TabIndex = 4
        Me.chkRedLed.Text = "Red LED"
        Me.chkRedLed.UseVisualStyleBackColor = False
        '
        'chkCLIDisplay
        '
        Me.chkCLIDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.chkCLIDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCLIDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCLIDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCLIDisplay.Location = New System.Drawing.Point(5, 64)
        Me.chkCLIDisplay.Name = "chkCLIDisplay"
        Me.chkCLIDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCLIDisplay.Size = New System.Drawing.Size(88, 17)
        Me.chkCLIDisplay.TabIndex = 3
        Me.chkCLIDisplay.Text = "CLI Display"
        Me.chkCLIDisplay.UseVisualStyleBackColor = False
        '
        'chkMainDisplay
        '
        Me.chkMainDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.chkMainDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMainDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMainDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMainDisplay.Location = New System.Drawing.Point(5, 48)
        Me.chkMainDisplay.Name = "chkMainDisplay"
        Me.chkMainDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMainDisplay.Size = New System.Drawing.Size(88, 17)
        Me.chkMainDisplay.TabIndex = 2
        Me.chkMainDisplay.Text = "Main Display"
        Me.chkMainDisplay.UseVisualStyleBackColor = False
        '
        'chkKeypad
        '
        Me.chkKeypad.BackColor = System.Drawing.SystemColors.Control
        Me.chkKeypad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkKeypad.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKeypad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKeypad.Location = New System.Drawing.Point(5, 16)
        Me.chkKeypad.Name = "chkKeypad"
        Me.chkKeypad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKeypad.Size = New System.Drawing.Size(88, 17)
        Me.chkKeypad.TabIndex = 1
        Me.chkKeypad.Text = "Keypad"
        Me.chkKeypad.UseVisualStyleBackColor = False
        '
        'grpLightSensor
        '
        Me.grpLightSensor.Controls.Add(Me.ButtonGetLightSensorP2K05)
        Me.grpLightSensor.Controls.Add(Me.TextBoxLightSensor)
        Me.grpLightSensor.Controls.Add(Me.ButtonGetLightSensor)
        Me.grpLightSensor.Location = New System.Drawing.Point(248, 464)
        Me.grpLightSensor.Name = "grpLightSensor"
        Me.grpLightSensor.Size = New System.Drawing.Size(128, 64)
        Me.grpLightSensor.TabIndex = 139
        Me.grpLightSensor.TabStop = False
        Me.grpLightSensor.Text = "Light Sensor"
        '
        'ButtonGetLightSensorP2K05
        '
        Me.ButtonGetLightSensorP2K05.Location = New System.Drawing.Point(48, 16)
        Me.ButtonGetLightSensorP2K05.Name = "ButtonGetLightSensorP2K05"
        Me.ButtonGetLightSensorP2K05.Size = New System.Drawing.Size(72, 19)
        Me.ButtonGetLightSensorP2K05.TabIndex = 2
        Me.ButtonGetLightSensorP2K05.Text = "Get P2K05"
        '
        'TextBoxLightSensor
        '
        Me.TextBoxLightSensor.Location = New System.Drawing.Point(32, 40)
        Me.TextBoxLightSensor.Name = "TextBoxLightSensor"
        Me.TextBoxLightSensor.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxLightSensor.TabIndex = 1
        Me.TextBoxLightSensor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGetLightSensor
        '
        Me.ButtonGetLightSensor.Location = New System.Drawing.Point(8, 16)
        Me.ButtonGetLightSensor.Name = "ButtonGetLightSensor"
        Me.ButtonGetLightSensor.Size = New System.Drawing.Size(40, 19)
        Me.ButtonGetLightSensor.TabIndex = 0
        Me.ButtonGetLightSensor.Text = "Get"
        '
        'grpAUD_EMU
        '
        Me.grpAUD_EMU.Controls.Add(Me.cmdAUD_EMU)
        Me.grpAUD_EMU.Location = New System.Drawing.Point(408, 336)
        Me.grpAUD_EMU.Name = "grpAUD_EMU"
        Me.grpAUD_EMU.Size = New System.Drawing.Size(80, 48)
        Me.grpAUD_EMU.TabIndex = 140
        Me.grpAUD_EMU.TabStop = False
        Me.grpAUD_EMU.Text = "AUD_EMU"
        '
        'cmdAUD_EMU
        '
        Me.cmdAUD_EMU.Location = New System.Drawing.Point(8, 16)
        Me.cmdAUD_EMU.Name = "cmdAUD_EMU"
        Me.cmdAUD_EMU.Size = New System.Drawing.Size(56, 19)
        Me.cmdAUD_EMU.TabIndex = 0
        Me.cmdAUD_EMU.Text = "Set"
        '
        'frmPDSVersion
        '
        Me.frmPDSVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmPDSVersion.Controls.Add(Me.cmdPDSVersion)
        Me.frmPDSVersion.Controls.Add(Me.txtPDSVersion)
        Me.frmPDSVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPDSVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPDSVersion.Location = New System.Drawing.Point(0, 434)
        Me.frmPDSVersion.Name = "frmPDSVersion"
        Me.frmPDSVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPDSVersion.Size = New System.Drawing.Size(235, 41)
        Me.frmPDSVersion.TabIndex = 141
        Me.frmPDSVersion.TabStop = False
        Me.frmPDSVersion.Text = "PDS VERSION"
        '
        'cmdPDSVersion
        '
        Me.cmdPDSVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPDSVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPDSVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPDSVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPDSVersion.Location = New System.Drawing.Point(8, 16)
        Me.cmdPDSVersion.Name = "cmdPDSVersion"
        Me.cmdPDSVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPDSVersion.Size = New System.Drawing.Size(54, 19)
        Me.cmdPDSVersion.TabIndex = 4
        Me.cmdPDSVersion.Text = "Get"
        Me.cmdPDSVersion.UseVisualStyleBackColor = False
        '
        'txtPDSVersion
        '
        Me.txtPDSVersion.AcceptsReturn = True
        Me.txtPDSVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtPDSVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPDSVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDSVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPDSVersion.Location = New System.Drawing.Point(64, 16)
        Me.txtPDSVersion.MaxLength = 0
        Me.txtPDSVersion.Name = "txtPDSVersion"
        Me.txtPDSVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPDSVersion.Size = New System.Drawing.Size(165, 20)
        Me.txtPDSVersion.TabIndex = 3
        '
        'GroupBoxVibrator
        '
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorOff)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorFull)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorThreeQuarter)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorHalf)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorQuarter)
        Me.GroupBoxVibrator.Location = New System.Drawing.Point(488, 336)
        Me.GroupBoxVibrator.Name = "GroupBoxVibrator"
        Me.GroupBoxVibrator.Size = New System.Drawing.Size(104, 112)
        Me.GroupBoxVibrator.TabIndex = 142
        Me.GroupBoxVibrator.TabStop = False
        Me.GroupBoxVibrator.Text = "VIBRATOR"
        '
        'ButtonVibratorOff
        '
        Me.ButtonVibratorOff.Location = New System.Drawing.Point(8, 88)
        Me.ButtonVibratorOff.Name = "ButtonVibratorOff"
        Me.ButtonVibratorOff.Size = New System.Drawing.Size(88, 19)
        Me.ButtonVibratorOff.TabIndex = 4
        Me.ButtonVibratorOff.Text = "Off"
        '
        'ButtonVibratorFull
        '
        Me.ButtonVibratorFull.Location = New System.Drawing.Point(8, 70)
        Me.ButtonVibratorFull.Name = "ButtonVibratorFull"
        Me.ButtonVibratorFull.Size = New System.Drawing.Size(88, 19)
        Me.ButtonVibratorFull.TabIndex = 3
        Me.ButtonVibratorFull.Text = "Full Speed"
        '
        'ButtonVibratorThreeQuarter
        '
        Me.ButtonVibratorThreeQuarter.Location = New System.Drawing.Point(8, 52)
        Me.ButtonVibratorThreeQuarter.Name = "ButtonVibratorThreeQuarter"
        Me.ButtonVibratorThreeQuarter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonVibratorThreeQuarter.TabIndex = 2
        Me.ButtonVibratorThreeQuarter.Text = "3/4 Speed"
        '
        'ButtonVibratorHalf
        '
        Me.ButtonVibratorHalf.Location = New System.Drawing.Point(8, 34)
        Me.ButtonVibratorHalf.Name = "ButtonVibratorHalf"
        Me.ButtonVibratorHalf.Size = New System.Drawing.Size(88, 19)
        Me.ButtonVibratorHalf.TabIndex = 1
        Me.ButtonVibratorHalf.Text = "1/2 Speed"
        '
        'ButtonVibratorQuarter
        '
        Me.ButtonVibratorQuarter.Location = New System.Drawing.Point(8, 16)
        Me.ButtonVibratorQuarter.Name = "ButtonVibratorQuarter"
        Me.ButtonVibratorQuarter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonVibratorQuarter.TabIndex = 0
        Me.ButtonVibratorQuarter.Text = "1/4 Speed"
        '
        'frmVSTVersion
        '
        Me.frmVSTVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmVSTVersion.Controls.Add(Me.cmdVSTVersion)
        Me.frmVSTVersion.Controls.Add(Me.txtVSTVersion)
        Me.frmVSTVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVSTVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVSTVersion.Location = New System.Drawing.Point(0, 480)
        Me.frmVSTVersion.Name = "frmVSTVersion"
        Me.frmVSTVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVSTVersion.Size = New System.Drawing.Size(228, 47)
        Me.frmVSTVersion.TabIndex = 143
        Me.frmVSTVersion.TabStop = False
        Me.frmVSTVersion.Text = "VST VERSION"
        '
        'cmdVSTVersion
        '
        Me.cmdVSTVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVSTVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVSTVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVSTVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVSTVersion.Location = New System.Drawing.Point(8, 16)
        Me.cmdVSTVersion.Name = "cmdVSTVersion"
        Me.cmdVSTVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVSTVersion.Size = New System.Drawing.Size(33, 21)
        Me.cmdVSTVersion.TabIndex = 52
        Me.cmdVSTVersion.Text = "Get"
        Me.cmdVSTVersion.UseVisualStyleBackColor = False
        '
        'txtVSTVersion
        '
        Me.txtVSTVersion.AcceptsReturn = True
        Me.txtVSTVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtVSTVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVSTVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVSTVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVSTVersion.Location = New System.Drawing.Point(48, 16)
        Me.txtVSTVersion.MaxLength = 0
        Me.txtVSTVersion.Name = "txtVSTVersion"
        Me.txtVSTVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVSTVersion.Size = New System.Drawing.Size(169, 20)
        Me.txtVSTVersion.TabIndex = 51
        '
        'GroupBoxMIDI
        '
        Me.GroupBoxMIDI.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMIDI.Controls.Add(Me.ButtonMIDIDisable)
        Me.GroupBoxMIDI.Controls.Add(Me.ButtonMIDIEnable)
        Me.GroupBoxMIDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMIDI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMIDI.Location = New System.Drawing.Point(184, 304)
        Me.GroupBoxMIDI.Name = "GroupBoxMIDI"
        Me.GroupBoxMIDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMIDI.Size = New System.Drawing.Size(64, 56)
        Me.GroupBoxMIDI.TabIndex = 144
        Me.GroupBoxMIDI.TabStop = False
        Me.GroupBoxMIDI.Text = "MIDI"
        '
        'ButtonMIDIDisable
        '
        Me.ButtonMIDIDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMIDIDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMIDIDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMIDIDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMIDIDisable.Location = New System.Drawing.Point(8, 33)
        Me.ButtonMIDIDisable.Name = "ButtonMIDIDisable"
        Me.ButtonMIDIDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMIDIDisable.Size = New System.Drawing.Size(50, 19)
        Me.ButtonMIDIDisable.TabIndex = 86
        Me.ButtonMIDIDisable.Text = "Disable"
        Me.ButtonMIDIDisable.UseVisualStyleBackColor = False
        '
        'ButtonMIDIEnable
        '
        Me.ButtonMIDIEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMIDIEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMIDIEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMIDIEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMIDIEnable.Location = New System.Drawing.Point(8, 15)
        Me.ButtonMIDIEnable.Name = "ButtonMIDIEnable"
        Me.ButtonMIDIEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMIDIEnable.Size = New System.Drawing.Size(50, 19)
        Me.ButtonMIDIEnable.TabIndex = 87
        Me.ButtonMIDIEnable.Text = "Enable"
        Me.ButtonMIDIEnable.UseVisualStyleBackColor = False
        '
        'GroupBoxAUD_PLAY_MEDIA_FILE
        '
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.ButtonAUD_PLAY_MEDIA_FILEDisable)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.ButtonAUD_PLAY_MEDIA_FILEEnable)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.TextBoxAUD_PLAY_MEDIA_FILE)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Controls.Add(Me.LabelAUD_PLAY_MEDIA_FILE)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(752, 152)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Name = "GroupBoxAUD_PLAY_MEDIA_FILE"
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(153, 64)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.TabIndex = 145
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.TabStop = False
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Text = "AUD_PLAY_MEDIA_FILE"
        '
        'ButtonAUD_PLAY_MEDIA_FILEDisable
        '
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Location = New System.Drawing.Point(80, 40)
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Name = "ButtonAUD_PLAY_MEDIA_FILEDisable"
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Size = New System.Drawing.Size(50, 19)
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.TabIndex = 22
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Text = "Disable"
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.UseVisualStyleBackColor = False
        '
        'ButtonAUD_PLAY_MEDIA_FILEEnable
        '
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Location = New System.Drawing.Point(16, 40)
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Name = "ButtonAUD_PLAY_MEDIA_FILEEnable"
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Size = New System.Drawing.Size(50, 19)
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.TabIndex = 21
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Text = "Enable"
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.UseVisualStyleBackColor = False
        '
        'TextBoxAUD_PLAY_MEDIA_FILE
        '
        Me.TextBoxAUD_PLAY_MEDIA_FILE.AcceptsReturn = True
        Me.TextBoxAUD_PLAY_MEDIA_FILE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUD_PLAY_MEDIA_FILE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(48, 16)
        Me.TextBoxAUD_PLAY_MEDIA_FILE.MaxLength = 0
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Name = "TextBoxAUD_PLAY_MEDIA_FILE"
        Me.TextBoxAUD_PLAY_MEDIA_FILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxAUD_PLAY_MEDIA_FILE.TabIndex = 20
        '
        'LabelAUD_PLAY_MEDIA_FILE
        '
        Me.LabelAUD_PLAY_MEDIA_FILE.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_PLAY_MEDIA_FILE.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_PLAY_MEDIA_FILE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_PLAY_MEDIA_FILE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(8, 19)
        Me.LabelAUD_PLAY_MEDIA_FILE.Name = "LabelAUD_PLAY_MEDIA_FILE"
        Me.LabelAUD_PLAY_MEDIA_FILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(33, 17)
        Me.LabelAUD_PLAY_MEDIA_FILE.TabIndex = 19
        Me.LabelAUD_PLAY_MEDIA_FILE.Text = "File:"
        Me.LabelAUD_PLAY_MEDIA_FILE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxAUD_LPBK
        '
        Me.GroupBoxAUD_LPBK.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.ButtonAUD_LPBK)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.ComboBoxAUD_LPBK)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.RadioButtonAUD_LPBKDisable)
        Me.GroupBoxAUD_LPBK.Controls.Add(Me.RadioButtonAUD_LPBKEnable)
        Me.GroupBoxAUD_LPBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAUD_LPBK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAUD_LPBK.Location = New System.Drawing.Point(384, 464)
        Me.GroupBoxAUD_LPBK.Name = "GroupBoxAUD_LPBK"
        Me.GroupBoxAUD_LPBK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAUD_LPBK.Size = New System.Drawing.Size(208, 64)
        Me.GroupBoxAUD_LPBK.TabIndex = 146
        Me.GroupBoxAUD_LPBK.TabStop = False
        Me.GroupBoxAUD_LPBK.Text = "AUD_LPBK"
        '
        'ButtonAUD_LPBK
        '
        Me.ButtonAUD_LPBK.Location = New System.Drawing.Point(128, 16)
        Me.ButtonAUD_LPBK.Name = "ButtonAUD_LPBK"
        Me.ButtonAUD_LPBK.Size = New System.Drawing.Size(75, 19)
        Me.ButtonAUD_LPBK.TabIndex = 128
        Me.ButtonAUD_LPBK.Text = "Execute"
        '
        'ComboBoxAUD_LPBK
        '
        Me.ComboBoxAUD_LPBK.Items.AddRange(New Object() {"0000000 - Codec", "0000011 - Speech Coder FR", "0000100 - Speech Coder EFR", "0000101 - Speech Coder HR", "0001000 - AUL ATI"})
        Me.ComboBoxAUD_LPBK.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxAUD_LPBK.Name = "ComboBoxAUD_LPBK"
        Me.ComboBoxAUD_LPBK.Size = New System.Drawing.Size(192, 21)
        Me.ComboBoxAUD_LPBK.TabIndex = 127
        Me.ComboBoxAUD_LPBK.Text = "Select Loopback Type"
        '
        'RadioButtonAUD_LPBKDisable
        '
        Me.RadioButtonAUD_LPBKDisable.Location = New System.Drawing.Point(64, 16)
        Me.RadioButtonAUD_LPBKDisable.Name = "RadioButtonAUD_LPBKDisable"
        Me.RadioButtonAUD_LPBKDisable.Size = New System.Drawing.Size(62, 16)
        Me.RadioButtonAUD_LPBKDisable.TabIndex = 126
        Me.RadioButtonAUD_LPBKDisable.Text = "Disable"
        '
        'RadioButtonAUD_LPBKEnable
        '
        Me.RadioButtonAUD_LPBKEnable.Checked = True
        Me.RadioButtonAUD_LPBKEnable.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonAUD_LPBKEnable.Name = "RadioButtonAUD_LPBKEnable"
        Me.RadioButtonAUD_LPBKEnable.Size = New System.Drawing.Size(78, 16)
        Me.RadioButtonAUD_LPBKEnable.TabIndex = 125
        Me.RadioButtonAUD_LPBKEnable.TabStop = True
        Me.RadioButtonAUD_LPBKEnable.Text = "Enable"
        '
        'FormGSM_CIT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxAUD_LPBK)
        Me.Controls.Add(Me.GroupBoxAUD_PLAY_MEDIA_FILE)
        Me.Controls.Add(Me.GroupBoxMIDI)
        Me.Controls.Add(Me.frmVSTVersion)
        Me.Controls.Add(Me.GroupBoxVibrator)
        Me.Controls.Add(Me.frmPDSVersion)
        Me.Controls.Add(Me.grpAUD_EMU)
        Me.Controls.Add(Me.grpLightSensor)
        Me.Controls.Add(Me.frmINVM)
        Me.Controls.Add(Me.frmAud_SAMP)
        Me.Controls.Add(Me.frmAudCtrl)
        Me.Controls.Add(Me.frmRTCC)
        Me.Controls.Add(Me.frmAudPath)
        Me.Controls.Add(Me.frmIRDA)
        Me.Controls.Add(Me.frmAudLvl)
        Me.Controls.Add(Me.frmFactoryByte)
        Me.Controls.Add(Me.frmMainDispBacklight)
        Me.Controls.Add(Me.frmVersion)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.frmAlert)
        Me.Controls.Add(Me.frmMisc)
        Me.Controls.Add(Me.frmAudTnLst)
        Me.Controls.Add(Me.frmFlip)
        Me.Controls.Add(Me.frmTstDisp)
        Me.Controls.Add(Me.frmLeds)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "FormGSM_CIT"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmINVM.ResumeLayout(False)
        Me.frmAud_SAMP.ResumeLayout(False)
        Me.frmAud_SAMP.PerformLayout()
        Me.frmAUD_SAMPTime.ResumeLayout(False)
        Me.frmAUD_SAMPRate.ResumeLayout(False)
        Me.frmAudCtrl.ResumeLayout(False)
        Me.frmRTCC.ResumeLayout(False)
        Me.frmRTCC.PerformLayout()
        Me.frmAudPath.ResumeLayout(False)
        Me.frmAudPath.PerformLayout()
        Me.frmIRDA.ResumeLayout(False)
        Me.frmIRDA.PerformLayout()
        Me.frmAudLvl.ResumeLayout(False)
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmFactoryByte.ResumeLayout(False)
        Me.frmMainDispBacklight.ResumeLayout(False)
        Me.frmVersion.ResumeLayout(False)
        Me.frmVersion.PerformLayout()
        Me.frmAUDTNGEN.ResumeLayout(False)
        Me.frmAUDTNGEN.PerformLayout()
        Me.frmAlert.ResumeLayout(False)
        Me.frmMisc.ResumeLayout(False)
        Me.frmAudTnLst.ResumeLayout(False)
        Me.frmAudTnLst.PerformLayout()
        Me.frmFlip.ResumeLayout(False)
        Me.frmTstDisp.ResumeLayout(False)
        Me.frmTstDisp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpRGBFill.ResumeLayout(False)
        Me.grpRGBFill.PerformLayout()
        Me.frmTstDispPixels.ResumeLayout(False)
        Me.frmLeds.ResumeLayout(False)
        Me.grpLightSensor.ResumeLayout(False)
        Me.grpLightSensor.PerformLayout()
        Me.grpAUD_EMU.ResumeLayout(False)
        Me.frmPDSVersion.ResumeLayout(False)
        Me.frmPDSVersion.PerformLayout()
        Me.GroupBoxVibrator.ResumeLayout(False)
        Me.frmVSTVersion.ResumeLayout(False)
        Me.frmVSTVersion.PerformLayout()
        Me.GroupBoxMIDI.ResumeLayout(False)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.ResumeLayout(False)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.PerformLayout()
        Me.GroupBoxAUD_LPBK.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
