Partial Class FormCDMA1X_P2K1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtSecondFreq = New System.Windows.Forms.TextBox
        Me.txtFirstFreq = New System.Windows.Forms.TextBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.frmStelemRdelem = New System.Windows.Forms.GroupBox
        Me.cmdRdelemExecute = New System.Windows.Forms.Button
        Me.cmdStelemExecute = New System.Windows.Forms.Button
        Me.txtDataLength = New System.Windows.Forms.TextBox
        Me.txtELEMStatus = New System.Windows.Forms.TextBox
        Me.txtElemData = New System.Windows.Forms.TextBox
        Me.txtElemLength = New System.Windows.Forms.TextBox
        Me.txtElemRecordOffset = New System.Windows.Forms.TextBox
        Me.txtElemRecordNumber = New System.Windows.Forms.TextBox
        Me.txtElemElementID = New System.Windows.Forms.TextBox
        Me.optELEMHex = New System.Windows.Forms.RadioButton
        Me.optELEMDec = New System.Windows.Forms.RadioButton
        Me.lblDataLength = New System.Windows.Forms.Label
        Me.lblELEMStatus = New System.Windows.Forms.Label
        Me.lblElemData = New System.Windows.Forms.Label
        Me.lblElemLength = New System.Windows.Forms.Label
        Me.lblElemRecordOffset = New System.Windows.Forms.Label
        Me.lblElemRecordNumber = New System.Windows.Forms.Label
        Me.lblElemElementID = New System.Windows.Forms.Label
        Me.frmAUDTNGEN = New System.Windows.Forms.GroupBox
        Me.cmdStopGeneratingTone = New System.Windows.Forms.Button
        Me.cmdGenerateTone = New System.Windows.Forms.Button
        Me.opt2Freqs = New System.Windows.Forms.RadioButton
        Me.opt1Freq = New System.Windows.Forms.RadioButton
        Me.lblFrequency2 = New System.Windows.Forms.Label
        Me.lblFrequency1 = New System.Windows.Forms.Label
        Me.LineAUDTNGEN = New System.Windows.Forms.Label
        Me.lblAUDTNGEN = New System.Windows.Forms.Label
        Me.frmMisc = New System.Windows.Forms.GroupBox
        Me.cmdPWROFF = New System.Windows.Forms.Button
        Me.cmdRestartMini = New System.Windows.Forms.Button
        Me.cmdRestart = New System.Windows.Forms.Button
        Me.cmd115200 = New System.Windows.Forms.Button
        Me.frmAudCtrl = New System.Windows.Forms.GroupBox
        Me.cmdVibOff = New System.Windows.Forms.Button
        Me.cmdVibOn = New System.Windows.Forms.Button
        Me.frmAlert = New System.Windows.Forms.GroupBox
        Me.cmdAlertDisable = New System.Windows.Forms.Button
        Me.optAlertClassic = New System.Windows.Forms.RadioButton
        Me.cmdAlertEnable = New System.Windows.Forms.Button
        Me.optAlertBeep = New System.Windows.Forms.RadioButton
        Me.optAlertBITS = New System.Windows.Forms.RadioButton
        Me.optAlertSnaggle = New System.Windows.Forms.RadioButton
        Me.frmAlertPath = New System.Windows.Forms.GroupBox
        Me.optAlertPathAlert = New System.Windows.Forms.RadioButton
        Me.optAlertPathSpkrPhone = New System.Windows.Forms.RadioButton
        Me.optAlertPathPolyInternal = New System.Windows.Forms.RadioButton
        Me.frmAudLvl = New System.Windows.Forms.GroupBox
        Me.UpDownAudLvl = New System.Windows.Forms.NumericUpDown
        Me.cmdGetAudLvl = New System.Windows.Forms.Button
        Me.cmdSetAudLvl = New System.Windows.Forms.Button
        Me.frmAudPath = New System.Windows.Forms.GroupBox
        Me.chkTxMute = New System.Windows.Forms.CheckBox
        Me.chkRxMute = New System.Windows.Forms.CheckBox
        Me.chkRightChanMute = New System.Windows.Forms.CheckBox
        Me.chkLeftChanMute = New System.Windows.Forms.CheckBox
        Me.txtAudPath = New System.Windows.Forms.TextBox
        Me.cmdSetAudPath = New System.Windows.Forms.Button
        Me.chkMuteInputPath = New System.Windows.Forms.CheckBox
        Me.comboAudPathOutput = New System.Windows.Forms.ComboBox
        Me.frmTstDisp = New System.Windows.Forms.GroupBox
        Me.GroupBoxDisplayImage = New System.Windows.Forms.GroupBox
        Me.TextBoxDisplayImageFilename = New System.Windows.Forms.TextBox
        Me.LabelDisplayImageFileName = New System.Windows.Forms.Label
        Me.ButtonDisplayImage = New System.Windows.Forms.Button
        Me.frmTSTDISPReadWrite = New System.Windows.Forms.GroupBox
        Me.RadioButtonTSTDISP16Bit = New System.Windows.Forms.RadioButton
        Me.RadioButtonTSTDISP8Bit = New System.Windows.Forms.RadioButton
        Me.cmdWrite = New System.Windows.Forms.Button
        Me.txtReadWriteData = New System.Windows.Forms.TextBox
        Me.lblReadWriteData = New System.Windows.Forms.Label
        Me.txtReadWriteAddress = New System.Windows.Forms.TextBox
        Me.lblReadWriteAddress = New System.Windows.Forms.Label
        Me.cmdRead = New System.Windows.Forms.Button
        Me.cmdSetTstDispCLI = New System.Windows.Forms.Button
        Me.txtGetDisplayConfig = New System.Windows.Forms.TextBox
        Me.cmdGetDisplayConfig = New System.Windows.Forms.Button
        Me.cmdSetTstDispMain = New System.Windows.Forms.Button
        Me.frmTstDispPixels = New System.Windows.Forms.GroupBox
        Me.ComboTstDisp = New System.Windows.Forms.ComboBox
        Me.cmdTstDispPreset = New System.Windows.Forms.Button
        Me.frmRQ = New System.Windows.Forms.GroupBox
        Me.txtRQ = New System.Windows.Forms.TextBox
        Me.cmdRQ = New System.Windows.Forms.Button
        Me.ComboRQ = New System.Windows.Forms.ComboBox
        Me.lblRQ = New System.Windows.Forms.Label
        Me.frmAudLpbk = New System.Windows.Forms.GroupBox
        Me.cmdAudLpbkDisable = New System.Windows.Forms.Button
        Me.cmdAudLpbkVocoder13K = New System.Windows.Forms.Button
        Me.frmGpioTest = New System.Windows.Forms.GroupBox
        Me.optGpioRead = New System.Windows.Forms.RadioButton
        Me.optGpioWrite = New System.Windows.Forms.RadioButton
        Me.comboGpioPort = New System.Windows.Forms.ComboBox
        Me.txtGpioPinMask = New System.Windows.Forms.TextBox
        Me.txtGpioPinValues = New System.Windows.Forms.TextBox
        Me.txtGpioPortData = New System.Windows.Forms.TextBox
        Me.cmdGpioExecute = New System.Windows.Forms.Button
        Me.txtGpioPinDirection = New System.Windows.Forms.TextBox
        Me.frmGPIO_TESTFormat = New System.Windows.Forms.GroupBox
        Me.optGPIOBinary = New System.Windows.Forms.RadioButton
        Me.optGPIOHex = New System.Windows.Forms.RadioButton
        Me.optGpioConfigure = New System.Windows.Forms.RadioButton
        Me.txtGPIOHexData = New System.Windows.Forms.TextBox
        Me.lblGpioPort = New System.Windows.Forms.Label
        Me.lblGpioPinMask = New System.Windows.Forms.Label
        Me.lblGpioPinValues = New System.Windows.Forms.Label
        Me.lblGpioPortData = New System.Windows.Forms.Label
        Me.LblGpioPinDirection = New System.Windows.Forms.Label
        Me.lblGPIOHexData = New System.Windows.Forms.Label
        Me.frmSetRFPower = New System.Windows.Forms.GroupBox
        Me.UpDownSetRFPower = New System.Windows.Forms.NumericUpDown
        Me.cmdSetRFPower = New System.Windows.Forms.Button
        Me.lblPowerStep = New System.Windows.Forms.Label
        Me.frmCarrier = New System.Windows.Forms.GroupBox
        Me.cmdCarrierOff = New System.Windows.Forms.Button
        Me.cmdCarrierOn = New System.Windows.Forms.Button
        Me.frmADC = New System.Windows.Forms.GroupBox
        Me.comboGetADCVal = New System.Windows.Forms.ComboBox
        Me.txtADC = New System.Windows.Forms.TextBox
        Me.cmdGetADC = New System.Windows.Forms.Button
        Me.lblGetADC = New System.Windows.Forms.Label
        Me.frmBacklights = New System.Windows.Forms.GroupBox
        Me.ComboBoxLEDSPulseSkipPeriod = New System.Windows.Forms.ComboBox
        Me.ComboBoxLEDSDutyCycle = New System.Windows.Forms.ComboBox
        Me.ComboBoxLEDSPulseCurrent = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonLEDSetup = New System.Windows.Forms.Button
        Me.LabelLEDSBrightness = New System.Windows.Forms.Label
        Me.ButtonLEDSOff = New System.Windows.Forms.Button
        Me.ButtonLEDSOn = New System.Windows.Forms.Button
        Me.ComboBoxLEDS = New System.Windows.Forms.ComboBox
        Me.lblFunLights = New System.Windows.Forms.Label
        Me.ComboBoxFunLights = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxLEDSBrightness = New System.Windows.Forms.TextBox
        Me.frmDIPSWITCH = New System.Windows.Forms.GroupBox
        Me.cmdReadTxAccum = New System.Windows.Forms.Button
        Me.cmdGetDipSwitch = New System.Windows.Forms.Button
        Me.cmdSetDipSwitch = New System.Windows.Forms.Button
        Me.txtSetDipSwitch = New System.Windows.Forms.TextBox
        Me.txtGetDipSwitch = New System.Windows.Forms.TextBox
        Me.cmdClearTxAccum = New System.Windows.Forms.Button
        Me.txtReadTxAccum = New System.Windows.Forms.TextBox
        Me.lblDipSwitch = New System.Windows.Forms.Label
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
        Me.frmTxContWave = New System.Windows.Forms.GroupBox
        Me.comboBTChannel = New System.Windows.Forms.ComboBox
        Me.optBT = New System.Windows.Forms.RadioButton
        Me.optNotBT = New System.Windows.Forms.RadioButton
        Me.cmdTxContWaveOff = New System.Windows.Forms.Button
        Me.cmdTxContWaveOn = New System.Windows.Forms.Button
        Me.frmVersion = New System.Windows.Forms.GroupBox
        Me.ComboGetVersion = New System.Windows.Forms.ComboBox
        Me.cmdGetVersion = New System.Windows.Forms.Button
        Me.txtGetVersion = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.comboAudPathOutputWinMobile = New System.Windows.Forms.ComboBox
        Me.chkTxMuteWinMobile = New System.Windows.Forms.CheckBox
        Me.chkRxMuteWinMobile = New System.Windows.Forms.CheckBox
        Me.chkRightChanMuteWinMobile = New System.Windows.Forms.CheckBox
        Me.chkLeftChanMuteWinMobile = New System.Windows.Forms.CheckBox
        Me.txtAudPathWinMobile = New System.Windows.Forms.TextBox
        Me.cmdSetAudPathWinMobile = New System.Windows.Forms.Button
        Me.comboAudPathInputWinMobile = New System.Windows.Forms.ComboBox
        Me.frmStelemRdelem.SuspendLayout()
        Me.frmAUDTNGEN.SuspendLayout()
        Me.frmMisc.SuspendLayout()
        Me.frmAudCtrl.SuspendLayout()
        Me.frmAlert.SuspendLayout()
        Me.frmAlertPath.SuspendLayout()
        Me.frmAudLvl.SuspendLayout()
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmAudPath.SuspendLayout()
        Me.frmTstDisp.SuspendLayout()
        Me.GroupBoxDisplayImage.SuspendLayout()
        Me.frmTSTDISPReadWrite.SuspendLayout()
        Me.frmTstDispPixels.SuspendLayout()
        Me.frmRQ.SuspendLayout()
        Me.frmAudLpbk.SuspendLayout()
        Me.frmGpioTest.SuspendLayout()
        Me.frmGPIO_TESTFormat.SuspendLayout()
        Me.frmSetRFPower.SuspendLayout()
        CType(Me.UpDownSetRFPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmCarrier.SuspendLayout()
        Me.frmADC.SuspendLayout()
        Me.frmBacklights.SuspendLayout()
        Me.frmDIPSWITCH.SuspendLayout()
        Me.frmAudTnLst.SuspendLayout()
        Me.frmFlip.SuspendLayout()
        Me.frmTxContWave.SuspendLayout()
        Me.frmVersion.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSecondFreq
        '
        Me.txtSecondFreq.AcceptsReturn = True
        Me.txtSecondFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecondFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSecondFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecondFreq.Location = New System.Drawing.Point(88, 104)
        Me.txtSecondFreq.MaxLength = 0
        Me.txtSecondFreq.Name = "txtSecondFreq"
        Me.txtSecondFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSecondFreq.Size = New System.Drawing.Size(31, 20)
        Me.txtSecondFreq.TabIndex = 131
        Me.txtSecondFreq.Visible = False
        '
        'txtFirstFreq
        '
        Me.txtFirstFreq.AcceptsReturn = True
        Me.txtFirstFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstFreq.Location = New System.Drawing.Point(24, 104)
        Me.txtFirstFreq.MaxLength = 0
        Me.txtFirstFreq.Name = "txtFirstFreq"
        Me.txtFirstFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstFreq.Size = New System.Drawing.Size(31, 20)
        Me.txtFirstFreq.TabIndex = 130
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(40, 40)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(60, 22)
        Me.cmdClear.TabIndex = 126
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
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
        Me.frmStelemRdelem.Location = New System.Drawing.Point(0, 251)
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
        Me.lblDataLength.Size = New System.Drawing.Size(113, 17)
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
        Me.lblELEMStatus.Size = New System.Drawing.Size(65, 17)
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
        Me.lblElemLength.Size = New System.Drawing.Size(55, 19)
        Me.lblElemLength.TabIndex = 160
        Me.lblElemLength.Text = "Length"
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
        Me.lblElemElementID.Size = New System.Drawing.Size(56, 19)
        Me.lblElemElementID.TabIndex = 157
        Me.lblElemElementID.Text = "Element ID:"
        Me.lblElemElementID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAUDTNGEN
        '
        Me.frmAUDTNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUDTNGEN.Controls.Add(Me.cmdStopGeneratingTone)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdGenerateTone)
        Me.frmAUDTNGEN.Controls.Add(Me.txtSecondFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.txtFirstFreq)
        Me.frmAUDTNGEN.Controls.Add(Me.opt2Freqs)
        Me.frmAUDTNGEN.Controls.Add(Me.opt1Freq)
        Me.frmAUDTNGEN.Controls.Add(Me.cmdClear)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency2)
        Me.frmAUDTNGEN.Controls.Add(Me.lblFrequency1)
        Me.frmAUDTNGEN.Controls.Add(Me.LineAUDTNGEN)
        Me.frmAUDTNGEN.Controls.Add(Me.lblAUDTNGEN)
        Me.frmAUDTNGEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUDTNGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUDTNGEN.Location = New System.Drawing.Point(304, 248)
        Me.frmAUDTNGEN.Name = "frmAUDTNGEN"
        Me.frmAUDTNGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUDTNGEN.Size = New System.Drawing.Size(177, 146)
        Me.frmAUDTNGEN.TabIndex = 125
        Me.frmAUDTNGEN.TabStop = False
        Me.frmAUDTNGEN.Text = "AUD_TN_GEN"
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
        Me.cmdStopGeneratingTone.TabIndex = 127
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
        Me.cmdGenerateTone.TabIndex = 132
        Me.cmdGenerateTone.Text = "Start Tones"
        Me.cmdGenerateTone.UseVisualStyleBackColor = False
        '
        'opt2Freqs
        '
        Me.opt2Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.opt2Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt2Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Freqs.Location = New System.Drawing.Point(77, 80)
        Me.opt2Freqs.Name = "opt2Freqs"
        Me.opt2Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Freqs.Size = New System.Drawing.Size(68, 17)
        Me.opt2Freqs.TabIndex = 129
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
        Me.opt1Freq.Location = New System.Drawing.Point(8, 80)
        Me.opt1Freq.Name = "opt1Freq"
        Me.opt1Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1Freq.Size = New System.Drawing.Size(64, 17)
        Me.opt1Freq.TabIndex = 128
        Me.opt1Freq.TabStop = True
        Me.opt1Freq.Text = "1 Freq."
        Me.opt1Freq.UseVisualStyleBackColor = False
        '
        'lblFrequency2
        '
        Me.lblFrequency2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency2.Location = New System.Drawing.Point(87, 125)
        Me.lblFrequency2.Name = "lblFrequency2"
        Me.lblFrequency2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency2.Size = New System.Drawing.Size(58, 17)
        Me.lblFrequency2.TabIndex = 135
        Me.lblFrequency2.Text = "Freq. 2 (Hz)"
        Me.lblFrequency2.Visible = False
        '
        'lblFrequency1
        '
        Me.lblFrequency1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency1.Location = New System.Drawing.Point(8, 125)
        Me.lblFrequency1.Name = "lblFrequency1"
        Me.lblFrequency1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency1.Size = New System.Drawing.Size(57, 17)
        Me.lblFrequency1.TabIndex = 134
        Me.lblFrequency1.Text = "Freq. 1 (Hz)"
        '
        'LineAUDTNGEN
        '
        Me.LineAUDTNGEN.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineAUDTNGEN.Location = New System.Drawing.Point(72, 80)
        Me.LineAUDTNGEN.Name = "LineAUDTNGEN"
        Me.LineAUDTNGEN.Size = New System.Drawing.Size(1, 56)
        Me.LineAUDTNGEN.TabIndex = 136
        Me.LineAUDTNGEN.Visible = False
        '
        'lblAUDTNGEN
        '
        Me.lblAUDTNGEN.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUDTNGEN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUDTNGEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUDTNGEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUDTNGEN.Location = New System.Drawing.Point(2, 64)
        Me.lblAUDTNGEN.Name = "lblAUDTNGEN"
        Me.lblAUDTNGEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUDTNGEN.Size = New System.Drawing.Size(169, 17)
        Me.lblAUDTNGEN.TabIndex = 133
        Me.lblAUDTNGEN.Text = "Number of Freqs to be Generated"
        '
        'frmMisc
        '
        Me.frmMisc.BackColor = System.Drawing.SystemColors.Control
        Me.frmMisc.Controls.Add(Me.cmdPWROFF)
        Me.frmMisc.Controls.Add(Me.cmdRestartMini)
        Me.frmMisc.Controls.Add(Me.cmdRestart)
        Me.frmMisc.Controls.Add(Me.cmd115200)
        Me.frmMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMisc.Location = New System.Drawing.Point(589, 402)
        Me.frmMisc.Name = "frmMisc"
        Me.frmMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMisc.Size = New System.Drawing.Size(112, 96)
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
        Me.cmdPWROFF.Location = New System.Drawing.Point(8, 68)
        Me.cmdPWROFF.Name = "cmdPWROFF"
        Me.cmdPWROFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPWROFF.Size = New System.Drawing.Size(98, 19)
        Me.cmdPWROFF.TabIndex = 117
        Me.cmdPWROFF.Text = "PWR_OFF"
        Me.cmdPWROFF.UseVisualStyleBackColor = False
        '
        'cmdRestartMini
        '
        Me.cmdRestartMini.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRestartMini.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRestartMini.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestartMini.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRestartMini.Location = New System.Drawing.Point(8, 50)
        Me.cmdRestartMini.Name = "cmdRestartMini"
        Me.cmdRestartMini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRestartMini.Size = New System.Drawing.Size(98, 19)
        Me.cmdRestartMini.TabIndex = 118
        Me.cmdRestartMini.Text = "RESTART - MINI"
        Me.cmdRestartMini.UseVisualStyleBackColor = False
        '
        'cmdRestart
        '
        Me.cmdRestart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRestart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRestart.Location = New System.Drawing.Point(8, 32)
        Me.cmdRestart.Name = "cmdRestart"
        Me.cmdRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRestart.Size = New System.Drawing.Size(98, 19)
        Me.cmdRestart.TabIndex = 115
        Me.cmdRestart.Text = "RESTART"
        Me.cmdRestart.UseVisualStyleBackColor = False
        '
        'cmd115200
        '
        Me.cmd115200.BackColor = System.Drawing.SystemColors.Control
        Me.cmd115200.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd115200.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd115200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd115200.Location = New System.Drawing.Point(8, 14)
        Me.cmd115200.Name = "cmd115200"
        Me.cmd115200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd115200.Size = New System.Drawing.Size(98, 19)
        Me.cmd115200.TabIndex = 116
        Me.cmd115200.Text = "115200"
        Me.cmd115200.UseVisualStyleBackColor = False
        '
        'frmAudCtrl
        '
        Me.frmAudCtrl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOff)
        Me.frmAudCtrl.Controls.Add(Me.cmdVibOn)
        Me.frmAudCtrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudCtrl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudCtrl.Location = New System.Drawing.Point(778, 1)
        Me.frmAudCtrl.Name = "frmAudCtrl"
        Me.frmAudCtrl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudCtrl.Size = New System.Drawing.Size(89, 70)
        Me.frmAudCtrl.TabIndex = 111
        Me.frmAudCtrl.TabStop = False
        Me.frmAudCtrl.Text = "AUD_CTRL"
        '
        'cmdVibOff
        '
        Me.cmdVibOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOff.Location = New System.Drawing.Point(8, 40)
        Me.cmdVibOff.Name = "cmdVibOff"
        Me.cmdVibOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOff.Size = New System.Drawing.Size(74, 22)
        Me.cmdVibOff.TabIndex = 112
        Me.cmdVibOff.Text = "Vibrator OFF"
        Me.cmdVibOff.UseVisualStyleBackColor = False
        '
        'cmdVibOn
        '
        Me.cmdVibOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVibOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVibOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVibOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVibOn.Location = New System.Drawing.Point(8, 19)
        Me.cmdVibOn.Name = "cmdVibOn"
        Me.cmdVibOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVibOn.Size = New System.Drawing.Size(74, 22)
        Me.cmdVibOn.TabIndex = 113
        Me.cmdVibOn.Text = "Vibrator ON"
        Me.cmdVibOn.UseVisualStyleBackColor = False
        '
        'frmAlert
        '
        Me.frmAlert.BackColor = System.Drawing.SystemColors.Control
        Me.frmAlert.Controls.Add(Me.cmdAlertDisable)
        Me.frmAlert.Controls.Add(Me.optAlertClassic)
        Me.frmAlert.Controls.Add(Me.cmdAlertEnable)
        Me.frmAlert.Controls.Add(Me.optAlertBeep)
        Me.frmAlert.Controls.Add(Me.optAlertBITS)
        Me.frmAlert.Controls.Add(Me.optAlertSnaggle)
        Me.frmAlert.Controls.Add(Me.frmAlertPath)
        Me.frmAlert.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAlert.Location = New System.Drawing.Point(488, 120)
        Me.frmAlert.Name = "frmAlert"
        Me.frmAlert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAlert.Size = New System.Drawing.Size(128, 192)
        Me.frmAlert.TabIndex = 100
        Me.frmAlert.TabStop = False
        Me.frmAlert.Text = "Alert"
        '
        'cmdAlertDisable
        '
        Me.cmdAlertDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlertDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlertDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlertDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlertDisable.Location = New System.Drawing.Point(56, 168)
        Me.cmdAlertDisable.Name = "cmdAlertDisable"
        Me.cmdAlertDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlertDisable.Size = New System.Drawing.Size(57, 19)
        Me.cmdAlertDisable.TabIndex = 108
        Me.cmdAlertDisable.Text = "Disable"
        Me.cmdAlertDisable.UseVisualStyleBackColor = False
        '
        'optAlertClassic
        '
        Me.optAlertClassic.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertClassic.Checked = True
        Me.optAlertClassic.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertClassic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertClassic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertClassic.Location = New System.Drawing.Point(8, 16)
        Me.optAlertClassic.Name = "optAlertClassic"
        Me.optAlertClassic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertClassic.Size = New System.Drawing.Size(62, 15)
        Me.optAlertClassic.TabIndex = 110
        Me.optAlertClassic.TabStop = True
        Me.optAlertClassic.Text = "Classic"
        Me.optAlertClassic.UseVisualStyleBackColor = False
        '
        'cmdAlertEnable
        '
        Me.cmdAlertEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlertEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlertEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlertEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlertEnable.Location = New System.Drawing.Point(8, 168)
        Me.cmdAlertEnable.Name = "cmdAlertEnable"
        Me.cmdAlertEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlertEnable.Size = New System.Drawing.Size(49, 19)
        Me.cmdAlertEnable.TabIndex = 109
        Me.cmdAlertEnable.Text = "Enable"
        Me.cmdAlertEnable.UseVisualStyleBackColor = False
        '
        'optAlertBeep
        '
        Me.optAlertBeep.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertBeep.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertBeep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertBeep.Location = New System.Drawing.Point(8, 32)
        Me.optAlertBeep.Name = "optAlertBeep"
        Me.optAlertBeep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertBeep.Size = New System.Drawing.Size(54, 15)
        Me.optAlertBeep.TabIndex = 107
        Me.optAlertBeep.TabStop = True
        Me.optAlertBeep.Text = "Beep"
        Me.optAlertBeep.UseVisualStyleBackColor = False
        '
        'optAlertBITS
        '
        Me.optAlertBITS.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertBITS.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertBITS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertBITS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertBITS.Location = New System.Drawing.Point(8, 48)
        Me.optAlertBITS.Name = "optAlertBITS"
        Me.optAlertBITS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertBITS.Size = New System.Drawing.Size(77, 15)
        Me.optAlertBITS.TabIndex = 106
        Me.optAlertBITS.TabStop = True
        Me.optAlertBITS.Text = "BitsNBytes"
        Me.optAlertBITS.UseVisualStyleBackColor = False
        '
        'optAlertSnaggle
        '
        Me.optAlertSnaggle.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertSnaggle.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertSnaggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertSnaggle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertSnaggle.Location = New System.Drawing.Point(8, 64)
        Me.optAlertSnaggle.Name = "optAlertSnaggle"
        Me.optAlertSnaggle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertSnaggle.Size = New System.Drawing.Size(77, 15)
        Me.optAlertSnaggle.TabIndex = 105
        Me.optAlertSnaggle.TabStop = True
        Me.optAlertSnaggle.Text = "Snaggle"
        Me.optAlertSnaggle.UseVisualStyleBackColor = False
        '
        'frmAlertPath
        '
        Me.frmAlertPath.BackColor = System.Drawing.SystemColors.Control
        Me.frmAlertPath.Controls.Add(Me.optAlertPathAlert)
        Me.frmAlertPath.Controls.Add(Me.optAlertPathSpkrPhone)
        Me.frmAlertPath.Controls.Add(Me.optAlertPathPolyInternal)
        Me.frmAlertPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlertPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAlertPath.Location = New System.Drawing.Point(8, 80)
        Me.frmAlertPath.Name = "frmAlertPath"
        Me.frmAlertPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAlertPath.Size = New System.Drawing.Size(112, 81)
        Me.frmAlertPath.TabIndex = 101
        Me.frmAlertPath.TabStop = False
        Me.frmAlertPath.Text = "Path"
        '
        'optAlertPathAlert
        '
        Me.optAlertPathAlert.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertPathAlert.Checked = True
        Me.optAlertPathAlert.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertPathAlert.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertPathAlert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertPathAlert.Location = New System.Drawing.Point(8, 16)
        Me.optAlertPathAlert.Name = "optAlertPathAlert"
        Me.optAlertPathAlert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertPathAlert.Size = New System.Drawing.Size(49, 17)
        Me.optAlertPathAlert.TabIndex = 104
        Me.optAlertPathAlert.TabStop = True
        Me.optAlertPathAlert.Text = "Alert"
        Me.optAlertPathAlert.UseVisualStyleBackColor = False
        '
        'optAlertPathSpkrPhone
        '
        Me.optAlertPathSpkrPhone.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertPathSpkrPhone.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertPathSpkrPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertPathSpkrPhone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertPathSpkrPhone.Location = New System.Drawing.Point(8, 32)
        Me.optAlertPathSpkrPhone.Name = "optAlertPathSpkrPhone"
        Me.optAlertPathSpkrPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertPathSpkrPhone.Size = New System.Drawing.Size(97, 17)
        Me.optAlertPathSpkrPhone.TabIndex = 103
        Me.optAlertPathSpkrPhone.TabStop = True
        Me.optAlertPathSpkrPhone.Text = "Speakerphone"
        Me.optAlertPathSpkrPhone.UseVisualStyleBackColor = False
        '
        'optAlertPathPolyInternal
        '
        Me.optAlertPathPolyInternal.BackColor = System.Drawing.SystemColors.Control
        Me.optAlertPathPolyInternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlertPathPolyInternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlertPathPolyInternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlertPathPolyInternal.Location = New System.Drawing.Point(8, 48)
        Me.optAlertPathPolyInternal.Name = "optAlertPathPolyInternal"
        Me.optAlertPathPolyInternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlertPathPolyInternal.Size = New System.Drawing.Size(96, 25)
        Me.optAlertPathPolyInternal.TabIndex = 102
        Me.optAlertPathPolyInternal.TabStop = True
        Me.optAlertPathPolyInternal.Text = "Polyphonic Internal Speaker"
        Me.optAlertPathPolyInternal.UseVisualStyleBackColor = False
        '
        'frmAudLvl
        '
        Me.frmAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudLvl.Controls.Add(Me.UpDownAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdGetAudLvl)
        Me.frmAudLvl.Controls.Add(Me.cmdSetAudLvl)
        Me.frmAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudLvl.Location = New System.Drawing.Point(612, 1)
        Me.frmAudLvl.Name = "frmAudLvl"
        Me.frmAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudLvl.Size = New System.Drawing.Size(70, 80)
        Me.frmAudLvl.TabIndex = 95
        Me.frmAudLvl.TabStop = False
        Me.frmAudLvl.Text = "AUD_LVL"
        '
        'UpDownAudLvl
        '
        Me.UpDownAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownAudLvl.Location = New System.Drawing.Point(16, 16)
        Me.UpDownAudLvl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.UpDownAudLvl.Name = "UpDownAudLvl"
        Me.UpDownAudLvl.Size = New System.Drawing.Size(40, 20)
        Me.UpDownAudLvl.TabIndex = 100
        Me.UpDownAudLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownAudLvl.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cmdGetAudLvl
        '
        Me.cmdGetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetAudLvl.Location = New System.Drawing.Point(16, 58)
        Me.cmdGetAudLvl.Name = "cmdGetAudLvl"
        Me.cmdGetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetAudLvl.Size = New System.Drawing.Size(39, 19)
        Me.cmdGetAudLvl.TabIndex = 98
        Me.cmdGetAudLvl.Text = "Get"
        Me.cmdGetAudLvl.UseVisualStyleBackColor = False
        '
        'cmdSetAudLvl
        '
        Me.cmdSetAudLvl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudLvl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudLvl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudLvl.Location = New System.Drawing.Point(16, 40)
        Me.cmdSetAudLvl.Name = "cmdSetAudLvl"
        Me.cmdSetAudLvl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudLvl.Size = New System.Drawing.Size(39, 19)
        Me.cmdSetAudLvl.TabIndex = 96
        Me.cmdSetAudLvl.Text = "Set"
        Me.cmdSetAudLvl.UseVisualStyleBackColor = False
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
        Me.frmAudPath.Controls.Add(Me.chkMuteInputPath)
        Me.frmAudPath.Controls.Add(Me.comboAudPathOutput)
        Me.frmAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudPath.Location = New System.Drawing.Point(0, 75)
        Me.frmAudPath.Name = "frmAudPath"
        Me.frmAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudPath.Size = New System.Drawing.Size(289, 74)
        Me.frmAudPath.TabIndex = 89
        Me.frmAudPath.TabStop = False
        Me.frmAudPath.Text = "AUD_PATH non Win Mobile Only"
        '
        'chkTxMute
        '
        Me.chkTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkTxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTxMute.Location = New System.Drawing.Point(178, 53)
        Me.chkTxMute.Name = "chkTxMute"
        Me.chkTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTxMute.Size = New System.Drawing.Size(66, 18)
        Me.chkTxMute.TabIndex = 145
        Me.chkTxMute.Text = "Tx Mute"
        Me.chkTxMute.UseVisualStyleBackColor = False
        '
        'chkRxMute
        '
        Me.chkRxMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRxMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRxMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRxMute.Location = New System.Drawing.Point(178, 40)
        Me.chkRxMute.Name = "chkRxMute"
        Me.chkRxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRxMute.Size = New System.Drawing.Size(66, 17)
        Me.chkRxMute.TabIndex = 144
        Me.chkRxMute.Text = "Rx Mute"
        Me.chkRxMute.UseVisualStyleBackColor = False
        '
        'chkRightChanMute
        '
        Me.chkRightChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkRightChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRightChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRightChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRightChanMute.Location = New System.Drawing.Point(88, 53)
        Me.chkRightChanMute.Name = "chkRightChanMute"
        Me.chkRightChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRightChanMute.Size = New System.Drawing.Size(92, 18)
        Me.chkRightChanMute.TabIndex = 143
        Me.chkRightChanMute.Text = "R. Chan Mute"
        Me.chkRightChanMute.UseVisualStyleBackColor = False
        '
        'chkLeftChanMute
        '
        Me.chkLeftChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.chkLeftChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLeftChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeftChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeftChanMute.Location = New System.Drawing.Point(88, 40)
        Me.chkLeftChanMute.Name = "chkLeftChanMute"
        Me.chkLeftChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLeftChanMute.Size = New System.Drawing.Size(92, 17)
        Me.chkLeftChanMute.TabIndex = 142
        Me.chkLeftChanMute.Text = "L. Chan Mute"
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
        Me.txtAudPath.Location = New System.Drawing.Point(248, 45)
        Me.txtAudPath.MaxLength = 0
        Me.txtAudPath.Name = "txtAudPath"
        Me.txtAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudPath.Size = New System.Drawing.Size(35, 20)
        Me.txtAudPath.TabIndex = 94
        Me.txtAudPath.Text = "0000"
        Me.txtAudPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetAudPath
        '
        Me.cmdSetAudPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudPath.Location = New System.Drawing.Point(226, 17)
        Me.cmdSetAudPath.Name = "cmdSetAudPath"
        Me.cmdSetAudPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudPath.Size = New System.Drawing.Size(39, 19)
        Me.cmdSetAudPath.TabIndex = 93
        Me.cmdSetAudPath.Text = "Set"
        Me.cmdSetAudPath.UseVisualStyleBackColor = False
        '
        'chkMuteInputPath
        '
        Me.chkMuteInputPath.BackColor = System.Drawing.SystemColors.Control
        Me.chkMuteInputPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMuteInputPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMuteInputPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMuteInputPath.Location = New System.Drawing.Point(8, 40)
        Me.chkMuteInputPath.Name = "chkMuteInputPath"
        Me.chkMuteInputPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMuteInputPath.Size = New System.Drawing.Size(81, 31)
        Me.chkMuteInputPath.TabIndex = 92
        Me.chkMuteInputPath.Text = "Mute Input Path"
        Me.chkMuteInputPath.UseVisualStyleBackColor = False
        '
        'comboAudPathOutput
        '
        Me.comboAudPathOutput.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathOutput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathOutput.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0010 - Internal (handset) spkr/mic", "0011 - Alert-Ringer", "0100 - External analog CE Bus", "0110 - Boom spkr/mic", "1001 - Internal (handset) sec mic", "1010 - Spkr with sec mic", "1011 - Spkr with main mic"})
        Me.comboAudPathOutput.Location = New System.Drawing.Point(8, 16)
        Me.comboAudPathOutput.Name = "comboAudPathOutput"
        Me.comboAudPathOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathOutput.Size = New System.Drawing.Size(212, 21)
        Me.comboAudPathOutput.TabIndex = 90
        Me.comboAudPathOutput.Text = "Select Output Path"
        '
        'frmTstDisp
        '
        Me.frmTstDisp.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstDisp.Controls.Add(Me.GroupBoxDisplayImage)
        Me.frmTstDisp.Controls.Add(Me.frmTSTDISPReadWrite)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispCLI)
        Me.frmTstDisp.Controls.Add(Me.txtGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.cmdGetDisplayConfig)
        Me.frmTstDisp.Controls.Add(Me.cmdSetTstDispMain)
        Me.frmTstDisp.Controls.Add(Me.frmTstDispPixels)
        Me.frmTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstDisp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstDisp.Location = New System.Drawing.Point(624, 80)
        Me.frmTstDisp.Name = "frmTstDisp"
        Me.frmTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstDisp.Size = New System.Drawing.Size(288, 205)
        Me.frmTstDisp.TabIndex = 81
        Me.frmTstDisp.TabStop = False
        Me.frmTstDisp.Text = "TST_DISP"
        '
        'GroupBoxDisplayImage
        '
        Me.GroupBoxDisplayImage.Controls.Add(Me.TextBoxDisplayImageFilename)
        Me.GroupBoxDisplayImage.Controls.Add(Me.LabelDisplayImageFileName)
        Me.GroupBoxDisplayImage.Controls.Add(Me.ButtonDisplayImage)
        Me.GroupBoxDisplayImage.Location = New System.Drawing.Point(6, 145)
        Me.GroupBoxDisplayImage.Name = "GroupBoxDisplayImage"
        Me.GroupBoxDisplayImage.Size = New System.Drawing.Size(177, 54)
        Me.GroupBoxDisplayImage.TabIndex = 90
        Me.GroupBoxDisplayImage.TabStop = False
        Me.GroupBoxDisplayImage.Text = "Display Image"
        '
        'TextBoxDisplayImageFilename
        '
        Me.TextBoxDisplayImageFilename.Location = New System.Drawing.Point(6, 30)
        Me.TextBoxDisplayImageFilename.Name = "TextBoxDisplayImageFilename"
        Me.TextBoxDisplayImageFilename.Size = New System.Drawing.Size(108, 18)
        Me.TextBoxDisplayImageFilename.TabIndex = 70
        Me.TextBoxDisplayImageFilename.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDisplayImageFileName
        '
        Me.LabelDisplayImageFileName.Location = New System.Drawing.Point(6, 14)
        Me.LabelDisplayImageFileName.Name = "LabelDisplayImageFileName"
        Me.LabelDisplayImageFileName.Size = New System.Drawing.Size(95, 16)
        Me.LabelDisplayImageFileName.TabIndex = 69
        Me.LabelDisplayImageFileName.Text = "Filename: (ASCII)"
        Me.LabelDisplayImageFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonDisplayImage
        '
        Me.ButtonDisplayImage.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDisplayImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDisplayImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDisplayImage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDisplayImage.Location = New System.Drawing.Point(116, 21)
        Me.ButtonDisplayImage.Name = "ButtonDisplayImage"
        Me.ButtonDisplayImage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDisplayImage.Size = New System.Drawing.Size(56, 21)
        Me.ButtonDisplayImage.TabIndex = 67
        Me.ButtonDisplayImage.Text = "Execute"
        Me.ButtonDisplayImage.UseVisualStyleBackColor = False
        '
        'frmTSTDISPReadWrite
        '
        Me.frmTSTDISPReadWrite.BackColor = System.Drawing.SystemColors.Control
        Me.frmTSTDISPReadWrite.Controls.Add(Me.RadioButtonTSTDISP16Bit)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.RadioButtonTSTDISP8Bit)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.cmdWrite)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.txtReadWriteData)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.lblReadWriteData)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.txtReadWriteAddress)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.lblReadWriteAddress)
        Me.frmTSTDISPReadWrite.Controls.Add(Me.cmdRead)
        Me.frmTSTDISPReadWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTSTDISPReadWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTSTDISPReadWrite.Location = New System.Drawing.Point(184, 49)
        Me.frmTSTDISPReadWrite.Name = "frmTSTDISPReadWrite"
        Me.frmTSTDISPReadWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTSTDISPReadWrite.Size = New System.Drawing.Size(96, 152)
        Me.frmTSTDISPReadWrite.TabIndex = 89
        Me.frmTSTDISPReadWrite.TabStop = False
        Me.frmTSTDISPReadWrite.Text = "Read/Write"
        '
        'RadioButtonTSTDISP16Bit
        '
        Me.RadioButtonTSTDISP16Bit.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonTSTDISP16Bit.Name = "RadioButtonTSTDISP16Bit"
        Me.RadioButtonTSTDISP16Bit.Size = New System.Drawing.Size(60, 16)
        Me.RadioButtonTSTDISP16Bit.TabIndex = 169
        Me.RadioButtonTSTDISP16Bit.Text = "16 Bit"
        '
        'RadioButtonTSTDISP8Bit
        '
        Me.RadioButtonTSTDISP8Bit.Checked = True
        Me.RadioButtonTSTDISP8Bit.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonTSTDISP8Bit.Name = "RadioButtonTSTDISP8Bit"
        Me.RadioButtonTSTDISP8Bit.Size = New System.Drawing.Size(60, 16)
        Me.RadioButtonTSTDISP8Bit.TabIndex = 168
        Me.RadioButtonTSTDISP8Bit.TabStop = True
        Me.RadioButtonTSTDISP8Bit.Text = "8 Bit"
        '
        'cmdWrite
        '
        Me.cmdWrite.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWrite.Location = New System.Drawing.Point(47, 128)
        Me.cmdWrite.Name = "cmdWrite"
        Me.cmdWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWrite.Size = New System.Drawing.Size(40, 19)
        Me.cmdWrite.TabIndex = 167
        Me.cmdWrite.Text = "Write"
        Me.cmdWrite.UseVisualStyleBackColor = False
        '
        'txtReadWriteData
        '
        Me.txtReadWriteData.AcceptsReturn = True
        Me.txtReadWriteData.BackColor = System.Drawing.SystemColors.Window
        Me.txtReadWriteData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReadWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReadWriteData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReadWriteData.Location = New System.Drawing.Point(16, 104)
        Me.txtReadWriteData.MaxLength = 2
        Me.txtReadWriteData.Name = "txtReadWriteData"
        Me.txtReadWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReadWriteData.Size = New System.Drawing.Size(40, 20)
        Me.txtReadWriteData.TabIndex = 165
        Me.txtReadWriteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblReadWriteData
        '
        Me.lblReadWriteData.BackColor = System.Drawing.SystemColors.Control
        Me.lblReadWriteData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReadWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReadWriteData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReadWriteData.Location = New System.Drawing.Point(8, 88)
        Me.lblReadWriteData.Name = "lblReadWriteData"
        Me.lblReadWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReadWriteData.Size = New System.Drawing.Size(56, 17)
        Me.lblReadWriteData.TabIndex = 166
        Me.lblReadWriteData.Text = "Data (Hex):"
        Me.lblReadWriteData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtReadWriteAddress
        '
        Me.txtReadWriteAddress.AcceptsReturn = True
        Me.txtReadWriteAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtReadWriteAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReadWriteAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReadWriteAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReadWriteAddress.Location = New System.Drawing.Point(16, 64)
        Me.txtReadWriteAddress.MaxLength = 4
        Me.txtReadWriteAddress.Name = "txtReadWriteAddress"
        Me.txtReadWriteAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReadWriteAddress.Size = New System.Drawing.Size(40, 20)
        Me.txtReadWriteAddress.TabIndex = 163
        Me.txtReadWriteAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblReadWriteAddress
        '
        Me.lblReadWriteAddress.BackColor = System.Drawing.SystemColors.Control
        Me.lblReadWriteAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReadWriteAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReadWriteAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReadWriteAddress.Location = New System.Drawing.Point(8, 48)
        Me.lblReadWriteAddress.Name = "lblReadWriteAddress"
        Me.lblReadWriteAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReadWriteAddress.Size = New System.Drawing.Size(72, 17)
        Me.lblReadWriteAddress.TabIndex = 164
        Me.lblReadWriteAddress.Text = "Address (Hex):"
        Me.lblReadWriteAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdRead
        '
        Me.cmdRead.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRead.Location = New System.Drawing.Point(8, 128)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRead.Size = New System.Drawing.Size(40, 19)
        Me.cmdRead.TabIndex = 83
        Me.cmdRead.Text = "Read"
        Me.cmdRead.UseVisualStyleBackColor = False
        '
        'cmdSetTstDispCLI
        '
        Me.cmdSetTstDispCLI.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTstDispCLI.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTstDispCLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTstDispCLI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTstDispCLI.Location = New System.Drawing.Point(208, 15)
        Me.cmdSetTstDispCLI.Name = "cmdSetTstDispCLI"
        Me.cmdSetTstDispCLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTstDispCLI.Size = New System.Drawing.Size(73, 19)
        Me.cmdSetTstDispCLI.TabIndex = 86
        Me.cmdSetTstDispCLI.Text = "CLI"
        Me.cmdSetTstDispCLI.UseVisualStyleBackColor = False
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
        Me.txtGetDisplayConfig.Multiline = True
        Me.txtGetDisplayConfig.Name = "txtGetDisplayConfig"
        Me.txtGetDisplayConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetDisplayConfig.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtGetDisplayConfig.Size = New System.Drawing.Size(168, 37)
        Me.txtGetDisplayConfig.TabIndex = 88
        Me.txtGetDisplayConfig.WordWrap = False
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
        Me.cmdGetDisplayConfig.TabIndex = 87
        Me.cmdGetDisplayConfig.Text = "Get Display Config"
        Me.cmdGetDisplayConfig.UseVisualStyleBackColor = False
        '
        'cmdSetTstDispMain
        '
        Me.cmdSetTstDispMain.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTstDispMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTstDispMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTstDispMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTstDispMain.Location = New System.Drawing.Point(136, 15)
        Me.cmdSetTstDispMain.Name = "cmdSetTstDispMain"
        Me.cmdSetTstDispMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTstDispMain.Size = New System.Drawing.Size(73, 19)
        Me.cmdSetTstDispMain.TabIndex = 85
        Me.cmdSetTstDispMain.Text = "Main"
        Me.cmdSetTstDispMain.UseVisualStyleBackColor = False
        '
        'frmTstDispPixels
        '
        Me.frmTstDispPixels.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstDispPixels.Controls.Add(Me.ComboTstDisp)
        Me.frmTstDispPixels.Controls.Add(Me.cmdTstDispPreset)
        Me.frmTstDispPixels.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstDispPixels.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstDispPixels.Location = New System.Drawing.Point(8, 78)
        Me.frmTstDispPixels.Name = "frmTstDispPixels"
        Me.frmTstDispPixels.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstDispPixels.Size = New System.Drawing.Size(177, 65)
        Me.frmTstDispPixels.TabIndex = 82
        Me.frmTstDispPixels.TabStop = False
        Me.frmTstDispPixels.Text = "Pre Defined"
        '
        'ComboTstDisp
        '
        Me.ComboTstDisp.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTstDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboTstDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTstDisp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboTstDisp.Items.AddRange(New Object() {"00 - All pixels Off", "01 - All pixels On", "02 - Checkerboard A", "03 - Checkerboard B", "04 - Box Pattern", "05 - All White display", "06 - All Red display", "07 - All Blue display", "08 - All Green display"})
        Me.ComboTstDisp.Location = New System.Drawing.Point(8, 16)
        Me.ComboTstDisp.Name = "ComboTstDisp"
        Me.ComboTstDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboTstDisp.Size = New System.Drawing.Size(161, 21)
        Me.ComboTstDisp.TabIndex = 84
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
        Me.cmdTstDispPreset.TabIndex = 83
        Me.cmdTstDispPreset.Text = "Set"
        Me.cmdTstDispPreset.UseVisualStyleBackColor = False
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
        Me.frmRQ.Location = New System.Drawing.Point(488, 317)
        Me.frmRQ.Name = "frmRQ"
        Me.frmRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQ.Size = New System.Drawing.Size(233, 84)
        Me.frmRQ.TabIndex = 76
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
        Me.txtRQ.Size = New System.Drawing.Size(185, 37)
        Me.txtRQ.TabIndex = 79
        Me.txtRQ.WordWrap = False
        '
        'cmdRQ
        '
        Me.cmdRQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQ.Location = New System.Drawing.Point(176, 16)
        Me.cmdRQ.Name = "cmdRQ"
        Me.cmdRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQ.Size = New System.Drawing.Size(49, 21)
        Me.cmdRQ.TabIndex = 78
        Me.cmdRQ.Text = "Execute"
        Me.cmdRQ.UseVisualStyleBackColor = False
        '
        'ComboRQ
        '
        Me.ComboRQ.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRQ.Items.AddRange(New Object() {"99 - (Manual Entry)", "02 - Smart Battery Data", "20 - Serial Number Type"})
        Me.ComboRQ.Location = New System.Drawing.Point(8, 16)
        Me.ComboRQ.Name = "ComboRQ"
        Me.ComboRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRQ.Size = New System.Drawing.Size(153, 21)
        Me.ComboRQ.TabIndex = 77
        Me.ComboRQ.Text = "RQ Parameter"
        '
        'lblRQ
        '
        Me.lblRQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQ.Location = New System.Drawing.Point(8, 46)
        Me.lblRQ.Name = "lblRQ"
        Me.lblRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQ.Size = New System.Drawing.Size(34, 17)
        Me.lblRQ.TabIndex = 80
        Me.lblRQ.Text = "Data:"
        Me.lblRQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAudLpbk
        '
        Me.frmAudLpbk.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkDisable)
        Me.frmAudLpbk.Controls.Add(Me.cmdAudLpbkVocoder13K)
        Me.frmAudLpbk.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudLpbk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudLpbk.Location = New System.Drawing.Point(682, 1)
        Me.frmAudLpbk.Name = "frmAudLpbk"
        Me.frmAudLpbk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudLpbk.Size = New System.Drawing.Size(99, 70)
        Me.frmAudLpbk.TabIndex = 70
        Me.frmAudLpbk.TabStop = False
        Me.frmAudLpbk.Text = "AUD_LPBK"
        '
        'cmdAudLpbkDisable
        '
        Me.cmdAudLpbkDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkDisable.Location = New System.Drawing.Point(8, 40)
        Me.cmdAudLpbkDisable.Name = "cmdAudLpbkDisable"
        Me.cmdAudLpbkDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkDisable.Size = New System.Drawing.Size(81, 22)
        Me.cmdAudLpbkDisable.TabIndex = 71
        Me.cmdAudLpbkDisable.Text = "Disable"
        Me.cmdAudLpbkDisable.UseVisualStyleBackColor = False
        '
        'cmdAudLpbkVocoder13K
        '
        Me.cmdAudLpbkVocoder13K.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudLpbkVocoder13K.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudLpbkVocoder13K.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudLpbkVocoder13K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudLpbkVocoder13K.Location = New System.Drawing.Point(8, 19)
        Me.cmdAudLpbkVocoder13K.Name = "cmdAudLpbkVocoder13K"
        Me.cmdAudLpbkVocoder13K.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudLpbkVocoder13K.Size = New System.Drawing.Size(81, 22)
        Me.cmdAudLpbkVocoder13K.TabIndex = 72
        Me.cmdAudLpbkVocoder13K.Text = "Vocoder 13K"
        Me.cmdAudLpbkVocoder13K.UseVisualStyleBackColor = False
        '
        'frmGpioTest
        '
        Me.frmGpioTest.BackColor = System.Drawing.SystemColors.Control
        Me.frmGpioTest.Controls.Add(Me.optGpioRead)
        Me.frmGpioTest.Controls.Add(Me.optGpioWrite)
        Me.frmGpioTest.Controls.Add(Me.comboGpioPort)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPortData)
        Me.frmGpioTest.Controls.Add(Me.cmdGpioExecute)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinDirection)
        Me.frmGpioTest.Controls.Add(Me.frmGPIO_TESTFormat)
        Me.frmGpioTest.Controls.Add(Me.optGpioConfigure)
        Me.frmGpioTest.Controls.Add(Me.txtGPIOHexData)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPort)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPortData)
        Me.frmGpioTest.Controls.Add(Me.LblGpioPinDirection)
        Me.frmGpioTest.Controls.Add(Me.lblGPIOHexData)
        Me.frmGpioTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGpioTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGpioTest.Location = New System.Drawing.Point(0, 397)
        Me.frmGpioTest.Name = "frmGpioTest"
        Me.frmGpioTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGpioTest.Size = New System.Drawing.Size(585, 105)
        Me.frmGpioTest.TabIndex = 50
        Me.frmGpioTest.TabStop = False
        Me.frmGpioTest.Text = "GPIO_TEST"
        '
        'optGpioRead
        '
        Me.optGpioRead.BackColor = System.Drawing.SystemColors.Control
        Me.optGpioRead.Checked = True
        Me.optGpioRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGpioRead.Enabled = False
        Me.optGpioRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGpioRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGpioRead.Location = New System.Drawing.Point(8, 16)
        Me.optGpioRead.Name = "optGpioRead"
        Me.optGpioRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGpioRead.Size = New System.Drawing.Size(73, 15)
        Me.optGpioRead.TabIndex = 63
        Me.optGpioRead.TabStop = True
        Me.optGpioRead.Text = "Read"
        Me.optGpioRead.UseVisualStyleBackColor = False
        '
        'optGpioWrite
        '
        Me.optGpioWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optGpioWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGpioWrite.Enabled = False
        Me.optGpioWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGpioWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGpioWrite.Location = New System.Drawing.Point(8, 32)
        Me.optGpioWrite.Name = "optGpioWrite"
        Me.optGpioWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGpioWrite.Size = New System.Drawing.Size(73, 15)
        Me.optGpioWrite.TabIndex = 62
        Me.optGpioWrite.TabStop = True
        Me.optGpioWrite.Text = "Write"
        Me.optGpioWrite.UseVisualStyleBackColor = False
        '
        'comboGpioPort
        '
        Me.comboGpioPort.BackColor = System.Drawing.SystemColors.Window
        Me.comboGpioPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGpioPort.Enabled = False
        Me.comboGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGpioPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGpioPort.Location = New System.Drawing.Point(104, 13)
        Me.comboGpioPort.Name = "comboGpioPort"
        Me.comboGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGpioPort.Size = New System.Drawing.Size(185, 21)
        Me.comboGpioPort.TabIndex = 61
        Me.comboGpioPort.Text = "              Select Port"
        '
        'txtGpioPinMask
        '
        Me.txtGpioPinMask.AcceptsReturn = True
        Me.txtGpioPinMask.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPinMask.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPinMask.Enabled = False
        Me.txtGpioPinMask.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPinMask.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPinMask.Location = New System.Drawing.Point(344, 14)
        Me.txtGpioPinMask.MaxLength = 0
        Me.txtGpioPinMask.Name = "txtGpioPinMask"
        Me.txtGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPinMask.Size = New System.Drawing.Size(232, 20)
        Me.txtGpioPinMask.TabIndex = 60
        Me.txtGpioPinMask.Text = "0000000000000000"
        Me.txtGpioPinMask.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGpioPinValues
        '
        Me.txtGpioPinValues.AcceptsReturn = True
        Me.txtGpioPinValues.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPinValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPinValues.Enabled = False
        Me.txtGpioPinValues.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPinValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPinValues.Location = New System.Drawing.Point(344, 34)
        Me.txtGpioPinValues.MaxLength = 0
        Me.txtGpioPinValues.Name = "txtGpioPinValues"
        Me.txtGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPinValues.Size = New System.Drawing.Size(232, 20)
        Me.txtGpioPinValues.TabIndex = 59
        Me.txtGpioPinValues.Text = "0000000000000000"
        Me.txtGpioPinValues.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGpioPortData
        '
        Me.txtGpioPortData.AcceptsReturn = True
        Me.txtGpioPortData.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPortData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPortData.Enabled = False
        Me.txtGpioPortData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPortData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPortData.Location = New System.Drawing.Point(344, 81)
        Me.txtGpioPortData.MaxLength = 0
        Me.txtGpioPortData.Name = "txtGpioPortData"
        Me.txtGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPortData.Size = New System.Drawing.Size(232, 20)
        Me.txtGpioPortData.TabIndex = 58
        Me.txtGpioPortData.Text = "0000000000000000"
        Me.txtGpioPortData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdGpioExecute
        '
        Me.cmdGpioExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGpioExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGpioExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGpioExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGpioExecute.Location = New System.Drawing.Point(192, 48)
        Me.cmdGpioExecute.Name = "cmdGpioExecute"
        Me.cmdGpioExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGpioExecute.Size = New System.Drawing.Size(73, 20)
        Me.cmdGpioExecute.TabIndex = 57
        Me.cmdGpioExecute.Text = "Execute"
        Me.cmdGpioExecute.UseVisualStyleBackColor = False
        '
        'txtGpioPinDirection
        '
        Me.txtGpioPinDirection.AcceptsReturn = True
        Me.txtGpioPinDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtGpioPinDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGpioPinDirection.Enabled = False
        Me.txtGpioPinDirection.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGpioPinDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGpioPinDirection.Location = New System.Drawing.Point(344, 54)
        Me.txtGpioPinDirection.MaxLength = 0
        Me.txtGpioPinDirection.Name = "txtGpioPinDirection"
        Me.txtGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGpioPinDirection.Size = New System.Drawing.Size(232, 20)
        Me.txtGpioPinDirection.TabIndex = 56
        Me.txtGpioPinDirection.Text = "1111111111111111"
        Me.txtGpioPinDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmGPIO_TESTFormat
        '
        Me.frmGPIO_TESTFormat.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOBinary)
        Me.frmGPIO_TESTFormat.Controls.Add(Me.optGPIOHex)
        Me.frmGPIO_TESTFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPIO_TESTFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPIO_TESTFormat.Location = New System.Drawing.Point(0, 64)
        Me.frmGPIO_TESTFormat.Name = "frmGPIO_TESTFormat"
        Me.frmGPIO_TESTFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPIO_TESTFormat.Size = New System.Drawing.Size(73, 40)
        Me.frmGPIO_TESTFormat.TabIndex = 53
        Me.frmGPIO_TESTFormat.TabStop = False
        '
        'optGPIOBinary
        '
        Me.optGPIOBinary.BackColor = System.Drawing.SystemColors.Control
        Me.optGPIOBinary.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGPIOBinary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGPIOBinary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGPIOBinary.Location = New System.Drawing.Point(7, 7)
        Me.optGPIOBinary.Name = "optGPIOBinary"
        Me.optGPIOBinary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGPIOBinary.Size = New System.Drawing.Size(57, 15)
        Me.optGPIOBinary.TabIndex = 55
        Me.optGPIOBinary.TabStop = True
        Me.optGPIOBinary.Text = "Binary"
        Me.optGPIOBinary.UseVisualStyleBackColor = False
        '
        'optGPIOHex
        '
        Me.optGPIOHex.BackColor = System.Drawing.SystemColors.Control
        Me.optGPIOHex.Checked = True
        Me.optGPIOHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGPIOHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGPIOHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGPIOHex.Location = New System.Drawing.Point(7, 23)
        Me.optGPIOHex.Name = "optGPIOHex"
        Me.optGPIOHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGPIOHex.Size = New System.Drawing.Size(57, 15)
        Me.optGPIOHex.TabIndex = 54
        Me.optGPIOHex.TabStop = True
        Me.optGPIOHex.Text = "Hex"
        Me.optGPIOHex.UseVisualStyleBackColor = False
        '
        'optGpioConfigure
        '
        Me.optGpioConfigure.BackColor = System.Drawing.SystemColors.Control
        Me.optGpioConfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGpioConfigure.Enabled = False
        Me.optGpioConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGpioConfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGpioConfigure.Location = New System.Drawing.Point(8, 48)
        Me.optGpioConfigure.Name = "optGpioConfigure"
        Me.optGpioConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGpioConfigure.Size = New System.Drawing.Size(73, 15)
        Me.optGpioConfigure.TabIndex = 52
        Me.optGpioConfigure.TabStop = True
        Me.optGpioConfigure.Text = "Configure"
        Me.optGpioConfigure.UseVisualStyleBackColor = False
        '
        'txtGPIOHexData
        '
        Me.txtGPIOHexData.AcceptsReturn = True
        Me.txtGPIOHexData.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPIOHexData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPIOHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPIOHexData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPIOHexData.Location = New System.Drawing.Point(136, 81)
        Me.txtGPIOHexData.MaxLength = 0
        Me.txtGPIOHexData.Name = "txtGPIOHexData"
        Me.txtGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPIOHexData.Size = New System.Drawing.Size(153, 20)
        Me.txtGPIOHexData.TabIndex = 51
        '
        'lblGpioPort
        '
        Me.lblGpioPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPort.Enabled = False
        Me.lblGpioPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPort.Location = New System.Drawing.Point(64, 16)
        Me.lblGpioPort.Name = "lblGpioPort"
        Me.lblGpioPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPort.Size = New System.Drawing.Size(41, 17)
        Me.lblGpioPort.TabIndex = 69
        Me.lblGpioPort.Text = "Port: "
        Me.lblGpioPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPinMask
        '
        Me.lblGpioPinMask.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPinMask.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPinMask.Enabled = False
        Me.lblGpioPinMask.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPinMask.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPinMask.Location = New System.Drawing.Point(272, 16)
        Me.lblGpioPinMask.Name = "lblGpioPinMask"
        Me.lblGpioPinMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPinMask.Size = New System.Drawing.Size(73, 17)
        Me.lblGpioPinMask.TabIndex = 68
        Me.lblGpioPinMask.Text = "Pin Mask: "
        Me.lblGpioPinMask.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPinValues
        '
        Me.lblGpioPinValues.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPinValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPinValues.Enabled = False
        Me.lblGpioPinValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPinValues.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPinValues.Location = New System.Drawing.Point(280, 36)
        Me.lblGpioPinValues.Name = "lblGpioPinValues"
        Me.lblGpioPinValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPinValues.Size = New System.Drawing.Size(65, 17)
        Me.lblGpioPinValues.TabIndex = 67
        Me.lblGpioPinValues.Text = "Pin Values: "
        Me.lblGpioPinValues.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGpioPortData
        '
        Me.lblGpioPortData.BackColor = System.Drawing.SystemColors.Control
        Me.lblGpioPortData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGpioPortData.Enabled = False
        Me.lblGpioPortData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGpioPortData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGpioPortData.Location = New System.Drawing.Point(292, 80)
        Me.lblGpioPortData.Name = "lblGpioPortData"
        Me.lblGpioPortData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGpioPortData.Size = New System.Drawing.Size(57, 17)
        Me.lblGpioPortData.TabIndex = 66
        Me.lblGpioPortData.Text = "Port Data: "
        Me.lblGpioPortData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblGpioPinDirection
        '
        Me.LblGpioPinDirection.BackColor = System.Drawing.SystemColors.Control
        Me.LblGpioPinDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblGpioPinDirection.Enabled = False
        Me.LblGpioPinDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGpioPinDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblGpioPinDirection.Location = New System.Drawing.Point(271, 56)
        Me.LblGpioPinDirection.Name = "LblGpioPinDirection"
        Me.LblGpioPinDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblGpioPinDirection.Size = New System.Drawing.Size(74, 17)
        Me.LblGpioPinDirection.TabIndex = 65
        Me.LblGpioPinDirection.Text = "Pin Direction: "
        Me.LblGpioPinDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPIOHexData
        '
        Me.lblGPIOHexData.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPIOHexData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPIOHexData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPIOHexData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPIOHexData.Location = New System.Drawing.Point(80, 84)
        Me.lblGPIOHexData.Name = "lblGPIOHexData"
        Me.lblGPIOHexData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPIOHexData.Size = New System.Drawing.Size(57, 17)
        Me.lblGPIOHexData.TabIndex = 64
        Me.lblGPIOHexData.Text = "Hex Data: "
        Me.lblGPIOHexData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetRFPower
        '
        Me.frmSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetRFPower.Controls.Add(Me.UpDownSetRFPower)
        Me.frmSetRFPower.Controls.Add(Me.cmdSetRFPower)
        Me.frmSetRFPower.Controls.Add(Me.lblPowerStep)
        Me.frmSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetRFPower.Location = New System.Drawing.Point(221, 4)
        Me.frmSetRFPower.Name = "frmSetRFPower"
        Me.frmSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetRFPower.Size = New System.Drawing.Size(87, 69)
        Me.frmSetRFPower.TabIndex = 45
        Me.frmSetRFPower.TabStop = False
        Me.frmSetRFPower.Text = "SET_RF_PWR"
        '
        'UpDownSetRFPower
        '
        Me.UpDownSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetRFPower.Location = New System.Drawing.Point(46, 16)
        Me.UpDownSetRFPower.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.UpDownSetRFPower.Name = "UpDownSetRFPower"
        Me.UpDownSetRFPower.Size = New System.Drawing.Size(34, 20)
        Me.UpDownSetRFPower.TabIndex = 50
        Me.UpDownSetRFPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetRFPower
        '
        Me.cmdSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetRFPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetRFPower.Location = New System.Drawing.Point(40, 40)
        Me.cmdSetRFPower.Name = "cmdSetRFPower"
        Me.cmdSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetRFPower.Size = New System.Drawing.Size(41, 23)
        Me.cmdSetRFPower.TabIndex = 46
        Me.cmdSetRFPower.Text = "Set"
        Me.cmdSetRFPower.UseVisualStyleBackColor = False
        '
        'lblPowerStep
        '
        Me.lblPowerStep.BackColor = System.Drawing.SystemColors.Control
        Me.lblPowerStep.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPowerStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerStep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPowerStep.Location = New System.Drawing.Point(4, 13)
        Me.lblPowerStep.Name = "lblPowerStep"
        Me.lblPowerStep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPowerStep.Size = New System.Drawing.Size(41, 41)
        Me.lblPowerStep.TabIndex = 49
        Me.lblPowerStep.Text = "Power Step/ Level"
        Me.lblPowerStep.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmCarrier
        '
        Me.frmCarrier.BackColor = System.Drawing.SystemColors.Control
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOff)
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOn)
        Me.frmCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCarrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCarrier.Location = New System.Drawing.Point(144, 4)
        Me.frmCarrier.Name = "frmCarrier"
        Me.frmCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCarrier.Size = New System.Drawing.Size(71, 69)
        Me.frmCarrier.TabIndex = 42
        Me.frmCarrier.TabStop = False
        Me.frmCarrier.Text = "CARRIER"
        '
        'cmdCarrierOff
        '
        Me.cmdCarrierOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOff.Location = New System.Drawing.Point(9, 40)
        Me.cmdCarrierOff.Name = "cmdCarrierOff"
        Me.cmdCarrierOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOff.Size = New System.Drawing.Size(54, 19)
        Me.cmdCarrierOff.TabIndex = 43
        Me.cmdCarrierOff.Text = "OFF"
        Me.cmdCarrierOff.UseVisualStyleBackColor = False
        '
        'cmdCarrierOn
        '
        Me.cmdCarrierOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOn.Location = New System.Drawing.Point(9, 22)
        Me.cmdCarrierOn.Name = "cmdCarrierOn"
        Me.cmdCarrierOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOn.Size = New System.Drawing.Size(54, 19)
        Me.cmdCarrierOn.TabIndex = 44
        Me.cmdCarrierOn.Text = "ON"
        Me.cmdCarrierOn.UseVisualStyleBackColor = False
        '
        'frmADC
        '
        Me.frmADC.BackColor = System.Drawing.SystemColors.Control
        Me.frmADC.Controls.Add(Me.comboGetADCVal)
        Me.frmADC.Controls.Add(Me.txtADC)
        Me.frmADC.Controls.Add(Me.cmdGetADC)
        Me.frmADC.Controls.Add(Me.lblGetADC)
        Me.frmADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmADC.Location = New System.Drawing.Point(315, 0)
        Me.frmADC.Name = "frmADC"
        Me.frmADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmADC.Size = New System.Drawing.Size(145, 80)
        Me.frmADC.TabIndex = 41
        Me.frmADC.TabStop = False
        Me.frmADC.Text = "READ_ADC"
        '
        'comboGetADCVal
        '
        Me.comboGetADCVal.BackColor = System.Drawing.SystemColors.Window
        Me.comboGetADCVal.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGetADCVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGetADCVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGetADCVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGetADCVal.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0D", "0E", "0F", "10", "11", "FF - Manual Entry"})
        Me.comboGetADCVal.Location = New System.Drawing.Point(8, 32)
        Me.comboGetADCVal.Name = "comboGetADCVal"
        Me.comboGetADCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGetADCVal.Size = New System.Drawing.Size(128, 21)
        Me.comboGetADCVal.TabIndex = 123
        '
        'txtADC
        '
        Me.txtADC.AcceptsReturn = True
        Me.txtADC.BackColor = System.Drawing.SystemColors.Window
        Me.txtADC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADC.Location = New System.Drawing.Point(80, 56)
        Me.txtADC.MaxLength = 0
        Me.txtADC.Name = "txtADC"
        Me.txtADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADC.Size = New System.Drawing.Size(33, 20)
        Me.txtADC.TabIndex = 122
        '
        'cmdGetADC
        '
        Me.cmdGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetADC.Location = New System.Drawing.Point(32, 56)
        Me.cmdGetADC.Name = "cmdGetADC"
        Me.cmdGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetADC.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetADC.TabIndex = 121
        Me.cmdGetADC.Text = "Get"
        Me.cmdGetADC.UseVisualStyleBackColor = False
        '
        'lblGetADC
        '
        Me.lblGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.lblGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGetADC.Location = New System.Drawing.Point(8, 16)
        Me.lblGetADC.Name = "lblGetADC"
        Me.lblGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGetADC.Size = New System.Drawing.Size(105, 17)
        Me.lblGetADC.TabIndex = 124
        Me.lblGetADC.Text = "ADC Channel:"
        '
        'frmBacklights
        '
        Me.frmBacklights.BackColor = System.Drawing.SystemColors.Control
        Me.frmBacklights.Controls.Add(Me.ComboBoxLEDSPulseSkipPeriod)
        Me.frmBacklights.Controls.Add(Me.ComboBoxLEDSDutyCycle)
        Me.frmBacklights.Controls.Add(Me.ComboBoxLEDSPulseCurrent)
        Me.frmBacklights.Controls.Add(Me.Label3)
        Me.frmBacklights.Controls.Add(Me.ButtonLEDSetup)
        Me.frmBacklights.Controls.Add(Me.LabelLEDSBrightness)
        Me.frmBacklights.Controls.Add(Me.ButtonLEDSOff)
        Me.frmBacklights.Controls.Add(Me.ButtonLEDSOn)
        Me.frmBacklights.Controls.Add(Me.ComboBoxLEDS)
        Me.frmBacklights.Controls.Add(Me.lblFunLights)
        Me.frmBacklights.Controls.Add(Me.ComboBoxFunLights)
        Me.frmBacklights.Controls.Add(Me.Label1)
        Me.frmBacklights.Controls.Add(Me.TextBoxLEDSBrightness)
        Me.frmBacklights.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBacklights.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBacklights.Location = New System.Drawing.Point(724, 284)
        Me.frmBacklights.Name = "frmBacklights"
        Me.frmBacklights.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBacklights.Size = New System.Drawing.Size(185, 214)
        Me.frmBacklights.TabIndex = 34
        Me.frmBacklights.TabStop = False
        Me.frmBacklights.Text = "LEDS"
        '
        'ComboBoxLEDSPulseSkipPeriod
        '
        Me.ComboBoxLEDSPulseSkipPeriod.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxLEDSPulseSkipPeriod.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxLEDSPulseSkipPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLEDSPulseSkipPeriod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxLEDSPulseSkipPeriod.Items.AddRange(New Object() {"00 - Pulse Skip Disable", "01 - Pulse Skip Enable", "00 - BLINK_SLOW", "01 - BLINK_MEDIUM", "02 - BLINK_FAST", "03 - BLINK_STOP"})
        Me.ComboBoxLEDSPulseSkipPeriod.Location = New System.Drawing.Point(10, 190)
        Me.ComboBoxLEDSPulseSkipPeriod.Name = "ComboBoxLEDSPulseSkipPeriod"
        Me.ComboBoxLEDSPulseSkipPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxLEDSPulseSkipPeriod.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxLEDSPulseSkipPeriod.TabIndex = 162
        Me.ComboBoxLEDSPulseSkipPeriod.Text = "Select Pulse Skip/Period"
        '
        'ComboBoxLEDSDutyCycle
        '
        Me.ComboBoxLEDSDutyCycle.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxLEDSDutyCycle.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxLEDSDutyCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLEDSDutyCycle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxLEDSDutyCycle.Items.AddRange(New Object() {"00 - DC 0 (least time)", "01 - DC 1", "02 - DC 2", "03 - DC 3", "04 - DC 4", "05 - DC 5", "06 - DC 6", "07 - DC 7", "08 - DC 8"})
        Me.ComboBoxLEDSDutyCycle.Location = New System.Drawing.Point(10, 167)
        Me.ComboBoxLEDSDutyCycle.Name = "ComboBoxLEDSDutyCycle"
        Me.ComboBoxLEDSDutyCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxLEDSDutyCycle.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxLEDSDutyCycle.TabIndex = 161
        Me.ComboBoxLEDSDutyCycle.Text = "Select Duty Cycle"
        '
        'ComboBoxLEDSPulseCurrent
        '
        Me.ComboBoxLEDSPulseCurrent.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxLEDSPulseCurrent.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxLEDSPulseCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLEDSPulseCurrent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxLEDSPulseCurrent.Items.AddRange(New Object() {"00 - POWER_FULL", "01 - POWER_HIGH", "02 - POWER_MEDIUM", "03 - POWER_LOW"})
        Me.ComboBoxLEDSPulseCurrent.Location = New System.Drawing.Point(10, 144)
        Me.ComboBoxLEDSPulseCurrent.Name = "ComboBoxLEDSPulseCurrent"
        Me.ComboBoxLEDSPulseCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxLEDSPulseCurrent.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxLEDSPulseCurrent.TabIndex = 160
        Me.ComboBoxLEDSPulseCurrent.Text = "Select Pulse Current"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(19, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 1)
        Me.Label3.TabIndex = 159
        '
        'ButtonLEDSetup
        '
        Me.ButtonLEDSetup.Enabled = False
        Me.ButtonLEDSetup.Location = New System.Drawing.Point(117, 66)
        Me.ButtonLEDSetup.Name = "ButtonLEDSetup"
        Me.ButtonLEDSetup.Size = New System.Drawing.Size(47, 23)
        Me.ButtonLEDSetup.TabIndex = 158
        Me.ButtonLEDSetup.Text = "Setup"
        Me.ButtonLEDSetup.UseVisualStyleBackColor = True
        '
        'LabelLEDSBrightness
        '
        Me.LabelLEDSBrightness.AutoSize = True
        Me.LabelLEDSBrightness.Location = New System.Drawing.Point(82, 44)
        Me.LabelLEDSBrightness.Name = "LabelLEDSBrightness"
        Me.LabelLEDSBrightness.Size = New System.Drawing.Size(59, 13)
        Me.LabelLEDSBrightness.TabIndex = 157
        Me.LabelLEDSBrightness.Text = "Brightness:"
        '
        'ButtonLEDSOff
        '
        Me.ButtonLEDSOff.Location = New System.Drawing.Point(64, 66)
        Me.ButtonLEDSOff.Name = "ButtonLEDSOff"
        Me.ButtonLEDSOff.Size = New System.Drawing.Size(47, 23)
        Me.ButtonLEDSOff.TabIndex = 156
        Me.ButtonLEDSOff.Text = "Off"
        Me.ButtonLEDSOff.UseVisualStyleBackColor = True
        '
        'ButtonLEDSOn
        '
        Me.ButtonLEDSOn.Location = New System.Drawing.Point(10, 66)
        Me.ButtonLEDSOn.Name = "ButtonLEDSOn"
        Me.ButtonLEDSOn.Size = New System.Drawing.Size(47, 23)
        Me.ButtonLEDSOn.TabIndex = 156
        Me.ButtonLEDSOn.Text = "On"
        Me.ButtonLEDSOn.UseVisualStyleBackColor = True
        '
        'ComboBoxLEDS
        '
        Me.ComboBoxLEDS.FormattingEnabled = True
        Me.ComboBoxLEDS.Items.AddRange(New Object() {"00 - Keypad", "01 - Main Disp", "02 - CLI Disp", "03 - Red LED", "04 - Green LED", "05 - PM6x50 KYBD", "06 - PM6x50 LCD DRV", "07 - PM6x50 GP1 DRV", "08 - PM6x50 GP2 DRV", "09 - Sign of Life", "0A - Camera Flash", "0B - Touchpad BL", "0C - BT Indic."})
        Me.ComboBoxLEDS.Location = New System.Drawing.Point(6, 14)
        Me.ComboBoxLEDS.Name = "ComboBoxLEDS"
        Me.ComboBoxLEDS.Size = New System.Drawing.Size(174, 21)
        Me.ComboBoxLEDS.TabIndex = 154
        Me.ComboBoxLEDS.Text = "Select LED"
        '
        'lblFunLights
        '
        Me.lblFunLights.Location = New System.Drawing.Point(17, 106)
        Me.lblFunLights.Name = "lblFunLights"
        Me.lblFunLights.Size = New System.Drawing.Size(40, 26)
        Me.lblFunLights.TabIndex = 149
        Me.lblFunLights.Text = "Fun Lights:"
        '
        'ComboBoxFunLights
        '
        Me.ComboBoxFunLights.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxFunLights.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxFunLights.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFunLights.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxFunLights.Items.AddRange(New Object() {"00 - Off", "01 - Pattern 1", "02 - Pattern 2", "03 - Pattern 3", "04 - Pattern 4", "05 - Pattern 5", "06 - Pattern 6", "07 - Pattern 7", "08 - Pattern 8", "FF - Aud Sync"})
        Me.ComboBoxFunLights.Location = New System.Drawing.Point(57, 108)
        Me.ComboBoxFunLights.Name = "ComboBoxFunLights"
        Me.ComboBoxFunLights.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxFunLights.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFunLights.TabIndex = 148
        Me.ComboBoxFunLights.Text = "Select"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(17, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 1)
        Me.Label1.TabIndex = 147
        '
        'TextBoxLEDSBrightness
        '
        Me.TextBoxLEDSBrightness.AcceptsReturn = True
        Me.TextBoxLEDSBrightness.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxLEDSBrightness.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxLEDSBrightness.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLEDSBrightness.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxLEDSBrightness.Location = New System.Drawing.Point(147, 40)
        Me.TextBoxLEDSBrightness.MaxLength = 0
        Me.TextBoxLEDSBrightness.Name = "TextBoxLEDSBrightness"
        Me.TextBoxLEDSBrightness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxLEDSBrightness.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLEDSBrightness.TabIndex = 140
        Me.TextBoxLEDSBrightness.Text = "200"
        Me.TextBoxLEDSBrightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmDIPSWITCH
        '
        Me.frmDIPSWITCH.BackColor = System.Drawing.SystemColors.Control
        Me.frmDIPSWITCH.Controls.Add(Me.cmdReadTxAccum)
        Me.frmDIPSWITCH.Controls.Add(Me.cmdGetDipSwitch)
        Me.frmDIPSWITCH.Controls.Add(Me.cmdSetDipSwitch)
        Me.frmDIPSWITCH.Controls.Add(Me.txtSetDipSwitch)
        Me.frmDIPSWITCH.Controls.Add(Me.txtGetDipSwitch)
        Me.frmDIPSWITCH.Controls.Add(Me.cmdClearTxAccum)
        Me.frmDIPSWITCH.Controls.Add(Me.txtReadTxAccum)
        Me.frmDIPSWITCH.Controls.Add(Me.lblDipSwitch)
        Me.frmDIPSWITCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDIPSWITCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDIPSWITCH.Location = New System.Drawing.Point(464, -3)
        Me.frmDIPSWITCH.Name = "frmDIPSWITCH"
        Me.frmDIPSWITCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDIPSWITCH.Size = New System.Drawing.Size(145, 113)
        Me.frmDIPSWITCH.TabIndex = 25
        Me.frmDIPSWITCH.TabStop = False
        Me.frmDIPSWITCH.Text = "DIP_SWITCH"
        '
        'cmdReadTxAccum
        '
        Me.cmdReadTxAccum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReadTxAccum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReadTxAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReadTxAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReadTxAccum.Location = New System.Drawing.Point(5, 74)
        Me.cmdReadTxAccum.Name = "cmdReadTxAccum"
        Me.cmdReadTxAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReadTxAccum.Size = New System.Drawing.Size(89, 19)
        Me.cmdReadTxAccum.TabIndex = 27
        Me.cmdReadTxAccum.Text = "Read Tx Accum "
        Me.cmdReadTxAccum.UseVisualStyleBackColor = False
        '
        'cmdGetDipSwitch
        '
        Me.cmdGetDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetDipSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetDipSwitch.Location = New System.Drawing.Point(5, 34)
        Me.cmdGetDipSwitch.Name = "cmdGetDipSwitch"
        Me.cmdGetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetDipSwitch.Size = New System.Drawing.Size(81, 19)
        Me.cmdGetDipSwitch.TabIndex = 30
        Me.cmdGetDipSwitch.Text = "Get DIP Switch"
        Me.cmdGetDipSwitch.UseVisualStyleBackColor = False
        '
        'cmdSetDipSwitch
        '
        Me.cmdSetDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDipSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetDipSwitch.Location = New System.Drawing.Point(5, 16)
        Me.cmdSetDipSwitch.Name = "cmdSetDipSwitch"
        Me.cmdSetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDipSwitch.Size = New System.Drawing.Size(81, 19)
        Me.cmdSetDipSwitch.TabIndex = 32
        Me.cmdSetDipSwitch.Text = "Set DIP Switch"
        Me.cmdSetDipSwitch.UseVisualStyleBackColor = False
        '
        'txtSetDipSwitch
        '
        Me.txtSetDipSwitch.AcceptsReturn = True
        Me.txtSetDipSwitch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetDipSwitch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetDipSwitch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetDipSwitch.Location = New System.Drawing.Point(100, 16)
        Me.txtSetDipSwitch.MaxLength = 0
        Me.txtSetDipSwitch.Name = "txtSetDipSwitch"
        Me.txtSetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetDipSwitch.Size = New System.Drawing.Size(41, 18)
        Me.txtSetDipSwitch.TabIndex = 31
        Me.txtSetDipSwitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGetDipSwitch
        '
        Me.txtGetDipSwitch.AcceptsReturn = True
        Me.txtGetDipSwitch.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetDipSwitch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetDipSwitch.Enabled = False
        Me.txtGetDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetDipSwitch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetDipSwitch.Location = New System.Drawing.Point(100, 34)
        Me.txtGetDipSwitch.MaxLength = 0
        Me.txtGetDipSwitch.Name = "txtGetDipSwitch"
        Me.txtGetDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetDipSwitch.Size = New System.Drawing.Size(41, 18)
        Me.txtGetDipSwitch.TabIndex = 29
        Me.txtGetDipSwitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdClearTxAccum
        '
        Me.cmdClearTxAccum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearTxAccum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearTxAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearTxAccum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearTxAccum.Location = New System.Drawing.Point(5, 56)
        Me.cmdClearTxAccum.Name = "cmdClearTxAccum"
        Me.cmdClearTxAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearTxAccum.Size = New System.Drawing.Size(89, 19)
        Me.cmdClearTxAccum.TabIndex = 28
        Me.cmdClearTxAccum.Text = "Clear Tx Accum "
        Me.cmdClearTxAccum.UseVisualStyleBackColor = False
        '
        'txtReadTxAccum
        '
        Me.txtReadTxAccum.AcceptsReturn = True
        Me.txtReadTxAccum.BackColor = System.Drawing.SystemColors.Window
        Me.txtReadTxAccum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReadTxAccum.Enabled = False
        Me.txtReadTxAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReadTxAccum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReadTxAccum.Location = New System.Drawing.Point(100, 75)
        Me.txtReadTxAccum.MaxLength = 0
        Me.txtReadTxAccum.Name = "txtReadTxAccum"
        Me.txtReadTxAccum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReadTxAccum.Size = New System.Drawing.Size(41, 18)
        Me.txtReadTxAccum.TabIndex = 26
        Me.txtReadTxAccum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDipSwitch
        '
        Me.lblDipSwitch.BackColor = System.Drawing.SystemColors.Control
        Me.lblDipSwitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDipSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDipSwitch.Location = New System.Drawing.Point(8, 96)
        Me.lblDipSwitch.Name = "lblDipSwitch"
        Me.lblDipSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDipSwitch.Size = New System.Drawing.Size(129, 15)
        Me.lblDipSwitch.TabIndex = 33
        Me.lblDipSwitch.Text = "(All values are Decimal)"
        Me.lblDipSwitch.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.frmAudTnLst.Location = New System.Drawing.Point(200, 157)
        Me.frmAudTnLst.Name = "frmAudTnLst"
        Me.frmAudTnLst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudTnLst.Size = New System.Drawing.Size(96, 80)
        Me.frmAudTnLst.TabIndex = 20
        Me.frmAudTnLst.TabStop = False
        Me.frmAudTnLst.Text = "AUD_TN_LIST"
        '
        'cmdDisableTone
        '
        Me.cmdDisableTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDisableTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDisableTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisableTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDisableTone.Location = New System.Drawing.Point(16, 58)
        Me.cmdDisableTone.Name = "cmdDisableTone"
        Me.cmdDisableTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDisableTone.Size = New System.Drawing.Size(50, 19)
        Me.cmdDisableTone.TabIndex = 21
        Me.cmdDisableTone.Text = "Disable"
        Me.cmdDisableTone.UseVisualStyleBackColor = False
        '
        'cmdEnableTone
        '
        Me.cmdEnableTone.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnableTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnableTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnableTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnableTone.Location = New System.Drawing.Point(16, 40)
        Me.cmdEnableTone.Name = "cmdEnableTone"
        Me.cmdEnableTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnableTone.Size = New System.Drawing.Size(50, 19)
        Me.cmdEnableTone.TabIndex = 23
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
        Me.txtTone.TabIndex = 22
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
        Me.lblTone.TabIndex = 24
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
        Me.frmFlip.Location = New System.Drawing.Point(293, 79)
        Me.frmFlip.Name = "frmFlip"
        Me.frmFlip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFlip.Size = New System.Drawing.Size(169, 80)
        Me.frmFlip.TabIndex = 3
        Me.frmFlip.TabStop = False
        Me.frmFlip.Text = "FLIP"
        '
        'cmdSetFlipClosed
        '
        Me.cmdSetFlipClosed.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetFlipClosed.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetFlipClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetFlipClosed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetFlipClosed.Location = New System.Drawing.Point(93, 42)
        Me.cmdSetFlipClosed.Name = "cmdSetFlipClosed"
        Me.cmdSetFlipClosed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetFlipClosed.Size = New System.Drawing.Size(75, 19)
        Me.cmdSetFlipClosed.TabIndex = 4
        Me.cmdSetFlipClosed.Text = "Set CLOSED"
        Me.cmdSetFlipClosed.UseVisualStyleBackColor = False
        '
        'cmdSetFlipOpen
        '
        Me.cmdSetFlipOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetFlipOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetFlipOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetFlipOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetFlipOpen.Location = New System.Drawing.Point(93, 24)
        Me.cmdSetFlipOpen.Name = "cmdSetFlipOpen"
        Me.cmdSetFlipOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetFlipOpen.Size = New System.Drawing.Size(75, 19)
        Me.cmdSetFlipOpen.TabIndex = 5
        Me.cmdSetFlipOpen.Text = "Set OPEN"
        Me.cmdSetFlipOpen.UseVisualStyleBackColor = False
        '
        'cmdGetFlipState
        '
        Me.cmdGetFlipState.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetFlipState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetFlipState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetFlipState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetFlipState.Location = New System.Drawing.Point(8, 18)
        Me.cmdGetFlipState.Name = "cmdGetFlipState"
        Me.cmdGetFlipState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetFlipState.Size = New System.Drawing.Size(81, 19)
        Me.cmdGetFlipState.TabIndex = 6
        Me.cmdGetFlipState.Text = "Get Flip State"
        Me.cmdGetFlipState.UseVisualStyleBackColor = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 69)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(80, 1)
        Me.Line1.TabIndex = 7
        '
        'lblFlipState
        '
        Me.lblFlipState.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlipState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlipState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlipState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlipState.Location = New System.Drawing.Point(16, 40)
        Me.lblFlipState.Name = "lblFlipState"
        Me.lblFlipState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlipState.Size = New System.Drawing.Size(71, 25)
        Me.lblFlipState.TabIndex = 7
        Me.lblFlipState.Text = "Flip State:"
        Me.lblFlipState.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmTxContWave
        '
        Me.frmTxContWave.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxContWave.Controls.Add(Me.comboBTChannel)
        Me.frmTxContWave.Controls.Add(Me.optBT)
        Me.frmTxContWave.Controls.Add(Me.optNotBT)
        Me.frmTxContWave.Controls.Add(Me.cmdTxContWaveOff)
        Me.frmTxContWave.Controls.Add(Me.cmdTxContWaveOn)
        Me.frmTxContWave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxContWave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxContWave.Location = New System.Drawing.Point(0, 4)
        Me.frmTxContWave.Name = "frmTxContWave"
        Me.frmTxContWave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxContWave.Size = New System.Drawing.Size(143, 69)
        Me.frmTxContWave.TabIndex = 0
        Me.frmTxContWave.TabStop = False
        Me.frmTxContWave.Text = "CW"
        '
        'comboBTChannel
        '
        Me.comboBTChannel.BackColor = System.Drawing.SystemColors.Window
        Me.comboBTChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBTChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBTChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBTChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBTChannel.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78"})
        Me.comboBTChannel.Location = New System.Drawing.Point(64, 40)
        Me.comboBTChannel.Name = "comboBTChannel"
        Me.comboBTChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBTChannel.Size = New System.Drawing.Size(73, 21)
        Me.comboBTChannel.TabIndex = 166
        '
        'optBT
        '
        Me.optBT.BackColor = System.Drawing.SystemColors.Control
        Me.optBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBT.Location = New System.Drawing.Point(65, 24)
        Me.optBT.Name = "optBT"
        Me.optBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBT.Size = New System.Drawing.Size(72, 17)
        Me.optBT.TabIndex = 165
        Me.optBT.TabStop = True
        Me.optBT.Text = "Bluetooth"
        Me.optBT.UseVisualStyleBackColor = False
        '
        'optNotBT
        '
        Me.optNotBT.BackColor = System.Drawing.SystemColors.Control
        Me.optNotBT.Checked = True
        Me.optNotBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNotBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNotBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNotBT.Location = New System.Drawing.Point(65, 8)
        Me.optNotBT.Name = "optNotBT"
        Me.optNotBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNotBT.Size = New System.Drawing.Size(72, 17)
        Me.optNotBT.TabIndex = 164
        Me.optNotBT.TabStop = True
        Me.optNotBT.Text = "Normal"
        Me.optNotBT.UseVisualStyleBackColor = False
        '
        'cmdTxContWaveOff
        '
        Me.cmdTxContWaveOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxContWaveOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxContWaveOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxContWaveOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxContWaveOff.Location = New System.Drawing.Point(5, 40)
        Me.cmdTxContWaveOff.Name = "cmdTxContWaveOff"
        Me.cmdTxContWaveOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxContWaveOff.Size = New System.Drawing.Size(54, 19)
        Me.cmdTxContWaveOff.TabIndex = 1
        Me.cmdTxContWaveOff.Text = "OFF"
        Me.cmdTxContWaveOff.UseVisualStyleBackColor = False
        '
        'cmdTxContWaveOn
        '
        Me.cmdTxContWaveOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxContWaveOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxContWaveOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxContWaveOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxContWaveOn.Location = New System.Drawing.Point(5, 22)
        Me.cmdTxContWaveOn.Name = "cmdTxContWaveOn"
        Me.cmdTxContWaveOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxContWaveOn.Size = New System.Drawing.Size(54, 19)
        Me.cmdTxContWaveOn.TabIndex = 2
        Me.cmdTxContWaveOn.Text = "ON"
        Me.cmdTxContWaveOn.UseVisualStyleBackColor = False
        '
        'frmVersion
        '
        Me.frmVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmVersion.Controls.Add(Me.ComboGetVersion)
        Me.frmVersion.Controls.Add(Me.cmdGetVersion)
        Me.frmVersion.Controls.Add(Me.txtGetVersion)
        Me.frmVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVersion.Location = New System.Drawing.Point(299, 184)
        Me.frmVersion.Name = "frmVersion"
        Me.frmVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVersion.Size = New System.Drawing.Size(182, 64)
        Me.frmVersion.TabIndex = 146
        Me.frmVersion.TabStop = False
        Me.frmVersion.Text = "VERSION"
        '
        'ComboGetVersion
        '
        Me.ComboGetVersion.BackColor = System.Drawing.SystemColors.Window
        Me.ComboGetVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGetVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboGetVersion.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0009 - AP Version", "000A - BAR files and versions", "0010 - QCSBL Securtiy Version", "0011 - OEMSBL Securtiy Version", "0012 - RDL Securtiy Version", "0013 - AMSS Securtiy Version", "0014 - FOTA UA Securtiy Version", "FFFF - Release Label"})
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.comboAudPathOutputWinMobile)
        Me.GroupBox1.Controls.Add(Me.chkTxMuteWinMobile)
        Me.GroupBox1.Controls.Add(Me.chkRxMuteWinMobile)
        Me.GroupBox1.Controls.Add(Me.chkRightChanMuteWinMobile)
        Me.GroupBox1.Controls.Add(Me.chkLeftChanMuteWinMobile)
        Me.GroupBox1.Controls.Add(Me.txtAudPathWinMobile)
        Me.GroupBox1.Controls.Add(Me.cmdSetAudPathWinMobile)
        Me.GroupBox1.Controls.Add(Me.comboAudPathInputWinMobile)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(1, 149)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(199, 102)
        Me.GroupBox1.TabIndex = 147
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "AUD_PATH Win Mobile Only"
        '
        'comboAudPathOutputWinMobile
        '
        Me.comboAudPathOutputWinMobile.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathOutputWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathOutputWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathOutputWinMobile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathOutputWinMobile.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - As is", "0001 - Mute output path", "0010 - Internal handset spkr", "0011 - Mono/Dual alert", "0100 - External analog CE bus", "0101 - Mono/Dual spkrphone", "0110 - Emu headset spkr right", "0111 - Emu headset spkr left", "1000 - Emu headset stereo", "1001 - External dig USB spkr", "1010 - External dig DAI box", "1011 - BT TS 1", "1100 - BT TS 2", "1101 - BT TS 3", "1110 - Mono x.5mm spkr", "1111 - Stereo x.5mm spkr"})
        Me.comboAudPathOutputWinMobile.Location = New System.Drawing.Point(4, 41)
        Me.comboAudPathOutputWinMobile.Name = "comboAudPathOutputWinMobile"
        Me.comboAudPathOutputWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathOutputWinMobile.Size = New System.Drawing.Size(189, 21)
        Me.comboAudPathOutputWinMobile.TabIndex = 146
        Me.comboAudPathOutputWinMobile.Text = "Select Output Path"
        '
        'chkTxMuteWinMobile
        '
        Me.chkTxMuteWinMobile.BackColor = System.Drawing.SystemColors.Control
        Me.chkTxMuteWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTxMuteWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTxMuteWinMobile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTxMuteWinMobile.Location = New System.Drawing.Point(94, 81)
        Me.chkTxMuteWinMobile.Name = "chkTxMuteWinMobile"
        Me.chkTxMuteWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTxMuteWinMobile.Size = New System.Drawing.Size(66, 18)
        Me.chkTxMuteWinMobile.TabIndex = 145
        Me.chkTxMuteWinMobile.Text = "Tx Mute"
        Me.chkTxMuteWinMobile.UseVisualStyleBackColor = False
        '
        'chkRxMuteWinMobile
        '
        Me.chkRxMuteWinMobile.BackColor = System.Drawing.SystemColors.Control
        Me.chkRxMuteWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRxMuteWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRxMuteWinMobile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRxMuteWinMobile.Location = New System.Drawing.Point(94, 68)
        Me.chkRxMuteWinMobile.Name = "chkRxMuteWinMobile"
        Me.chkRxMuteWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRxMuteWinMobile.Size = New System.Drawing.Size(66, 17)
        Me.chkRxMuteWinMobile.TabIndex = 144
        Me.chkRxMuteWinMobile.Text = "Rx Mute"
        Me.chkRxMuteWinMobile.UseVisualStyleBackColor = False
        '
        'chkRightChanMuteWinMobile
        '
        Me.chkRightChanMuteWinMobile.BackColor = System.Drawing.SystemColors.Control
        Me.chkRightChanMuteWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRightChanMuteWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRightChanMuteWinMobile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRightChanMuteWinMobile.Location = New System.Drawing.Point(4, 81)
        Me.chkRightChanMuteWinMobile.Name = "chkRightChanMuteWinMobile"
        Me.chkRightChanMuteWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRightChanMuteWinMobile.Size = New System.Drawing.Size(92, 18)
        Me.chkRightChanMuteWinMobile.TabIndex = 143
        Me.chkRightChanMuteWinMobile.Text = "R. Chan Mute"
        Me.chkRightChanMuteWinMobile.UseVisualStyleBackColor = False
        '
        'chkLeftChanMuteWinMobile
        '
        Me.chkLeftChanMuteWinMobile.BackColor = System.Drawing.SystemColors.Control
        Me.chkLeftChanMuteWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLeftChanMuteWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeftChanMuteWinMobile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeftChanMuteWinMobile.Location = New System.Drawing.Point(4, 68)
        Me.chkLeftChanMuteWinMobile.Name = "chkLeftChanMuteWinMobile"
        Me.chkLeftChanMuteWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLeftChanMuteWinMobile.Size = New System.Drawing.Size(92, 17)
        Me.chkLeftChanMuteWinMobile.TabIndex = 142
        Me.chkLeftChanMuteWinMobile.Text = "L. Chan Mute"
        Me.chkLeftChanMuteWinMobile.UseVisualStyleBackColor = False
        '
        'txtAudPathWinMobile
        '
        Me.txtAudPathWinMobile.AcceptsReturn = True
        Me.txtAudPathWinMobile.BackColor = System.Drawing.SystemColors.Window
        Me.txtAudPathWinMobile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAudPathWinMobile.Enabled = False
        Me.txtAudPathWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudPathWinMobile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAudPathWinMobile.Location = New System.Drawing.Point(160, 74)
        Me.txtAudPathWinMobile.MaxLength = 0
        Me.txtAudPathWinMobile.Name = "txtAudPathWinMobile"
        Me.txtAudPathWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudPathWinMobile.Size = New System.Drawing.Size(35, 20)
        Me.txtAudPathWinMobile.TabIndex = 94
        Me.txtAudPathWinMobile.Text = "0000"
        Me.txtAudPathWinMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetAudPathWinMobile
        '
        Me.cmdSetAudPathWinMobile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetAudPathWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetAudPathWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetAudPathWinMobile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetAudPathWinMobile.Location = New System.Drawing.Point(164, 10)
        Me.cmdSetAudPathWinMobile.Name = "cmdSetAudPathWinMobile"
        Me.cmdSetAudPathWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetAudPathWinMobile.Size = New System.Drawing.Size(31, 19)
        Me.cmdSetAudPathWinMobile.TabIndex = 93
        Me.cmdSetAudPathWinMobile.Text = "Set"
        Me.cmdSetAudPathWinMobile.UseVisualStyleBackColor = False
        '
        'comboAudPathInputWinMobile
        '
        Me.comboAudPathInputWinMobile.BackColor = System.Drawing.SystemColors.Window
        Me.comboAudPathInputWinMobile.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboAudPathInputWinMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboAudPathInputWinMobile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboAudPathInputWinMobile.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - As is", "0001 - Mute Input Path", "0010 - Internal (handset) mic", "0011 - External analog CE Bus", "0100 - Emu headset mic", "0101 - External dig USB mic", "0110 - External dig DAI box", "0111 - BT TS 1", "1000 - BT TS 2", "1001 - BT TS 3", "1010 - Aux second int mic", "1011 - x.5mm headset mic"})
        Me.comboAudPathInputWinMobile.Location = New System.Drawing.Point(5, 16)
        Me.comboAudPathInputWinMobile.Name = "comboAudPathInputWinMobile"
        Me.comboAudPathInputWinMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboAudPathInputWinMobile.Size = New System.Drawing.Size(156, 21)
        Me.comboAudPathInputWinMobile.TabIndex = 90
        Me.comboAudPathInputWinMobile.Text = "Select Input Path"
        '
        'FormCDMA1X_P2K1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmVersion)
        Me.Controls.Add(Me.frmDIPSWITCH)
        Me.Controls.Add(Me.frmStelemRdelem)
        Me.Controls.Add(Me.frmAUDTNGEN)
        Me.Controls.Add(Me.frmMisc)
        Me.Controls.Add(Me.frmAudCtrl)
        Me.Controls.Add(Me.frmAlert)
        Me.Controls.Add(Me.frmAudLvl)
        Me.Controls.Add(Me.frmAudPath)
        Me.Controls.Add(Me.frmTstDisp)
        Me.Controls.Add(Me.frmRQ)
        Me.Controls.Add(Me.frmAudLpbk)
        Me.Controls.Add(Me.frmGpioTest)
        Me.Controls.Add(Me.frmSetRFPower)
        Me.Controls.Add(Me.frmCarrier)
        Me.Controls.Add(Me.frmADC)
        Me.Controls.Add(Me.frmBacklights)
        Me.Controls.Add(Me.frmAudTnLst)
        Me.Controls.Add(Me.frmFlip)
        Me.Controls.Add(Me.frmTxContWave)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_P2K1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmStelemRdelem.ResumeLayout(False)
        Me.frmStelemRdelem.PerformLayout()
        Me.frmAUDTNGEN.ResumeLayout(False)
        Me.frmAUDTNGEN.PerformLayout()
        Me.frmMisc.ResumeLayout(False)
        Me.frmAudCtrl.ResumeLayout(False)
        Me.frmAlert.ResumeLayout(False)
        Me.frmAlertPath.ResumeLayout(False)
        Me.frmAudLvl.ResumeLayout(False)
        CType(Me.UpDownAudLvl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmAudPath.ResumeLayout(False)
        Me.frmAudPath.PerformLayout()
        Me.frmTstDisp.ResumeLayout(False)
        Me.frmTstDisp.PerformLayout()
        Me.GroupBoxDisplayImage.ResumeLayout(False)
        Me.GroupBoxDisplayImage.PerformLayout()
        Me.frmTSTDISPReadWrite.ResumeLayout(False)
        Me.frmTSTDISPReadWrite.PerformLayout()
        Me.frmTstDispPixels.ResumeLayout(False)
        Me.frmRQ.ResumeLayout(False)
        Me.frmRQ.PerformLayout()
        Me.frmAudLpbk.ResumeLayout(False)
        Me.frmGpioTest.ResumeLayout(False)
        Me.frmGpioTest.PerformLayout()
        Me.frmGPIO_TESTFormat.ResumeLayout(False)
        Me.frmSetRFPower.ResumeLayout(False)
        CType(Me.UpDownSetRFPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmCarrier.ResumeLayout(False)
        Me.frmADC.ResumeLayout(False)
        Me.frmADC.PerformLayout()
        Me.frmBacklights.ResumeLayout(False)
        Me.frmBacklights.PerformLayout()
        Me.frmDIPSWITCH.ResumeLayout(False)
        Me.frmDIPSWITCH.PerformLayout()
        Me.frmAudTnLst.ResumeLayout(False)
        Me.frmAudTnLst.PerformLayout()
        Me.frmFlip.ResumeLayout(False)
        Me.frmTxContWave.ResumeLayout(False)
        Me.frmVersion.ResumeLayout(False)
        Me.frmVersion.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
