Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button
        Me.txtRawOut = New System.Windows.Forms.TextBox
        Me.LblRawInput = New System.Windows.Forms.Label
        Me.frmFMTX = New System.Windows.Forms.GroupBox
        Me.cmdFMTXTxOn = New System.Windows.Forms.Button
        Me.cmdFMTXTxOff = New System.Windows.Forms.Button
        Me.cmdFMTXMono = New System.Windows.Forms.Button
        Me.cmdFMTXStereo = New System.Windows.Forms.Button
        Me.cmdFMTXUnmute = New System.Windows.Forms.Button
        Me.cmdFMTXMute = New System.Windows.Forms.Button
        Me.txtFMTXFreq = New System.Windows.Forms.TextBox
        Me.lblFMTXFreq = New System.Windows.Forms.Label
        Me.cmdFMTXChannel = New System.Windows.Forms.Button
        Me.frmWLAN = New System.Windows.Forms.GroupBox
        Me.txtWLANPollData = New System.Windows.Forms.TextBox
        Me.lblWLANPollData = New System.Windows.Forms.Label
        Me.chkWLAN = New System.Windows.Forms.CheckBox
        Me.ComboWLAN = New System.Windows.Forms.ComboBox
        Me.cmdWLANExecute = New System.Windows.Forms.Button
        Me.txtWLANOut = New System.Windows.Forms.TextBox
        Me.txtWLANIn = New System.Windows.Forms.TextBox
        Me.lblWLANIn = New System.Windows.Forms.Label
        Me.lblWLANOut = New System.Windows.Forms.Label
        Me.frmGetRxAgc = New System.Windows.Forms.GroupBox
        Me.txtRxAGC2sCompliment = New System.Windows.Forms.TextBox
        Me.lblRxAgc2sCompliment = New System.Windows.Forms.Label
        Me.txtRxAGCNrmlzd = New System.Windows.Forms.TextBox
        Me.txtCAGCRX = New System.Windows.Forms.TextBox
        Me.lblRxAGCNrmlized = New System.Windows.Forms.Label
        Me.lblRxAGCRaw = New System.Windows.Forms.Label
        Me.cmdGetRxAgc = New System.Windows.Forms.Button
        Me.frmPDM = New System.Windows.Forms.GroupBox
        Me.frmTxAGC = New System.Windows.Forms.GroupBox
        Me.lblTxAGCMax = New System.Windows.Forms.Label
        Me.lblTxAGCMin = New System.Windows.Forms.Label
        Me.TrackBarTxAGC = New System.Windows.Forms.TrackBar
        Me.UpDownSetTxAGC = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTxAGC = New System.Windows.Forms.Button
        Me.frmTRKLo = New System.Windows.Forms.GroupBox
        Me.lblTRKLoMax = New System.Windows.Forms.Label
        Me.lblTRKLoMin = New System.Windows.Forms.Label
        Me.TrackBarTRKLo = New System.Windows.Forms.TrackBar
        Me.UpDownSetTRKLo = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTRKLo = New System.Windows.Forms.Button
        Me.frmGPS_CHECK_AGC = New System.Windows.Forms.GroupBox
        Me.cmdGPS_CHECK_AGC = New System.Windows.Forms.Button
        Me.txtGET_GPS_CN = New System.Windows.Forms.TextBox
        Me.lblGPS_AGC = New System.Windows.Forms.Label
        Me.frmLDOLevel = New System.Windows.Forms.GroupBox
        Me.comboLDOLevelSelection = New System.Windows.Forms.ComboBox
        Me.cmdLDOLevel = New System.Windows.Forms.Button
        Me.comboLDOLevel = New System.Windows.Forms.ComboBox
        Me.lblLDOLevelSelection = New System.Windows.Forms.Label
        Me.lblLDOLevel = New System.Windows.Forms.Label
        Me.frmLDOControl = New System.Windows.Forms.GroupBox
        Me.optLDOControlOff = New System.Windows.Forms.RadioButton
        Me.optLDOControlOn = New System.Windows.Forms.RadioButton
        Me.comboLDOControl = New System.Windows.Forms.ComboBox
        Me.cmdLDOControl = New System.Windows.Forms.Button
        Me.lblLDOControlSelection = New System.Windows.Forms.Label
        Me.GroupBoxWR_OTP = New System.Windows.Forms.GroupBox
        Me.ButtonWR_OTP = New System.Windows.Forms.Button
        Me.GroupBoxGET_DISPLAY = New System.Windows.Forms.GroupBox
        Me.TextBoxGET_DISPLAYFilePath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxGET_DISPLAYYScale = New System.Windows.Forms.TextBox
        Me.LabelGET_DISPLAYYScale = New System.Windows.Forms.Label
        Me.ButtonGET_DISPLAY = New System.Windows.Forms.Button
        Me.TextBoxGET_DISPLAYXScale = New System.Windows.Forms.TextBox
        Me.LabelGET_DISPLAYXScale = New System.Windows.Forms.Label
        Me.GroupBoxProgESNBasedMin = New System.Windows.Forms.GroupBox
        Me.ButtonProgMEIDBasedMin = New System.Windows.Forms.Button
        Me.ButtonProgESNBasedMin = New System.Windows.Forms.Button
        Me.GroupBoxGetAlertState = New System.Windows.Forms.GroupBox
        Me.TextBoxGetAlertStateResults = New System.Windows.Forms.TextBox
        Me.ButtonGetAlertState = New System.Windows.Forms.Button
        Me.ComboBoxGetAlertState = New System.Windows.Forms.ComboBox
        Me.GroupBoxTouchSensor = New System.Windows.Forms.GroupBox
        Me.ButtonTouchSensorDisable = New System.Windows.Forms.Button
        Me.ButtonTouchSensorEnable = New System.Windows.Forms.Button
        Me.GroupBoxIMAGE_INFO = New System.Windows.Forms.GroupBox
        Me.ButtonImageInfoCheck = New System.Windows.Forms.Button
        Me.GroupBoxRDWR_REG = New System.Windows.Forms.GroupBox
        Me.ComboBoxRDWR_REGRegistryHandle = New System.Windows.Forms.ComboBox
        Me.TextBoxRDWR_REGData = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGData = New System.Windows.Forms.Label
        Me.TextBoxRDWR_REGKey = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGKey = New System.Windows.Forms.Label
        Me.TextBoxRDWR_REGPath = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGPath = New System.Windows.Forms.Label
        Me.ComboBoxRDWR_REGDataType = New System.Windows.Forms.ComboBox
        Me.GroupBoxRDWR_REGSubAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_REGSubActionExisting = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_REGSubActionNew = New System.Windows.Forms.RadioButton
        Me.ButtonRDWR_REG = New System.Windows.Forms.Button
        Me.GroupBoxRDWR_REGAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_REGActionWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_REGActionRead = New System.Windows.Forms.RadioButton
        Me.GroupBoxMOD = New System.Windows.Forms.GroupBox
        Me.ButtonMOD = New System.Windows.Forms.Button
        Me.frmMSG_INJ = New System.Windows.Forms.GroupBox
        Me.txtMSG_INJResponse = New System.Windows.Forms.TextBox
        Me.cmdMSG_INJ = New System.Windows.Forms.Button
        Me.txtMSG_INJData = New System.Windows.Forms.TextBox
        Me.txtMSG_INJReplyPort = New System.Windows.Forms.TextBox
        Me.txtMSG_INJDestPort = New System.Windows.Forms.TextBox
        Me.txtMSG_INJType = New System.Windows.Forms.TextBox
        Me.lblMSG_INJResponse = New System.Windows.Forms.Label
        Me.lblMSG_INJMesgData = New System.Windows.Forms.Label
        Me.lblMSG_INJReplyPort = New System.Windows.Forms.Label
        Me.lblMSG_INJDestPort = New System.Windows.Forms.Label
        Me.lblMSG_INJType = New System.Windows.Forms.Label
        Me.GroupBoxUSBENUM = New System.Windows.Forms.GroupBox
        Me.ButtonUSBENUMGet = New System.Windows.Forms.Button
        Me.ButtonUSBENUMBoth = New System.Windows.Forms.Button
        Me.ButtonUSBENUMForceFS = New System.Windows.Forms.Button
        Me.ButtonUSBENUMP2KHS = New System.Windows.Forms.Button
        Me.ButtonUSBENUMNormal = New System.Windows.Forms.Button
        Me.GroupBoxVERIFY_EFUSE = New System.Windows.Forms.GroupBox
        Me.ButtonVERIFY_EFUSEProgEfuse = New System.Windows.Forms.Button
        Me.ButtonVERIFY_EFUSEReady2Prog = New System.Windows.Forms.Button
        Me.ButtonVERIFY_EFUSEReady2Ship = New System.Windows.Forms.Button
        Me.ButtonVERIFY_EFUSEPartSecure = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonTDMBInit = New System.Windows.Forms.Button
        Me.TextBoxTDMBFrequency = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTDMBResponse = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonTDMBStart = New System.Windows.Forms.Button
        Me.ButtonTDMBEstimateBER = New System.Windows.Forms.Button
        Me.ButtonTDMBGetInbandPower = New System.Windows.Forms.Button
        Me.ButtonTDMBGetPreBER = New System.Windows.Forms.Button
        Me.ButtonTDMBGetPostBER = New System.Windows.Forms.Button
        Me.ButtonTDMBGetSNR = New System.Windows.Forms.Button
        Me.ButtonTDMBGetDemodLockStatus = New System.Windows.Forms.Button
        Me.frmRawTestCommand.SuspendLayout()
        Me.frmFMTX.SuspendLayout()
        Me.frmWLAN.SuspendLayout()
        Me.frmGetRxAgc.SuspendLayout()
        Me.frmPDM.SuspendLayout()
        Me.frmTxAGC.SuspendLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmTRKLo.SuspendLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGPS_CHECK_AGC.SuspendLayout()
        Me.frmLDOLevel.SuspendLayout()
        Me.frmLDOControl.SuspendLayout()
        Me.GroupBoxWR_OTP.SuspendLayout()
        Me.GroupBoxGET_DISPLAY.SuspendLayout()
        Me.GroupBoxProgESNBasedMin.SuspendLayout()
        Me.GroupBoxGetAlertState.SuspendLayout()
        Me.GroupBoxTouchSensor.SuspendLayout()
        Me.GroupBoxIMAGE_INFO.SuspendLayout()
        Me.GroupBoxRDWR_REG.SuspendLayout()
        Me.GroupBoxRDWR_REGSubAction.SuspendLayout()
        Me.GroupBoxRDWR_REGAction.SuspendLayout()
        Me.GroupBoxMOD.SuspendLayout()
        Me.frmMSG_INJ.SuspendLayout()
        Me.GroupBoxUSBENUM.SuspendLayout()
        Me.GroupBoxVERIFY_EFUSE.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRawTestCommand
        '
        Me.frmRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawTestCommand.Controls.Add(Me.chkRawPortPolling)
        Me.frmRawTestCommand.Controls.Add(Me.Label7)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonATCommand)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonTestCommand)
        Me.frmRawTestCommand.Controls.Add(Me.cmdExecuteRawCommand)
        Me.frmRawTestCommand.Controls.Add(Me.txtRawOut)
        Me.frmRawTestCommand.Controls.Add(Me.LblRawInput)
        Me.frmRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawTestCommand.Location = New System.Drawing.Point(8, 8)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.Size = New System.Drawing.Size(376, 112)
        Me.frmRawTestCommand.TabIndex = 27
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
        '
        'chkRawPortPolling
        '
        Me.chkRawPortPolling.BackColor = System.Drawing.SystemColors.Control
        Me.chkRawPortPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRawPortPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRawPortPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRawPortPolling.Location = New System.Drawing.Point(227, 90)
        Me.chkRawPortPolling.Name = "chkRawPortPolling"
        Me.chkRawPortPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRawPortPolling.Size = New System.Drawing.Size(144, 17)
        Me.chkRawPortPolling.TabIndex = 112
        Me.chkRawPortPolling.Text = "Poll Port After Command"
        Me.chkRawPortPolling.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 40)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Note:  When done sending AT commands be sure to change back to Test Command selec" & _
            "tion below or USB test commands will not function."
        '
        'RadioButtonATCommand
        '
        Me.RadioButtonATCommand.Location = New System.Drawing.Point(104, 90)
        Me.RadioButtonATCommand.Name = "RadioButtonATCommand"
        Me.RadioButtonATCommand.Size = New System.Drawing.Size(128, 16)
        Me.RadioButtonATCommand.TabIndex = 60
        Me.RadioButtonATCommand.Text = "AT Modem Command"
        '
        'RadioButtonTestCommand
        '
        Me.RadioButtonTestCommand.Checked = True
        Me.RadioButtonTestCommand.Location = New System.Drawing.Point(8, 90)
        Me.RadioButtonTestCommand.Name = "RadioButtonTestCommand"
        Me.RadioButtonTestCommand.Size = New System.Drawing.Size(96, 16)
        Me.RadioButtonTestCommand.TabIndex = 59
        Me.RadioButtonTestCommand.TabStop = True
        Me.RadioButtonTestCommand.Text = "Test Command"
        '
        'cmdExecuteRawCommand
        '
        Me.cmdExecuteRawCommand.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExecuteRawCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExecuteRawCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExecuteRawCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExecuteRawCommand.Location = New System.Drawing.Point(240, 64)
        Me.cmdExecuteRawCommand.Name = "cmdExecuteRawCommand"
        Me.cmdExecuteRawCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExecuteRawCommand.Size = New System.Drawing.Size(56, 25)
        Me.cmdExecuteRawCommand.TabIndex = 28
        Me.cmdExecuteRawCommand.Text = "Execute"
        Me.cmdExecuteRawCommand.UseVisualStyleBackColor = False
        '
        'txtRawOut
        '
        Me.txtRawOut.AcceptsReturn = True
        Me.txtRawOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRawOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRawOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRawOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRawOut.Location = New System.Drawing.Point(64, 24)
        Me.txtRawOut.MaxLength = 0
        Me.txtRawOut.Name = "txtRawOut"
        Me.txtRawOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawOut.Size = New System.Drawing.Size(304, 20)
        Me.txtRawOut.TabIndex = 27
        Me.txtRawOut.Text = "Enter Data Here"
        '
        'LblRawInput
        '
        Me.LblRawInput.BackColor = System.Drawing.SystemColors.Control
        Me.LblRawInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRawInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRawInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRawInput.Location = New System.Drawing.Point(7, 24)
        Me.LblRawInput.Name = "LblRawInput"
        Me.LblRawInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRawInput.Size = New System.Drawing.Size(49, 17)
        Me.LblRawInput.TabIndex = 31
        Me.LblRawInput.Text = "To Radio:"
        Me.LblRawInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmFMTX
        '
        Me.frmFMTX.BackColor = System.Drawing.SystemColors.Control
        Me.frmFMTX.Controls.Add(Me.cmdFMTXTxOn)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXTxOff)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXMono)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXStereo)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXUnmute)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXMute)
        Me.frmFMTX.Controls.Add(Me.txtFMTXFreq)
        Me.frmFMTX.Controls.Add(Me.lblFMTXFreq)
        Me.frmFMTX.Controls.Add(Me.cmdFMTXChannel)
        Me.frmFMTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFMTX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFMTX.Location = New System.Drawing.Point(8, 120)
        Me.frmFMTX.Name = "frmFMTX"
        Me.frmFMTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFMTX.Size = New System.Drawing.Size(192, 88)
        Me.frmFMTX.TabIndex = 80
        Me.frmFMTX.TabStop = False
        Me.frmFMTX.Text = "FMTX"
        '
        'cmdFMTXTxOn
        '
        Me.cmdFMTXTxOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXTxOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXTxOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXTxOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXTxOn.Location = New System.Drawing.Point(128, 64)
        Me.cmdFMTXTxOn.Name = "cmdFMTXTxOn"
        Me.cmdFMTXTxOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXTxOn.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXTxOn.TabIndex = 89
        Me.cmdFMTXTxOn.Text = "Tx On"
        Me.cmdFMTXTxOn.UseVisualStyleBackColor = False
        '
        'cmdFMTXTxOff
        '
        Me.cmdFMTXTxOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXTxOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXTxOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXTxOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXTxOff.Location = New System.Drawing.Point(128, 46)
        Me.cmdFMTXTxOff.Name = "cmdFMTXTxOff"
        Me.cmdFMTXTxOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXTxOff.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXTxOff.TabIndex = 88
        Me.cmdFMTXTxOff.Text = "Tx Off"
        Me.cmdFMTXTxOff.UseVisualStyleBackColor = False
        '
        'cmdFMTXMono
        '
        Me.cmdFMTXMono.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXMono.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXMono.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXMono.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXMono.Location = New System.Drawing.Point(72, 64)
        Me.cmdFMTXMono.Name = "cmdFMTXMono"
        Me.cmdFMTXMono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXMono.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXMono.TabIndex = 87
        Me.cmdFMTXMono.Text = "Mono"
        Me.cmdFMTXMono.UseVisualStyleBackColor = False
        '
        'cmdFMTXStereo
        '
        Me.cmdFMTXStereo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXStereo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXStereo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXStereo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXStereo.Location = New System.Drawing.Point(72, 46)
        Me.cmdFMTXStereo.Name = "cmdFMTXStereo"
        Me.cmdFMTXStereo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXStereo.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXStereo.TabIndex = 86
        Me.cmdFMTXStereo.Text = "Stereo"
        Me.cmdFMTXStereo.UseVisualStyleBackColor = False
        '
        'cmdFMTXUnmute
        '
        Me.cmdFMTXUnmute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXUnmute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXUnmute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXUnmute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXUnmute.Location = New System.Drawing.Point(16, 64)
        Me.cmdFMTXUnmute.Name = "cmdFMTXUnmute"
        Me.cmdFMTXUnmute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXUnmute.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXUnmute.TabIndex = 85
        Me.cmdFMTXUnmute.Text = "UnMute"
        Me.cmdFMTXUnmute.UseVisualStyleBackColor = False
        '
        'cmdFMTXMute
        '
        Me.cmdFMTXMute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXMute.Location = New System.Drawing.Point(16, 46)
        Me.cmdFMTXMute.Name = "cmdFMTXMute"
        Me.cmdFMTXMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXMute.Size = New System.Drawing.Size(48, 19)
        Me.cmdFMTXMute.TabIndex = 84
        Me.cmdFMTXMute.Text = "Mute"
        Me.cmdFMTXMute.UseVisualStyleBackColor = False
        '
        'txtFMTXFreq
        '
        Me.txtFMTXFreq.Location = New System.Drawing.Point(80, 16)
        Me.txtFMTXFreq.Name = "txtFMTXFreq"
        Me.txtFMTXFreq.Size = New System.Drawing.Size(48, 18)
        Me.txtFMTXFreq.TabIndex = 83
        Me.txtFMTXFreq.Text = "87.9"
        Me.txtFMTXFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFMTXFreq
        '
        Me.lblFMTXFreq.Location = New System.Drawing.Point(8, 16)
        Me.lblFMTXFreq.Name = "lblFMTXFreq"
        Me.lblFMTXFreq.Size = New System.Drawing.Size(64, 16)
        Me.lblFMTXFreq.TabIndex = 82
        Me.lblFMTXFreq.Text = "Freq (MHz):"
        '
        'cmdFMTXChannel
        '
        Me.cmdFMTXChannel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFMTXChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFMTXChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFMTXChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFMTXChannel.Location = New System.Drawing.Point(136, 16)
        Me.cmdFMTXChannel.Name = "cmdFMTXChannel"
        Me.cmdFMTXChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFMTXChannel.Size = New System.Drawing.Size(32, 19)
        Me.cmdFMTXChannel.TabIndex = 81
        Me.cmdFMTXChannel.Text = "Set"
        Me.cmdFMTXChannel.UseVisualStyleBackColor = False
        '
        'frmWLAN
        '
        Me.frmWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.frmWLAN.Controls.Add(Me.txtWLANPollData)
        Me.frmWLAN.Controls.Add(Me.lblWLANPollData)
        Me.frmWLAN.Controls.Add(Me.chkWLAN)
        Me.frmWLAN.Controls.Add(Me.ComboWLAN)
        Me.frmWLAN.Controls.Add(Me.cmdWLANExecute)
        Me.frmWLAN.Controls.Add(Me.txtWLANOut)
        Me.frmWLAN.Controls.Add(Me.txtWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANOut)
        Me.frmWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWLAN.Location = New System.Drawing.Point(0, 264)
        Me.frmWLAN.Name = "frmWLAN"
        Me.frmWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWLAN.Size = New System.Drawing.Size(281, 208)
        Me.frmWLAN.TabIndex = 81
        Me.frmWLAN.TabStop = False
        Me.frmWLAN.Text = "WLAN"
        '
        'txtWLANPollData
        '
        Me.txtWLANPollData.AcceptsReturn = True
        Me.txtWLANPollData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANPollData.Location = New System.Drawing.Point(96, 160)
        Me.txtWLANPollData.MaxLength = 0
        Me.txtWLANPollData.Multiline = True
        Me.txtWLANPollData.Name = "txtWLANPollData"
        Me.txtWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANPollData.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANPollData.TabIndex = 113
        Me.txtWLANPollData.WordWrap = False
        '
        'lblWLANPollData
        '
        Me.lblWLANPollData.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANPollData.Location = New System.Drawing.Point(24, 160)
        Me.lblWLANPollData.Name = "lblWLANPollData"
        Me.lblWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANPollData.Size = New System.Drawing.Size(70, 17)
        Me.lblWLANPollData.TabIndex = 114
        Me.lblWLANPollData.Text = "Poll Data:"
        Me.lblWLANPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkWLAN
        '
        Me.chkWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.chkWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkWLAN.Location = New System.Drawing.Point(96, 136)
        Me.chkWLAN.Name = "chkWLAN"
        Me.chkWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkWLAN.Size = New System.Drawing.Size(169, 17)
        Me.chkWLAN.TabIndex = 112
        Me.chkWLAN.Text = "Poll Port After Command"
        Me.chkWLAN.UseVisualStyleBackColor = False
        '
        'ComboWLAN
        '
        Me.ComboWLAN.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWLAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWLAN.Items.AddRange(New Object() {"Raw Data Mode", "Download Test Firmware", "Download Normal Firmware", "Download Test Firmware from file", "Download Normal Firmware from file", "Reset IC", "Read MAC Address", "Write MAC Address", "Set Attributes and Start Continuous Tx", "Get Attributes", "Start Received Packet Counter", "Query Received Packet Counter", "Start RSSI Measurements", "Query RSSI Measurements", "Power Down", "Scan and Associate", "Store Phasing Parameters", "Set Num of Frames", "Adjust Cal Offset Value", "MAPI Tx Config", "Get Cal Values", "Scan All", "Set ELP Mode", "Write TI Register", "Query TI Register", "Write NVS File Data", "Query NVSFileData"})
        Me.ComboWLAN.Location = New System.Drawing.Point(80, 19)
        Me.ComboWLAN.Name = "ComboWLAN"
        Me.ComboWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWLAN.Size = New System.Drawing.Size(193, 21)
        Me.ComboWLAN.TabIndex = 9
        Me.ComboWLAN.Text = "Select a Parameter"
        '
        'cmdWLANExecute
        '
        Me.cmdWLANExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWLANExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWLANExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWLANExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWLANExecute.Location = New System.Drawing.Point(24, 120)
        Me.cmdWLANExecute.Name = "cmdWLANExecute"
        Me.cmdWLANExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWLANExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdWLANExecute.TabIndex = 8
        Me.cmdWLANExecute.Text = "Execute"
        Me.cmdWLANExecute.UseVisualStyleBackColor = False
        '
        'txtWLANOut
        '
        Me.txtWLANOut.AcceptsReturn = True
        Me.txtWLANOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANOut.Location = New System.Drawing.Point(96, 84)
        Me.txtWLANOut.MaxLength = 0
        Me.txtWLANOut.Multiline = True
        Me.txtWLANOut.Name = "txtWLANOut"
        Me.txtWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANOut.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANOut.TabIndex = 7
        Me.txtWLANOut.WordWrap = False
        '
        'txtWLANIn
        '
        Me.txtWLANIn.AcceptsReturn = True
        Me.txtWLANIn.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANIn.Location = New System.Drawing.Point(96, 40)
        Me.txtWLANIn.MaxLength = 0
        Me.txtWLANIn.Multiline = True
        Me.txtWLANIn.Name = "txtWLANIn"
        Me.txtWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANIn.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANIn.TabIndex = 6
        Me.txtWLANIn.WordWrap = False
        '
        'lblWLANIn
        '
        Me.lblWLANIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANIn.Location = New System.Drawing.Point(8, 48)
        Me.lblWLANIn.Name = "lblWLANIn"
        Me.lblWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANIn.Size = New System.Drawing.Size(75, 12)
        Me.lblWLANIn.TabIndex = 11
        Me.lblWLANIn.Text = "Data TO Radio: "
        Me.lblWLANIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWLANOut
        '
        Me.lblWLANOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANOut.Location = New System.Drawing.Point(5, 88)
        Me.lblWLANOut.Name = "lblWLANOut"
        Me.lblWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANOut.Size = New System.Drawing.Size(88, 12)
        Me.lblWLANOut.TabIndex = 10
        Me.lblWLANOut.Text = "Data FROM Radio:  "
        Me.lblWLANOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGetRxAgc
        '
        Me.frmGetRxAgc.BackColor = System.Drawing.SystemColors.Control
        Me.frmGetRxAgc.Controls.Add(Me.txtRxAGC2sCompliment)
        Me.frmGetRxAgc.Controls.Add(Me.lblRxAgc2sCompliment)
        Me.frmGetRxAgc.Controls.Add(Me.txtRxAGCNrmlzd)
        Me.frmGetRxAgc.Controls.Add(Me.txtCAGCRX)
        Me.frmGetRxAgc.Controls.Add(Me.lblRxAGCNrmlized)
        Me.frmGetRxAgc.Controls.Add(Me.lblRxAGCRaw)
        Me.frmGetRxAgc.Controls.Add(Me.cmdGetRxAgc)
        Me.frmGetRxAgc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGetRxAgc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGetRxAgc.Location = New System.Drawing.Point(384, 8)
        Me.frmGetRxAgc.Name = "frmGetRxAgc"
        Me.frmGetRxAgc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGetRxAgc.Size = New System.Drawing.Size(136, 104)
        Me.frmGetRxAgc.TabIndex = 82
        Me.frmGetRxAgc.TabStop = False
        Me.frmGetRxAgc.Text = "GET_RX_AGC"
        '
        'txtRxAGC2sCompliment
        '
        Me.txtRxAGC2sCompliment.AcceptsReturn = True
        Me.txtRxAGC2sCompliment.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGC2sCompliment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGC2sCompliment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGC2sCompliment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGC2sCompliment.Location = New System.Drawing.Point(80, 80)
        Me.txtRxAGC2sCompliment.MaxLength = 0
        Me.txtRxAGC2sCompliment.Name = "txtRxAGC2sCompliment"
        Me.txtRxAGC2sCompliment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGC2sCompliment.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGC2sCompliment.TabIndex = 111
        Me.txtRxAGC2sCompliment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRxAgc2sCompliment
        '
        Me.lblRxAgc2sCompliment.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAgc2sCompliment.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAgc2sCompliment.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAgc2sCompliment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAgc2sCompliment.Location = New System.Drawing.Point(2, 80)
        Me.lblRxAgc2sCompliment.Name = "lblRxAgc2sCompliment"
        Me.lblRxAgc2sCompliment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAgc2sCompliment.Size = New System.Drawing.Size(78, 17)
        Me.lblRxAgc2sCompliment.TabIndex = 112
        Me.lblRxAgc2sCompliment.Text = "2's compliment:"
        '
        'txtRxAGCNrmlzd
        '
        Me.txtRxAGCNrmlzd.AcceptsReturn = True
        Me.txtRxAGCNrmlzd.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGCNrmlzd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGCNrmlzd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGCNrmlzd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGCNrmlzd.Location = New System.Drawing.Point(80, 56)
        Me.txtRxAGCNrmlzd.MaxLength = 0
        Me.txtRxAGCNrmlzd.Name = "txtRxAGCNrmlzd"
        Me.txtRxAGCNrmlzd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGCNrmlzd.Size = New System.Drawing.Size(51, 20)
        Me.txtRxAGCNrmlzd.TabIndex = 108
        Me.txtRxAGCNrmlzd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCAGCRX
        '
        Me.txtCAGCRX.AcceptsReturn = True
        Me.txtCAGCRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtCAGCRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAGCRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCAGCRX.Location = New System.Drawing.Point(24, 56)
        Me.txtCAGCRX.MaxLength = 0
        Me.txtCAGCRX.Name = "txtCAGCRX"
        Me.txtCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCAGCRX.Size = New System.Drawing.Size(51, 20)
        Me.txtCAGCRX.TabIndex = 107
        Me.txtCAGCRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRxAGCNrmlized
        '
        Me.lblRxAGCNrmlized.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCNrmlized.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCNrmlized.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCNrmlized.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCNrmlized.Location = New System.Drawing.Point(72, 40)
        Me.lblRxAGCNrmlized.Name = "lblRxAGCNrmlized"
        Me.lblRxAGCNrmlized.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCNrmlized.Size = New System.Drawing.Size(61, 17)
        Me.lblRxAGCNrmlized.TabIndex = 110
        Me.lblRxAGCNrmlized.Text = "Normalized:"
        '
        'lblRxAGCRaw
        '
        Me.lblRxAGCRaw.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCRaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCRaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCRaw.Location = New System.Drawing.Point(24, 40)
        Me.lblRxAGCRaw.Name = "lblRxAGCRaw"
        Me.lblRxAGCRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCRaw.Size = New System.Drawing.Size(33, 17)
        Me.lblRxAGCRaw.TabIndex = 109
        Me.lblRxAGCRaw.Text = "Raw:"
        '
        'cmdGetRxAgc
        '
        Me.cmdGetRxAgc.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetRxAgc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetRxAgc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetRxAgc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetRxAgc.Location = New System.Drawing.Point(32, 16)
        Me.cmdGetRxAgc.Name = "cmdGetRxAgc"
        Me.cmdGetRxAgc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetRxAgc.Size = New System.Drawing.Size(49, 19)
        Me.cmdGetRxAgc.TabIndex = 18
        Me.cmdGetRxAgc.Text = "Get"
        Me.cmdGetRxAgc.UseVisualStyleBackColor = False
        '
        'frmPDM
        '
        Me.frmPDM.BackColor = System.Drawing.SystemColors.Control
        Me.frmPDM.Controls.Add(Me.frmTxAGC)
        Me.frmPDM.Controls.Add(Me.frmTRKLo)
        Me.frmPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPDM.Location = New System.Drawing.Point(489, 115)
        Me.frmPDM.Name = "frmPDM"
        Me.frmPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPDM.Size = New System.Drawing.Size(145, 152)
        Me.frmPDM.TabIndex = 83
        Me.frmPDM.TabStop = False
        Me.frmPDM.Text = "SET_PDM"
        '
        'frmTxAGC
        '
        Me.frmTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMax)
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMin)
        Me.frmTxAGC.Controls.Add(Me.TrackBarTxAGC)
        Me.frmTxAGC.Controls.Add(Me.UpDownSetTxAGC)
        Me.frmTxAGC.Controls.Add(Me.cmdSetTxAGC)
        Me.frmTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.frmTxAGC.Name = "frmTxAGC"
        Me.frmTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxAGC.Size = New System.Drawing.Size(65, 128)
        Me.frmTxAGC.TabIndex = 29
        Me.frmTxAGC.TabStop = False
        Me.frmTxAGC.Text = "Tx AGC"
        '
        'lblTxAGCMax
        '
        Me.lblTxAGCMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMax.Location = New System.Drawing.Point(32, 16)
        Me.lblTxAGCMax.Name = "lblTxAGCMax"
        Me.lblTxAGCMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMax.TabIndex = 34
        Me.lblTxAGCMax.Text = "511"
        '
        'lblTxAGCMin
        '
        Me.lblTxAGCMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMin.Location = New System.Drawing.Point(32, 64)
        Me.lblTxAGCMin.Name = "lblTxAGCMin"
        Me.lblTxAGCMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMin.TabIndex = 35
        Me.lblTxAGCMin.Text = "0"
        '
        'TrackBarTxAGC
        '
        Me.TrackBarTxAGC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.TrackBarTxAGC.Maximum = 511
        Me.TrackBarTxAGC.Name = "TrackBarTxAGC"
        Me.TrackBarTxAGC.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTxAGC.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTxAGC.TabIndex = 142
        Me.TrackBarTxAGC.TickFrequency = 15
        Me.TrackBarTxAGC.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTxAGC.Value = 256
        '
        'UpDownSetTxAGC
        '
        Me.UpDownSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTxAGC.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTxAGC.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTxAGC.Name = "UpDownSetTxAGC"
        Me.UpDownSetTxAGC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTxAGC.TabIndex = 36
        Me.UpDownSetTxAGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTxAGC.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'cmdSetTxAGC
        '
        Me.cmdSetTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTxAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTxAGC.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTxAGC.Name = "cmdSetTxAGC"
        Me.cmdSetTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTxAGC.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTxAGC.TabIndex = 31
        Me.cmdSetTxAGC.Text = "Set"
        Me.cmdSetTxAGC.UseVisualStyleBackColor = False
        '
        'frmTRKLo
        '
        Me.frmTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMax)
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMin)
        Me.frmTRKLo.Controls.Add(Me.TrackBarTRKLo)
        Me.frmTRKLo.Controls.Add(Me.UpDownSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdSetTRKLo)
        Me.frmTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTRKLo.Location = New System.Drawing.Point(72, 16)
        Me.frmTRKLo.Name = "frmTRKLo"
        Me.frmTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTRKLo.Size = New System.Drawing.Size(65, 128)
        Me.frmTRKLo.TabIndex = 22
        Me.frmTRKLo.TabStop = False
        Me.frmTRKLo.Text = "TRK_LO"
        '
        'lblTRKLoMax
        '
        Me.lblTRKLoMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMax.Location = New System.Drawing.Point(33, 16)
        Me.lblTRKLoMax.Name = "lblTRKLoMax"
        Me.lblTRKLoMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMax.TabIndex = 27
        Me.lblTRKLoMax.Text = "511"
        '
        'lblTRKLoMin
        '
        Me.lblTRKLoMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMin.Location = New System.Drawing.Point(33, 64)
        Me.lblTRKLoMin.Name = "lblTRKLoMin"
        Me.lblTRKLoMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMin.TabIndex = 28
        Me.lblTRKLoMin.Text = "0"
        '
        'TrackBarTRKLo
        '
        Me.TrackBarTRKLo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTRKLo.Location = New System.Drawing.Point(8, 16)
        Me.TrackBarTRKLo.Maximum = 511
        Me.TrackBarTRKLo.Name = "TrackBarTRKLo"
        Me.TrackBarTRKLo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTRKLo.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTRKLo.TabIndex = 148
        Me.TrackBarTRKLo.TickFrequency = 15
        Me.TrackBarTRKLo.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTRKLo.Value = 256
        '
        'UpDownSetTRKLo
        '
        Me.UpDownSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTRKLo.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTRKLo.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTRKLo.Name = "UpDownSetTRKLo"
        Me.UpDownSetTRKLo.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTRKLo.TabIndex = 147
        Me.UpDownSetTRKLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTRKLo.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'cmdSetTRKLo
        '
        Me.cmdSetTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTRKLo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTRKLo.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTRKLo.Name = "cmdSetTRKLo"
        Me.cmdSetTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTRKLo.TabIndex = 24
        Me.cmdSetTRKLo.Text = "Set"
        Me.cmdSetTRKLo.UseVisualStyleBackColor = False
        '
        'frmGPS_CHECK_AGC
        '
        Me.frmGPS_CHECK_AGC.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPS_CHECK_AGC.Controls.Add(Me.cmdGPS_CHECK_AGC)
        Me.frmGPS_CHECK_AGC.Controls.Add(Me.txtGET_GPS_CN)
        Me.frmGPS_CHECK_AGC.Controls.Add(Me.lblGPS_AGC)
        Me.frmGPS_CHECK_AGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPS_CHECK_AGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPS_CHECK_AGC.Location = New System.Drawing.Point(293, 163)
        Me.frmGPS_CHECK_AGC.Name = "frmGPS_CHECK_AGC"
        Me.frmGPS_CHECK_AGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPS_CHECK_AGC.Size = New System.Drawing.Size(92, 65)
        Me.frmGPS_CHECK_AGC.TabIndex = 84
        Me.frmGPS_CHECK_AGC.TabStop = False
        Me.frmGPS_CHECK_AGC.Text = "GET_GPS_CN"
        '
        'cmdGPS_CHECK_AGC
        '
        Me.cmdGPS_CHECK_AGC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPS_CHECK_AGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPS_CHECK_AGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPS_CHECK_AGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPS_CHECK_AGC.Location = New System.Drawing.Point(12, 15)
        Me.cmdGPS_CHECK_AGC.Name = "cmdGPS_CHECK_AGC"
        Me.cmdGPS_CHECK_AGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPS_CHECK_AGC.Size = New System.Drawing.Size(49, 19)
        Me.cmdGPS_CHECK_AGC.TabIndex = 18
        Me.cmdGPS_CHECK_AGC.Text = "Get"
        Me.cmdGPS_CHECK_AGC.UseVisualStyleBackColor = False
        '
        'txtGET_GPS_CN
        '
        Me.txtGET_GPS_CN.AcceptsReturn = True
        Me.txtGET_GPS_CN.BackColor = System.Drawing.SystemColors.Window
        Me.txtGET_GPS_CN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGET_GPS_CN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGET_GPS_CN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGET_GPS_CN.Location = New System.Drawing.Point(36, 40)
        Me.txtGET_GPS_CN.MaxLength = 0
        Me.txtGET_GPS_CN.Name = "txtGET_GPS_CN"
        Me.txtGET_GPS_CN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGET_GPS_CN.Size = New System.Drawing.Size(49, 20)
        Me.txtGET_GPS_CN.TabIndex = 17
        Me.txtGET_GPS_CN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGPS_AGC
        '
        Me.lblGPS_AGC.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPS_AGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPS_AGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPS_AGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPS_AGC.Location = New System.Drawing.Point(4, 40)
        Me.lblGPS_AGC.Name = "lblGPS_AGC"
        Me.lblGPS_AGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPS_AGC.Size = New System.Drawing.Size(32, 17)
        Me.lblGPS_AGC.TabIndex = 19
        Me.lblGPS_AGC.Text = "CN:"
        Me.lblGPS_AGC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmLDOLevel
        '
        Me.frmLDOLevel.BackColor = System.Drawing.SystemColors.Control
        Me.frmLDOLevel.Controls.Add(Me.comboLDOLevelSelection)
        Me.frmLDOLevel.Controls.Add(Me.cmdLDOLevel)
        Me.frmLDOLevel.Controls.Add(Me.comboLDOLevel)
        Me.frmLDOLevel.Controls.Add(Me.lblLDOLevelSelection)
        Me.frmLDOLevel.Controls.Add(Me.lblLDOLevel)
        Me.frmLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLDOLevel.Location = New System.Drawing.Point(464, 320)
        Me.frmLDOLevel.Name = "frmLDOLevel"
        Me.frmLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLDOLevel.Size = New System.Drawing.Size(168, 125)
        Me.frmLDOLevel.TabIndex = 95
        Me.frmLDOLevel.TabStop = False
        Me.frmLDOLevel.Text = "LDO_LEVEL"
        '
        'comboLDOLevelSelection
        '
        Me.comboLDOLevelSelection.BackColor = System.Drawing.SystemColors.Window
        Me.comboLDOLevelSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLDOLevelSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLDOLevelSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLDOLevelSelection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLDOLevelSelection.Items.AddRange(New Object() {"List 1 - Radio SW Dep./LDO Dep.", "00 - 0.750 V", "01 - 0.775 V", "02 - 0.800 V", "03 - 0.825 V", "04 - 0.850 V", "05 - 0.875 V", "06 - 0.900 V", "07 - 0.925 V", "08 - 0.950 V", "09 - 0.975 V", "0A - 1.000 V", "0B - 1.025 V", "0C - 1.050 V", "0D - 1.075 V", "0E - 1.100 V", "0F - 1.125 V", "10 - 1.150 V", "11 - 1.175 V", "12 - 1.200 V", "13 - 1.225 V", "14 - 1.250 V", "15 - 1.275 V", "16 - 1.300 V", "17 - 1.325 V", "18 - 1.350 V", "19 - 1.375 V", "1A - 1.400 V", "1B - 1.425 V", "1C - 1.450 V", "1D - 1.475 V", "1E - 1.500 V", "1F - 1.525 V", "1F - 1.550 V", "20 - 1.600 V", "21 - 1.650 V", "22 - 1.700 V", "23 - 1.750 V", "24 - 1.800 V", "25 - 1.850 V", "26 - 1.900 V", "27 - 1.950 V", "28 - 2.000 V", "29 - 2.050 V", "2A - 2.100 V", "2B - 2.150 V", "2C - 2.200 V", "2D - 2.250 V", "2E - 2.300 V", "2F - 2.350 V", "30 - 2.400 V", "31 - 2.450 V", "32 - 2.500 V", "33 - 2.550 V", "34 - 2.600 V", "35 - 2.650 V", "36 - 2.700 V", "37 - 2.750 V", "38 - 2.800 V", "39 - 2.850 V", "3A - 2.900 V", "3B - 2.950 V", "3C - 3.000 V", "3D - 3.050 V", "List 2 - Radio SW Dep./LDO Dep.", "00 - 3.00 V", "01 - 3.10 V", "02 - 3.20 V", "03 - 3.30 V", "04 - 3.40 V", "05 - 3.50 V", "06 - 3.60 V", "07 - 3.70 V", "08 - 3.80 V", "09 - 3.90 V", "0A - 4.00 V", "0B - 4.10 V", "0C - 4.20 V", "0D - 4.30 V", "0E - 4.40 V", "0F - 4.50 V", "10 - 4.60 V", "11 - 4.70 V", "12 - 4.80 V", "13 - 4.90 V", "14 - 5.00 V", "15 - 5.10 V", "16 - 5.20 V", "17 - 5.30 V", "18 - 5.40 V", "19 - 5.50 V", "1A - 5.60 V", "1B - 5.70 V", "1C - 5.80 V", "1D - 5.90 V", "1E - 6.00 V", "1F - 6.10 V", "List 3 - Radio SW Dep./LDO Dep.", "00 - 1.500 V", "01 - 1.550 V", "02 - 1.600 V", "03 - 1.650 V", "04 - 1.700 V", "05 - 1.750 V", "06 - 1.800 V", "07 - 1.850 V", "08 - 1.900 V", "09 - 1.950 V", "0A - 2.000 V", "0B - 2.050 V", "0C - 2.100 V", "0D - 2.150 V", "0E - 2.200 V", "0F - 2.250 V", "10 - 2.300 V", "11 - 2.350 V", "12 - 2.400 V", "13 - 2.450 V", "14 - 2.500 V", "15 - 2.550 V", "16 - 2.600 V", "17 - 2.650 V", "18 - 2.700 V", "19 - 2.750 V", "1A - 2.800 V", "1B - 2.850 V", "1C - 2.900 V", "1D - 2.950 V", "1E - 3.000 V", "1F - 3.050 V", "List 4 - Radio SW Dep./LDO Dep.", "00 - 1.300 V", "01 - 1.413 V", "02 - 1.526 V", "03 - 1.640 V", "04 - 1.753 V", "05 - 1.866 V", "06 - 1.980 V", "07 - 2.093 V", "08 - 2.206 V", "09 - 2.320 V", "0A - 2.433 V", "0B - 2.546 V", "0C - 2.660 V", "0D - 2.773 V", "0E - 2.886 V", "0F - 3.000 V", "List 5 - Radio SW Dep./LDO Dep.", "00 - 1.300 V", "01 - 1.408 V", "02 - 1.516 V", "03 - 1.624 V", "04 - 1.732 V", "05 - 1.840 V", "06 - 1.948 V", "07 - 2.056 V", "08 - 2.164 V", "09 - 2.272 V", "0A - 2.380 V", "0B - 2.488 V", "0C - 2.596 V", "0D - 2.704 V", "0E - 2.812 V", "0F - 2.920 V", "List 6 - Radio SW Dep./LDO Dep.", "00 - 1.85 V", "01 - 2.20 V", "02 - 2.60 V", "03 - 3.00 V", "List 7 - Radio SW Dep./LDO Dep.", "00 - 2.30 V", "01 - 2.40 V", "02 - 2.50 V", "03 - 2.60 V", "04 - 2.70 V", "05 - 2.80 V", "06 - 2.90 V", "07 - 3.00 V", "List 8 - Radio SW Dep./LDO Dep.", "00 - 2.55 V", "01 - 2.75 V", "02 - 2.85 V", "03 - 3.00 V"})
        Me.comboLDOLevelSelection.Location = New System.Drawing.Point(5, 70)
        Me.comboLDOLevelSelection.Name = "comboLDOLevelSelection"
        Me.comboLDOLevelSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLDOLevelSelection.Size = New System.Drawing.Size(155, 21)
        Me.comboLDOLevelSelection.TabIndex = 97
        '
        'cmdLDOLevel
        '
        Me.cmdLDOLevel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLDOLevel.Location = New System.Drawing.Point(48, 102)
        Me.cmdLDOLevel.Name = "cmdLDOLevel"
        Me.cmdLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLDOLevel.Size = New System.Drawing.Size(57, 19)
        Me.cmdLDOLevel.TabIndex = 95
        Me.cmdLDOLevel.Text = "Execute"
        Me.cmdLDOLevel.UseVisualStyleBackColor = False
        '
        'comboLDOLevel
        '
        Me.comboLDOLevel.BackColor = System.Drawing.SystemColors.Window
        Me.comboLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLDOLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLDOLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLDOLevel.Items.AddRange(New Object() {"00 - MSMC_LDO", "01 - MSMC_SLP_LDO", "02 - MSMP_LDO", "03 - MSMA_LDO", "04 - BLUET_LDO", "05 - SYNT_LDO", "06 - RFRX_LDO", "07 - RFTX_LDO", "08 - TCXO_LDO", "00 - PM_VREG_MSMA_ID", "01 - PM_VREG_MSMP_ID", "02 - PM_VREG_MSME_ID", "03 - PM_VREG_MSMC1_ID", "09 - PM_VREG_TCXO_ID", "0A - PM_VREG_PA_ID", "0B - PM_VREG_RFTX_ID", "0C - PM_VREG_RFRX1_ID", "0D - PM_VREG_RFRX2_ID", "0E - PM_VREG_SYNT_ID", "0F - PM_VREG_WLAN_ID", "10 - PM_VREG_USB_ID", "11 - PM_VREG_BOOST_ID", "12 - PM_VREG_MMC_ID", "13 - PM_VREG_RUIM_ID"})
        Me.comboLDOLevel.Location = New System.Drawing.Point(5, 30)
        Me.comboLDOLevel.Name = "comboLDOLevel"
        Me.comboLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLDOLevel.Size = New System.Drawing.Size(155, 21)
        Me.comboLDOLevel.TabIndex = 94
        '
        'lblLDOLevelSelection
        '
        Me.lblLDOLevelSelection.BackColor = System.Drawing.SystemColors.Control
        Me.lblLDOLevelSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLDOLevelSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDOLevelSelection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLDOLevelSelection.Location = New System.Drawing.Point(11, 54)
        Me.lblLDOLevelSelection.Name = "lblLDOLevelSelection"
        Me.lblLDOLevelSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLDOLevelSelection.Size = New System.Drawing.Size(151, 17)
        Me.lblLDOLevelSelection.TabIndex = 98
        Me.lblLDOLevelSelection.Text = "Select Value:"
        '
        'lblLDOLevel
        '
        Me.lblLDOLevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblLDOLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLDOLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDOLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLDOLevel.Location = New System.Drawing.Point(8, 14)
        Me.lblLDOLevel.Name = "lblLDOLevel"
        Me.lblLDOLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLDOLevel.Size = New System.Drawing.Size(97, 17)
        Me.lblLDOLevel.TabIndex = 96
        Me.lblLDOLevel.Text = "Select LDO:"
        '
        'frmLDOControl
        '
        Me.frmLDOControl.BackColor = System.Drawing.SystemColors.Control
        Me.frmLDOControl.Controls.Add(Me.optLDOControlOff)
        Me.frmLDOControl.Controls.Add(Me.optLDOControlOn)
        Me.frmLDOControl.Controls.Add(Me.comboLDOControl)
        Me.frmLDOControl.Controls.Add(Me.cmdLDOControl)
        Me.frmLDOControl.Controls.Add(Me.lblLDOControlSelection)
        Me.frmLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLDOControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLDOControl.Location = New System.Drawing.Point(280, 320)
        Me.frmLDOControl.Name = "frmLDOControl"
        Me.frmLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLDOControl.Size = New System.Drawing.Size(184, 121)
        Me.frmLDOControl.TabIndex = 94
        Me.frmLDOControl.TabStop = False
        Me.frmLDOControl.Text = "LDO_CONTROL"
        '
        'optLDOControlOff
        '
        Me.optLDOControlOff.BackColor = System.Drawing.SystemColors.Control
        Me.optLDOControlOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLDOControlOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLDOControlOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLDOControlOff.Location = New System.Drawing.Point(32, 69)
        Me.optLDOControlOff.Name = "optLDOControlOff"
        Me.optLDOControlOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLDOControlOff.Size = New System.Drawing.Size(41, 17)
        Me.optLDOControlOff.TabIndex = 92
        Me.optLDOControlOff.TabStop = True
        Me.optLDOControlOff.Text = "Off"
        Me.optLDOControlOff.UseVisualStyleBackColor = False
        '
        'optLDOControlOn
        '
        Me.optLDOControlOn.BackColor = System.Drawing.SystemColors.Control
        Me.optLDOControlOn.Checked = True
        Me.optLDOControlOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLDOControlOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLDOControlOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLDOControlOn.Location = New System.Drawing.Point(32, 53)
        Me.optLDOControlOn.Name = "optLDOControlOn"
        Me.optLDOControlOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLDOControlOn.Size = New System.Drawing.Size(41, 17)
        Me.optLDOControlOn.TabIndex = 91
        Me.optLDOControlOn.TabStop = True
        Me.optLDOControlOn.Text = "On"
        Me.optLDOControlOn.UseVisualStyleBackColor = False
        '
        'comboLDOControl
        '
        Me.comboLDOControl.BackColor = System.Drawing.SystemColors.Window
        Me.comboLDOControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLDOControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLDOControl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLDOControl.Items.AddRange(New Object() {"00 - MSMC_LDO", "01 - MSMC_SLP_LDO", "02 - MSMP_LDO", "03 - MSMA_LDO", "04 - BLUET_LDO", "05 - SYNT_LDO", "06 - RFRX_LDO", "07 - RFTX_LDO", "08 - TCXO_LDO", "00 - PM_VREG_MSMA_ID", "01 - PM_VREG_MSMP_ID", "02 - PM_VREG_MSME_ID", "03 - PM_VREG_MSMC1_ID", "09 - PM_VREG_TCXO_ID", "0A - PM_VREG_PA_ID", "0B - PM_VREG_RFTX_ID", "0C - PM_VREG_RFRX1_ID", "0D - PM_VREG_RFRX2_ID", "0E - PM_VREG_SYNT_ID", "0F - PM_VREG_WLAN_ID", "10 - PM_VREG_USB_ID", "11 - PM_VREG_BOOST_ID", "12 - PM_VREG_MMC_ID", "13 - PM_VREG_RUIM_ID"})
        Me.comboLDOControl.Location = New System.Drawing.Point(8, 29)
        Me.comboLDOControl.Name = "comboLDOControl"
        Me.comboLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLDOControl.Size = New System.Drawing.Size(171, 21)
        Me.comboLDOControl.TabIndex = 89
        '
        'cmdLDOControl
        '
        Me.cmdLDOControl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLDOControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLDOControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLDOControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLDOControl.Location = New System.Drawing.Point(24, 93)
        Me.cmdLDOControl.Name = "cmdLDOControl"
        Me.cmdLDOControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLDOControl.Size = New System.Drawing.Size(57, 19)
        Me.cmdLDOControl.TabIndex = 88
        Me.cmdLDOControl.Text = "Execute"
        Me.cmdLDOControl.UseVisualStyleBackColor = False
        '
        'lblLDOControlSelection
        '
        Me.lblLDOControlSelection.BackColor = System.Drawing.SystemColors.Control
        Me.lblLDOControlSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLDOControlSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDOControlSelection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLDOControlSelection.Location = New System.Drawing.Point(8, 13)
        Me.lblLDOControlSelection.Name = "lblLDOControlSelection"
        Me.lblLDOControlSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLDOControlSelection.Size = New System.Drawing.Size(97, 17)
        Me.lblLDOControlSelection.TabIndex = 90
        Me.lblLDOControlSelection.Text = "Select LDO:"
        '
        'GroupBoxWR_OTP
        '
        Me.GroupBoxWR_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWR_OTP.Controls.Add(Me.ButtonWR_OTP)
        Me.GroupBoxWR_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWR_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWR_OTP.Location = New System.Drawing.Point(201, 128)
        Me.GroupBoxWR_OTP.Name = "GroupBoxWR_OTP"
        Me.GroupBoxWR_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWR_OTP.Size = New System.Drawing.Size(80, 40)
        Me.GroupBoxWR_OTP.TabIndex = 111
        Me.GroupBoxWR_OTP.TabStop = False
        Me.GroupBoxWR_OTP.Text = "WR_OTP"
        '
        'ButtonWR_OTP
        '
        Me.ButtonWR_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWR_OTP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWR_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWR_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWR_OTP.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWR_OTP.Name = "ButtonWR_OTP"
        Me.ButtonWR_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWR_OTP.Size = New System.Drawing.Size(64, 19)
        Me.ButtonWR_OTP.TabIndex = 15
        Me.ButtonWR_OTP.Text = "Execute"
        Me.ButtonWR_OTP.UseVisualStyleBackColor = False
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
        Me.GroupBoxGET_DISPLAY.Location = New System.Drawing.Point(520, 8)
        Me.GroupBoxGET_DISPLAY.Name = "GroupBoxGET_DISPLAY"
        Me.GroupBoxGET_DISPLAY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGET_DISPLAY.Size = New System.Drawing.Size(204, 104)
        Me.GroupBoxGET_DISPLAY.TabIndex = 112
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
        Me.TextBoxGET_DISPLAYFilePath.Size = New System.Drawing.Size(130, 20)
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
        Me.ButtonGET_DISPLAY.Location = New System.Drawing.Point(135, 37)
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
        'GroupBoxProgESNBasedMin
        '
        Me.GroupBoxProgESNBasedMin.Controls.Add(Me.ButtonProgMEIDBasedMin)
        Me.GroupBoxProgESNBasedMin.Controls.Add(Me.ButtonProgESNBasedMin)
        Me.GroupBoxProgESNBasedMin.Location = New System.Drawing.Point(8, 216)
        Me.GroupBoxProgESNBasedMin.Name = "GroupBoxProgESNBasedMin"
        Me.GroupBoxProgESNBasedMin.Size = New System.Drawing.Size(182, 48)
        Me.GroupBoxProgESNBasedMin.TabIndex = 113
        Me.GroupBoxProgESNBasedMin.TabStop = False
        Me.GroupBoxProgESNBasedMin.Text = "Program ESN/MEID Based MIN"
        '
        'ButtonProgMEIDBasedMin
        '
        Me.ButtonProgMEIDBasedMin.Location = New System.Drawing.Point(104, 18)
        Me.ButtonProgMEIDBasedMin.Name = "ButtonProgMEIDBasedMin"
        Me.ButtonProgMEIDBasedMin.Size = New System.Drawing.Size(64, 23)
        Me.ButtonProgMEIDBasedMin.TabIndex = 0
        Me.ButtonProgMEIDBasedMin.Text = "MEID"
        '
        'ButtonProgESNBasedMin
        '
        Me.ButtonProgESNBasedMin.Location = New System.Drawing.Point(22, 18)
        Me.ButtonProgESNBasedMin.Name = "ButtonProgESNBasedMin"
        Me.ButtonProgESNBasedMin.Size = New System.Drawing.Size(64, 23)
        Me.ButtonProgESNBasedMin.TabIndex = 0
        Me.ButtonProgESNBasedMin.Text = "ESN"
        '
        'GroupBoxGetAlertState
        '
        Me.GroupBoxGetAlertState.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGetAlertState.Controls.Add(Me.TextBoxGetAlertStateResults)
        Me.GroupBoxGetAlertState.Controls.Add(Me.ButtonGetAlertState)
        Me.GroupBoxGetAlertState.Controls.Add(Me.ComboBoxGetAlertState)
        Me.GroupBoxGetAlertState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGetAlertState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGetAlertState.Location = New System.Drawing.Point(288, 230)
        Me.GroupBoxGetAlertState.Name = "GroupBoxGetAlertState"
        Me.GroupBoxGetAlertState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGetAlertState.Size = New System.Drawing.Size(168, 88)
        Me.GroupBoxGetAlertState.TabIndex = 114
        Me.GroupBoxGetAlertState.TabStop = False
        Me.GroupBoxGetAlertState.Text = "GET_ALERT_STATE"
        '
        'TextBoxGetAlertStateResults
        '
        Me.TextBoxGetAlertStateResults.Location = New System.Drawing.Point(8, 64)
        Me.TextBoxGetAlertStateResults.Name = "TextBoxGetAlertStateResults"
        Me.TextBoxGetAlertStateResults.Size = New System.Drawing.Size(152, 18)
        Me.TextBoxGetAlertStateResults.TabIndex = 96
        '
        'ButtonGetAlertState
        '
        Me.ButtonGetAlertState.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetAlertState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetAlertState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetAlertState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetAlertState.Location = New System.Drawing.Point(56, 40)
        Me.ButtonGetAlertState.Name = "ButtonGetAlertState"
        Me.ButtonGetAlertState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetAlertState.Size = New System.Drawing.Size(57, 19)
        Me.ButtonGetAlertState.TabIndex = 95
        Me.ButtonGetAlertState.Text = "Execute"
        Me.ButtonGetAlertState.UseVisualStyleBackColor = False
        '
        'ComboBoxGetAlertState
        '
        Me.ComboBoxGetAlertState.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxGetAlertState.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxGetAlertState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetAlertState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGetAlertState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxGetAlertState.Items.AddRange(New Object() {"00 - Incoming Call", "01 - Unread Voicemail Count", "02 - Unread SMS Count"})
        Me.ComboBoxGetAlertState.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxGetAlertState.Name = "ComboBoxGetAlertState"
        Me.ComboBoxGetAlertState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxGetAlertState.Size = New System.Drawing.Size(155, 21)
        Me.ComboBoxGetAlertState.TabIndex = 94
        '
        'GroupBoxTouchSensor
        '
        Me.GroupBoxTouchSensor.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTouchSensor.Controls.Add(Me.ButtonTouchSensorDisable)
        Me.GroupBoxTouchSensor.Controls.Add(Me.ButtonTouchSensorEnable)
        Me.GroupBoxTouchSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTouchSensor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTouchSensor.Location = New System.Drawing.Point(201, 170)
        Me.GroupBoxTouchSensor.Name = "GroupBoxTouchSensor"
        Me.GroupBoxTouchSensor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTouchSensor.Size = New System.Drawing.Size(88, 54)
        Me.GroupBoxTouchSensor.TabIndex = 115
        Me.GroupBoxTouchSensor.TabStop = False
        Me.GroupBoxTouchSensor.Text = "Touch Sensor"
        '
        'ButtonTouchSensorDisable
        '
        Me.ButtonTouchSensorDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTouchSensorDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTouchSensorDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTouchSensorDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTouchSensorDisable.Location = New System.Drawing.Point(8, 32)
        Me.ButtonTouchSensorDisable.Name = "ButtonTouchSensorDisable"
        Me.ButtonTouchSensorDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTouchSensorDisable.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTouchSensorDisable.TabIndex = 16
        Me.ButtonTouchSensorDisable.Text = "Disable"
        Me.ButtonTouchSensorDisable.UseVisualStyleBackColor = False
        '
        'ButtonTouchSensorEnable
        '
        Me.ButtonTouchSensorEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTouchSensorEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTouchSensorEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTouchSensorEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTouchSensorEnable.Location = New System.Drawing.Point(8, 14)
        Me.ButtonTouchSensorEnable.Name = "ButtonTouchSensorEnable"
        Me.ButtonTouchSensorEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTouchSensorEnable.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTouchSensorEnable.TabIndex = 15
        Me.ButtonTouchSensorEnable.Text = "Enable"
        Me.ButtonTouchSensorEnable.UseVisualStyleBackColor = False
        '
        'GroupBoxIMAGE_INFO
        '
        Me.GroupBoxIMAGE_INFO.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxIMAGE_INFO.Controls.Add(Me.ButtonImageInfoCheck)
        Me.GroupBoxIMAGE_INFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxIMAGE_INFO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxIMAGE_INFO.Location = New System.Drawing.Point(297, 121)
        Me.GroupBoxIMAGE_INFO.Name = "GroupBoxIMAGE_INFO"
        Me.GroupBoxIMAGE_INFO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxIMAGE_INFO.Size = New System.Drawing.Size(88, 40)
        Me.GroupBoxIMAGE_INFO.TabIndex = 116
        Me.GroupBoxIMAGE_INFO.TabStop = False
        Me.GroupBoxIMAGE_INFO.Text = "IMAGE_INFO"
        '
        'ButtonImageInfoCheck
        '
        Me.ButtonImageInfoCheck.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonImageInfoCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonImageInfoCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonImageInfoCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonImageInfoCheck.Location = New System.Drawing.Point(8, 16)
        Me.ButtonImageInfoCheck.Name = "ButtonImageInfoCheck"
        Me.ButtonImageInfoCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonImageInfoCheck.Size = New System.Drawing.Size(64, 19)
        Me.ButtonImageInfoCheck.TabIndex = 15
        Me.ButtonImageInfoCheck.Text = "Check"
        Me.ButtonImageInfoCheck.UseVisualStyleBackColor = False
        '
        'GroupBoxRDWR_REG
        '
        Me.GroupBoxRDWR_REG.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGRegistryHandle)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGData)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGData)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGKey)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGKey)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGPath)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGPath)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGDataType)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGSubAction)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ButtonRDWR_REG)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGAction)
        Me.GroupBoxRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REG.Location = New System.Drawing.Point(640, 256)
        Me.GroupBoxRDWR_REG.Name = "GroupBoxRDWR_REG"
        Me.GroupBoxRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REG.Size = New System.Drawing.Size(240, 216)
        Me.GroupBoxRDWR_REG.TabIndex = 117
        Me.GroupBoxRDWR_REG.TabStop = False
        Me.GroupBoxRDWR_REG.Text = "RDWR_REG"
        '
        'ComboBoxRDWR_REGRegistryHandle
        '
        Me.ComboBoxRDWR_REGRegistryHandle.Items.AddRange(New Object() {"00 - HKEY_CLASSES_ROOT", "01 - HKEY_CURRENT_USER", "02 - HKEY_LOCAL_MACHINE", "03 - HKEY_USERS"})
        Me.ComboBoxRDWR_REGRegistryHandle.Location = New System.Drawing.Point(16, 80)
        Me.ComboBoxRDWR_REGRegistryHandle.Name = "ComboBoxRDWR_REGRegistryHandle"
        Me.ComboBoxRDWR_REGRegistryHandle.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxRDWR_REGRegistryHandle.TabIndex = 91
        Me.ComboBoxRDWR_REGRegistryHandle.Text = "Select Registry Handle"
        '
        'TextBoxRDWR_REGData
        '
        Me.TextBoxRDWR_REGData.AcceptsReturn = True
        Me.TextBoxRDWR_REGData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGData.Enabled = False
        Me.TextBoxRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGData.Location = New System.Drawing.Point(64, 184)
        Me.TextBoxRDWR_REGData.MaxLength = 0
        Me.TextBoxRDWR_REGData.Name = "TextBoxRDWR_REGData"
        Me.TextBoxRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGData.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGData.TabIndex = 89
        '
        'LabelRDWR_REGData
        '
        Me.LabelRDWR_REGData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGData.Location = New System.Drawing.Point(16, 176)
        Me.LabelRDWR_REGData.Name = "LabelRDWR_REGData"
        Me.LabelRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGData.Size = New System.Drawing.Size(40, 32)
        Me.LabelRDWR_REGData.TabIndex = 90
        Me.LabelRDWR_REGData.Text = "Data:"
        Me.LabelRDWR_REGData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxRDWR_REGKey
        '
        Me.TextBoxRDWR_REGKey.AcceptsReturn = True
        Me.TextBoxRDWR_REGKey.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGKey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGKey.Location = New System.Drawing.Point(64, 160)
        Me.TextBoxRDWR_REGKey.MaxLength = 0
        Me.TextBoxRDWR_REGKey.Name = "TextBoxRDWR_REGKey"
        Me.TextBoxRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGKey.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGKey.TabIndex = 87
        Me.TextBoxRDWR_REGKey.Text = "REG_NAME"
        '
        'LabelRDWR_REGKey
        '
        Me.LabelRDWR_REGKey.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGKey.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGKey.Location = New System.Drawing.Point(16, 160)
        Me.LabelRDWR_REGKey.Name = "LabelRDWR_REGKey"
        Me.LabelRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGKey.Size = New System.Drawing.Size(40, 16)
        Me.LabelRDWR_REGKey.TabIndex = 88
        Me.LabelRDWR_REGKey.Text = "Key:"
        Me.LabelRDWR_REGKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxRDWR_REGPath
        '
        Me.TextBoxRDWR_REGPath.AcceptsReturn = True
        Me.TextBoxRDWR_REGPath.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGPath.Location = New System.Drawing.Point(64, 136)
        Me.TextBoxRDWR_REGPath.MaxLength = 0
        Me.TextBoxRDWR_REGPath.Name = "TextBoxRDWR_REGPath"
        Me.TextBoxRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGPath.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGPath.TabIndex = 85
        Me.TextBoxRDWR_REGPath.Text = "\SOFTWARE\Config\General"
        '
        'LabelRDWR_REGPath
        '
        Me.LabelRDWR_REGPath.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGPath.Location = New System.Drawing.Point(16, 136)
        Me.LabelRDWR_REGPath.Name = "LabelRDWR_REGPath"
        Me.LabelRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGPath.Size = New System.Drawing.Size(40, 16)
        Me.LabelRDWR_REGPath.TabIndex = 86
        Me.LabelRDWR_REGPath.Text = "Path:"
        Me.LabelRDWR_REGPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxRDWR_REGDataType
        '
        Me.ComboBoxRDWR_REGDataType.Enabled = False
        Me.ComboBoxRDWR_REGDataType.Items.AddRange(New Object() {"00 - REG_BINARY", "01 - REG_DWORD", "02 - REG_DWORD_LITTLE_ENDIAN", "03 - REG_DWORD_BIG_ENDIAN", "04 - REG_EXPAND_SIZ", "05 - REG_LINK", "06 - REG_MULTI_SZ", "07 - REG_NONE", "08 - REG_RESOURCE_LIST", "09 - REG_SZ"})
        Me.ComboBoxRDWR_REGDataType.Location = New System.Drawing.Point(16, 104)
        Me.ComboBoxRDWR_REGDataType.Name = "ComboBoxRDWR_REGDataType"
        Me.ComboBoxRDWR_REGDataType.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxRDWR_REGDataType.TabIndex = 84
        Me.ComboBoxRDWR_REGDataType.Text = "Select Data Type"
        '
        'GroupBoxRDWR_REGSubAction
        '
        Me.GroupBoxRDWR_REGSubAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionExisting)
        Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionNew)
        Me.GroupBoxRDWR_REGSubAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REGSubAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REGSubAction.Location = New System.Drawing.Point(72, 16)
        Me.GroupBoxRDWR_REGSubAction.Name = "GroupBoxRDWR_REGSubAction"
        Me.GroupBoxRDWR_REGSubAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REGSubAction.Size = New System.Drawing.Size(80, 57)
        Me.GroupBoxRDWR_REGSubAction.TabIndex = 83
        Me.GroupBoxRDWR_REGSubAction.TabStop = False
        Me.GroupBoxRDWR_REGSubAction.Text = "Sub Action"
        '
        'RadioButtonRDWR_REGSubActionExisting
        '
        Me.RadioButtonRDWR_REGSubActionExisting.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGSubActionExisting.Checked = True
        Me.RadioButtonRDWR_REGSubActionExisting.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGSubActionExisting.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGSubActionExisting.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGSubActionExisting.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_REGSubActionExisting.Name = "RadioButtonRDWR_REGSubActionExisting"
        Me.RadioButtonRDWR_REGSubActionExisting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGSubActionExisting.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonRDWR_REGSubActionExisting.TabIndex = 85
        Me.RadioButtonRDWR_REGSubActionExisting.TabStop = True
        Me.RadioButtonRDWR_REGSubActionExisting.Text = "Existing"
        Me.RadioButtonRDWR_REGSubActionExisting.UseVisualStyleBackColor = False
        '
        'RadioButtonRDWR_REGSubActionNew
        '
        Me.RadioButtonRDWR_REGSubActionNew.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGSubActionNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGSubActionNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGSubActionNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGSubActionNew.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_REGSubActionNew.Name = "RadioButtonRDWR_REGSubActionNew"
        Me.RadioButtonRDWR_REGSubActionNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGSubActionNew.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonRDWR_REGSubActionNew.TabIndex = 84
        Me.RadioButtonRDWR_REGSubActionNew.Text = "New"
        Me.RadioButtonRDWR_REGSubActionNew.UseVisualStyleBackColor = False
        '
        'ButtonRDWR_REG
        '
        Me.ButtonRDWR_REG.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRDWR_REG.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRDWR_REG.Location = New System.Drawing.Point(160, 24)
        Me.ButtonRDWR_REG.Name = "ButtonRDWR_REG"
        Me.ButtonRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRDWR_REG.Size = New System.Drawing.Size(57, 19)
        Me.ButtonRDWR_REG.TabIndex = 79
        Me.ButtonRDWR_REG.Text = "Execute"
        Me.ButtonRDWR_REG.UseVisualStyleBackColor = False
        '
        'GroupBoxRDWR_REGAction
        '
        Me.GroupBoxRDWR_REGAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionWrite)
        Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionRead)
        Me.GroupBoxRDWR_REGAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REGAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REGAction.Location = New System.Drawing.Point(8, 16)
        Me.GroupBoxRDWR_REGAction.Name = "GroupBoxRDWR_REGAction"
        Me.GroupBoxRDWR_REGAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REGAction.Size = New System.Drawing.Size(64, 57)
        Me.GroupBoxRDWR_REGAction.TabIndex = 76
        Me.GroupBoxRDWR_REGAction.TabStop = False
        Me.GroupBoxRDWR_REGAction.Text = "Action"
        '
        'RadioButtonRDWR_REGActionWrite
        '
        Me.RadioButtonRDWR_REGActionWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGActionWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGActionWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGActionWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGActionWrite.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_REGActionWrite.Name = "RadioButtonRDWR_REGActionWrite"
        Me.RadioButtonRDWR_REGActionWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGActionWrite.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonRDWR_REGActionWrite.TabIndex = 78
        Me.RadioButtonRDWR_REGActionWrite.TabStop = True
        Me.RadioButtonRDWR_REGActionWrite.Text = "Write"
        Me.RadioButtonRDWR_REGActionWrite.UseVisualStyleBackColor = False
        '
        'RadioButtonRDWR_REGActionRead
        '
        Me.RadioButtonRDWR_REGActionRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGActionRead.Checked = True
        Me.RadioButtonRDWR_REGActionRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGActionRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGActionRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGActionRead.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_REGActionRead.Name = "RadioButtonRDWR_REGActionRead"
        Me.RadioButtonRDWR_REGActionRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGActionRead.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonRDWR_REGActionRead.TabIndex = 77
        Me.RadioButtonRDWR_REGActionRead.TabStop = True
        Me.RadioButtonRDWR_REGActionRead.Text = "Read"
        Me.RadioButtonRDWR_REGActionRead.UseVisualStyleBackColor = False
        '
        'GroupBoxMOD
        '
        Me.GroupBoxMOD.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMOD.Controls.Add(Me.ButtonMOD)
        Me.GroupBoxMOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMOD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMOD.Location = New System.Drawing.Point(192, 224)
        Me.GroupBoxMOD.Name = "GroupBoxMOD"
        Me.GroupBoxMOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMOD.Size = New System.Drawing.Size(88, 40)
        Me.GroupBoxMOD.TabIndex = 118
        Me.GroupBoxMOD.TabStop = False
        Me.GroupBoxMOD.Text = "MOD"
        '
        'ButtonMOD
        '
        Me.ButtonMOD.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMOD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMOD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMOD.Location = New System.Drawing.Point(8, 16)
        Me.ButtonMOD.Name = "ButtonMOD"
        Me.ButtonMOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMOD.Size = New System.Drawing.Size(64, 21)
        Me.ButtonMOD.TabIndex = 15
        Me.ButtonMOD.Text = "Check"
        Me.ButtonMOD.UseVisualStyleBackColor = False
        '
        'frmMSG_INJ
        '
        Me.frmMSG_INJ.BackColor = System.Drawing.SystemColors.Control
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJResponse)
        Me.frmMSG_INJ.Controls.Add(Me.cmdMSG_INJ)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJData)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJReplyPort)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJDestPort)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJType)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJResponse)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJMesgData)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJReplyPort)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJDestPort)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJType)
        Me.frmMSG_INJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMSG_INJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMSG_INJ.Location = New System.Drawing.Point(635, 144)
        Me.frmMSG_INJ.Name = "frmMSG_INJ"
        Me.frmMSG_INJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMSG_INJ.Size = New System.Drawing.Size(265, 113)
        Me.frmMSG_INJ.TabIndex = 119
        Me.frmMSG_INJ.TabStop = False
        Me.frmMSG_INJ.Text = "MSG_INJ"
        '
        'txtMSG_INJResponse
        '
        Me.txtMSG_INJResponse.AcceptsReturn = True
        Me.txtMSG_INJResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJResponse.Location = New System.Drawing.Point(232, 48)
        Me.txtMSG_INJResponse.MaxLength = 0
        Me.txtMSG_INJResponse.Name = "txtMSG_INJResponse"
        Me.txtMSG_INJResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJResponse.Size = New System.Drawing.Size(25, 20)
        Me.txtMSG_INJResponse.TabIndex = 62
        '
        'cmdMSG_INJ
        '
        Me.cmdMSG_INJ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMSG_INJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMSG_INJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMSG_INJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMSG_INJ.Location = New System.Drawing.Point(200, 16)
        Me.cmdMSG_INJ.Name = "cmdMSG_INJ"
        Me.cmdMSG_INJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMSG_INJ.Size = New System.Drawing.Size(57, 19)
        Me.cmdMSG_INJ.TabIndex = 61
        Me.cmdMSG_INJ.Text = "Execute"
        Me.cmdMSG_INJ.UseVisualStyleBackColor = False
        '
        'txtMSG_INJData
        '
        Me.txtMSG_INJData.AcceptsReturn = True
        Me.txtMSG_INJData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJData.Location = New System.Drawing.Point(112, 88)
        Me.txtMSG_INJData.MaxLength = 0
        Me.txtMSG_INJData.Name = "txtMSG_INJData"
        Me.txtMSG_INJData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJData.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJData.TabIndex = 59
        '
        'txtMSG_INJReplyPort
        '
        Me.txtMSG_INJReplyPort.AcceptsReturn = True
        Me.txtMSG_INJReplyPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJReplyPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJReplyPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJReplyPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJReplyPort.Location = New System.Drawing.Point(112, 64)
        Me.txtMSG_INJReplyPort.MaxLength = 0
        Me.txtMSG_INJReplyPort.Name = "txtMSG_INJReplyPort"
        Me.txtMSG_INJReplyPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJReplyPort.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJReplyPort.TabIndex = 57
        '
        'txtMSG_INJDestPort
        '
        Me.txtMSG_INJDestPort.AcceptsReturn = True
        Me.txtMSG_INJDestPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJDestPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJDestPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJDestPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJDestPort.Location = New System.Drawing.Point(112, 40)
        Me.txtMSG_INJDestPort.MaxLength = 0
        Me.txtMSG_INJDestPort.Name = "txtMSG_INJDestPort"
        Me.txtMSG_INJDestPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJDestPort.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJDestPort.TabIndex = 55
        '
        'txtMSG_INJType
        '
        Me.txtMSG_INJType.AcceptsReturn = True
        Me.txtMSG_INJType.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJType.Location = New System.Drawing.Point(112, 16)
        Me.txtMSG_INJType.MaxLength = 8
        Me.txtMSG_INJType.Name = "txtMSG_INJType"
        Me.txtMSG_INJType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJType.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJType.TabIndex = 53
        Me.txtMSG_INJType.Text = "00000000"
        '
        'lblMSG_INJResponse
        '
        Me.lblMSG_INJResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJResponse.Location = New System.Drawing.Point(160, 48)
        Me.lblMSG_INJResponse.Name = "lblMSG_INJResponse"
        Me.lblMSG_INJResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJResponse.Size = New System.Drawing.Size(65, 17)
        Me.lblMSG_INJResponse.TabIndex = 63
        Me.lblMSG_INJResponse.Text = "Status"
        Me.lblMSG_INJResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMSG_INJMesgData
        '
        Me.lblMSG_INJMesgData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJMesgData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJMesgData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJMesgData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJMesgData.Location = New System.Drawing.Point(8, 88)
        Me.lblMSG_INJMesgData.Name = "lblMSG_INJMesgData"
        Me.lblMSG_INJMesgData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJMesgData.Size = New System.Drawing.Size(105, 17)
        Me.lblMSG_INJMesgData.TabIndex = 60
        Me.lblMSG_INJMesgData.Text = "Message Data (Hex)"
        '
        'lblMSG_INJReplyPort
        '
        Me.lblMSG_INJReplyPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJReplyPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJReplyPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJReplyPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJReplyPort.Location = New System.Drawing.Point(8, 64)
        Me.lblMSG_INJReplyPort.Name = "lblMSG_INJReplyPort"
        Me.lblMSG_INJReplyPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJReplyPort.Size = New System.Drawing.Size(89, 17)
        Me.lblMSG_INJReplyPort.TabIndex = 58
        Me.lblMSG_INJReplyPort.Text = "Reply Port (ASCII)"
        '
        'lblMSG_INJDestPort
        '
        Me.lblMSG_INJDestPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJDestPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJDestPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJDestPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJDestPort.Location = New System.Drawing.Point(8, 40)
        Me.lblMSG_INJDestPort.Name = "lblMSG_INJDestPort"
        Me.lblMSG_INJDestPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJDestPort.Size = New System.Drawing.Size(89, 17)
        Me.lblMSG_INJDestPort.TabIndex = 56
        Me.lblMSG_INJDestPort.Text = "Dest. Port (ASCII)"
        '
        'lblMSG_INJType
        '
        Me.lblMSG_INJType.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJType.Location = New System.Drawing.Point(8, 16)
        Me.lblMSG_INJType.Name = "lblMSG_INJType"
        Me.lblMSG_INJType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJType.Size = New System.Drawing.Size(81, 17)
        Me.lblMSG_INJType.TabIndex = 54
        Me.lblMSG_INJType.Text = "Message Type"
        '
        'GroupBoxUSBENUM
        '
        Me.GroupBoxUSBENUM.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxUSBENUM.Controls.Add(Me.ButtonUSBENUMGet)
        Me.GroupBoxUSBENUM.Controls.Add(Me.ButtonUSBENUMBoth)
        Me.GroupBoxUSBENUM.Controls.Add(Me.ButtonUSBENUMForceFS)
        Me.GroupBoxUSBENUM.Controls.Add(Me.ButtonUSBENUMP2KHS)
        Me.GroupBoxUSBENUM.Controls.Add(Me.ButtonUSBENUMNormal)
        Me.GroupBoxUSBENUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxUSBENUM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxUSBENUM.Location = New System.Drawing.Point(458, 268)
        Me.GroupBoxUSBENUM.Name = "GroupBoxUSBENUM"
        Me.GroupBoxUSBENUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxUSBENUM.Size = New System.Drawing.Size(181, 52)
        Me.GroupBoxUSBENUM.TabIndex = 121
        Me.GroupBoxUSBENUM.TabStop = False
        Me.GroupBoxUSBENUM.Text = "USB ENUM"
        '
        'ButtonUSBENUMGet
        '
        Me.ButtonUSBENUMGet.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUSBENUMGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonUSBENUMGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUSBENUMGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonUSBENUMGet.Location = New System.Drawing.Point(142, 18)
        Me.ButtonUSBENUMGet.Name = "ButtonUSBENUMGet"
        Me.ButtonUSBENUMGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonUSBENUMGet.Size = New System.Drawing.Size(32, 19)
        Me.ButtonUSBENUMGet.TabIndex = 19
        Me.ButtonUSBENUMGet.Text = "Get"
        Me.ButtonUSBENUMGet.UseVisualStyleBackColor = False
        '
        'ButtonUSBENUMBoth
        '
        Me.ButtonUSBENUMBoth.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUSBENUMBoth.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonUSBENUMBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUSBENUMBoth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonUSBENUMBoth.Location = New System.Drawing.Point(72, 30)
        Me.ButtonUSBENUMBoth.Name = "ButtonUSBENUMBoth"
        Me.ButtonUSBENUMBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonUSBENUMBoth.Size = New System.Drawing.Size(64, 19)
        Me.ButtonUSBENUMBoth.TabIndex = 18
        Me.ButtonUSBENUMBoth.Text = "Both"
        Me.ButtonUSBENUMBoth.UseVisualStyleBackColor = False
        '
        'ButtonUSBENUMForceFS
        '
        Me.ButtonUSBENUMForceFS.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUSBENUMForceFS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonUSBENUMForceFS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUSBENUMForceFS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonUSBENUMForceFS.Location = New System.Drawing.Point(72, 12)
        Me.ButtonUSBENUMForceFS.Name = "ButtonUSBENUMForceFS"
        Me.ButtonUSBENUMForceFS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonUSBENUMForceFS.Size = New System.Drawing.Size(64, 19)
        Me.ButtonUSBENUMForceFS.TabIndex = 17
        Me.ButtonUSBENUMForceFS.Text = "Force FS"
        Me.ButtonUSBENUMForceFS.UseVisualStyleBackColor = False
        '
        'ButtonUSBENUMP2KHS
        '
        Me.ButtonUSBENUMP2KHS.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUSBENUMP2KHS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonUSBENUMP2KHS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUSBENUMP2KHS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonUSBENUMP2KHS.Location = New System.Drawing.Point(6, 30)
        Me.ButtonUSBENUMP2KHS.Name = "ButtonUSBENUMP2KHS"
        Me.ButtonUSBENUMP2KHS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonUSBENUMP2KHS.Size = New System.Drawing.Size(64, 19)
        Me.ButtonUSBENUMP2KHS.TabIndex = 16
        Me.ButtonUSBENUMP2KHS.Text = "P2K HS"
        Me.ButtonUSBENUMP2KHS.UseVisualStyleBackColor = False
        '
        'ButtonUSBENUMNormal
        '
        Me.ButtonUSBENUMNormal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUSBENUMNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonUSBENUMNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUSBENUMNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonUSBENUMNormal.Location = New System.Drawing.Point(6, 12)
        Me.ButtonUSBENUMNormal.Name = "ButtonUSBENUMNormal"
        Me.ButtonUSBENUMNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonUSBENUMNormal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonUSBENUMNormal.TabIndex = 15
        Me.ButtonUSBENUMNormal.Text = "Normal"
        Me.ButtonUSBENUMNormal.UseVisualStyleBackColor = False
        '
        'GroupBoxVERIFY_EFUSE
        '
        Me.GroupBoxVERIFY_EFUSE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEProgEfuse)
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEReady2Prog)
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEReady2Ship)
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEPartSecure)
        Me.GroupBoxVERIFY_EFUSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVERIFY_EFUSE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxVERIFY_EFUSE.Location = New System.Drawing.Point(387, 117)
        Me.GroupBoxVERIFY_EFUSE.Name = "GroupBoxVERIFY_EFUSE"
        Me.GroupBoxVERIFY_EFUSE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxVERIFY_EFUSE.Size = New System.Drawing.Size(100, 111)
        Me.GroupBoxVERIFY_EFUSE.TabIndex = 161
        Me.GroupBoxVERIFY_EFUSE.TabStop = False
        Me.GroupBoxVERIFY_EFUSE.Text = "VERIFY_EFUSE"
        '
        'ButtonVERIFY_EFUSEProgEfuse
        '
        Me.ButtonVERIFY_EFUSEProgEfuse.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEProgEfuse.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEProgEfuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEProgEfuse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEProgEfuse.Location = New System.Drawing.Point(7, 76)
        Me.ButtonVERIFY_EFUSEProgEfuse.Name = "ButtonVERIFY_EFUSEProgEfuse"
        Me.ButtonVERIFY_EFUSEProgEfuse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEProgEfuse.Size = New System.Drawing.Size(85, 21)
        Me.ButtonVERIFY_EFUSEProgEfuse.TabIndex = 23
        Me.ButtonVERIFY_EFUSEProgEfuse.Text = "Prog Efuse"
        Me.ButtonVERIFY_EFUSEProgEfuse.UseVisualStyleBackColor = False
        '
        'ButtonVERIFY_EFUSEReady2Prog
        '
        Me.ButtonVERIFY_EFUSEReady2Prog.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEReady2Prog.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEReady2Prog.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEReady2Prog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEReady2Prog.Location = New System.Drawing.Point(7, 56)
        Me.ButtonVERIFY_EFUSEReady2Prog.Name = "ButtonVERIFY_EFUSEReady2Prog"
        Me.ButtonVERIFY_EFUSEReady2Prog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEReady2Prog.Size = New System.Drawing.Size(85, 21)
        Me.ButtonVERIFY_EFUSEReady2Prog.TabIndex = 22
        Me.ButtonVERIFY_EFUSEReady2Prog.Text = "Ready 2 Prog?"
        Me.ButtonVERIFY_EFUSEReady2Prog.UseVisualStyleBackColor = False
        '
        'ButtonVERIFY_EFUSEReady2Ship
        '
        Me.ButtonVERIFY_EFUSEReady2Ship.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEReady2Ship.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEReady2Ship.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEReady2Ship.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEReady2Ship.Location = New System.Drawing.Point(7, 36)
        Me.ButtonVERIFY_EFUSEReady2Ship.Name = "ButtonVERIFY_EFUSEReady2Ship"
        Me.ButtonVERIFY_EFUSEReady2Ship.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEReady2Ship.Size = New System.Drawing.Size(85, 21)
        Me.ButtonVERIFY_EFUSEReady2Ship.TabIndex = 21
        Me.ButtonVERIFY_EFUSEReady2Ship.Text = "Ready 2 Ship?"
        Me.ButtonVERIFY_EFUSEReady2Ship.UseVisualStyleBackColor = False
        '
        'ButtonVERIFY_EFUSEPartSecure
        '
        Me.ButtonVERIFY_EFUSEPartSecure.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEPartSecure.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEPartSecure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEPartSecure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEPartSecure.Location = New System.Drawing.Point(7, 16)
        Me.ButtonVERIFY_EFUSEPartSecure.Name = "ButtonVERIFY_EFUSEPartSecure"
        Me.ButtonVERIFY_EFUSEPartSecure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEPartSecure.Size = New System.Drawing.Size(85, 21)
        Me.ButtonVERIFY_EFUSEPartSecure.TabIndex = 20
        Me.ButtonVERIFY_EFUSEPartSecure.Text = "Part Secure?"
        Me.ButtonVERIFY_EFUSEPartSecure.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBGetDemodLockStatus)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBGetSNR)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBGetInbandPower)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBGetPostBER)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBGetPreBER)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBEstimateBER)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBStart)
        Me.GroupBox1.Controls.Add(Me.TextBoxTDMBResponse)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxTDMBFrequency)
        Me.GroupBox1.Controls.Add(Me.ButtonTDMBInit)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(727, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(173, 136)
        Me.GroupBox1.TabIndex = 162
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TDMB"
        '
        'ButtonTDMBInit
        '
        Me.ButtonTDMBInit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBInit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBInit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBInit.Location = New System.Drawing.Point(6, 15)
        Me.ButtonTDMBInit.Name = "ButtonTDMBInit"
        Me.ButtonTDMBInit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBInit.Size = New System.Drawing.Size(51, 19)
        Me.ButtonTDMBInit.TabIndex = 19
        Me.ButtonTDMBInit.Text = "Init"
        Me.ButtonTDMBInit.UseVisualStyleBackColor = False
        '
        'TextBoxTDMBFrequency
        '
        Me.TextBoxTDMBFrequency.AcceptsReturn = True
        Me.TextBoxTDMBFrequency.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTDMBFrequency.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTDMBFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTDMBFrequency.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTDMBFrequency.Location = New System.Drawing.Point(118, 11)
        Me.TextBoxTDMBFrequency.MaxLength = 0
        Me.TextBoxTDMBFrequency.Name = "TextBoxTDMBFrequency"
        Me.TextBoxTDMBFrequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTDMBFrequency.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTDMBFrequency.TabIndex = 22
        Me.TextBoxTDMBFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(48, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(71, 17)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Frequency:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTDMBResponse
        '
        Me.TextBoxTDMBResponse.AcceptsReturn = True
        Me.TextBoxTDMBResponse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTDMBResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTDMBResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTDMBResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTDMBResponse.Location = New System.Drawing.Point(84, 110)
        Me.TextBoxTDMBResponse.MaxLength = 0
        Me.TextBoxTDMBResponse.Name = "TextBoxTDMBResponse"
        Me.TextBoxTDMBResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTDMBResponse.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxTDMBResponse.TabIndex = 24
        Me.TextBoxTDMBResponse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Response:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonTDMBStart
        '
        Me.ButtonTDMBStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBStart.Location = New System.Drawing.Point(6, 33)
        Me.ButtonTDMBStart.Name = "ButtonTDMBStart"
        Me.ButtonTDMBStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBStart.Size = New System.Drawing.Size(51, 19)
        Me.ButtonTDMBStart.TabIndex = 26
        Me.ButtonTDMBStart.Text = "Start"
        Me.ButtonTDMBStart.UseVisualStyleBackColor = False
        '
        'ButtonTDMBEstimateBER
        '
        Me.ButtonTDMBEstimateBER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBEstimateBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBEstimateBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBEstimateBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBEstimateBER.Location = New System.Drawing.Point(6, 51)
        Me.ButtonTDMBEstimateBER.Name = "ButtonTDMBEstimateBER"
        Me.ButtonTDMBEstimateBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBEstimateBER.Size = New System.Drawing.Size(58, 19)
        Me.ButtonTDMBEstimateBER.TabIndex = 27
        Me.ButtonTDMBEstimateBER.Text = "Est. BER"
        Me.ButtonTDMBEstimateBER.UseVisualStyleBackColor = False
        '
        'ButtonTDMBGetInbandPower
        '
        Me.ButtonTDMBGetInbandPower.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBGetInbandPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBGetInbandPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBGetInbandPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBGetInbandPower.Location = New System.Drawing.Point(6, 69)
        Me.ButtonTDMBGetInbandPower.Name = "ButtonTDMBGetInbandPower"
        Me.ButtonTDMBGetInbandPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBGetInbandPower.Size = New System.Drawing.Size(92, 19)
        Me.ButtonTDMBGetInbandPower.TabIndex = 28
        Me.ButtonTDMBGetInbandPower.Text = "Get Inband Pwr"
        Me.ButtonTDMBGetInbandPower.UseVisualStyleBackColor = False
        '
        'ButtonTDMBGetPreBER
        '
        Me.ButtonTDMBGetPreBER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBGetPreBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBGetPreBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBGetPreBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBGetPreBER.Location = New System.Drawing.Point(78, 33)
        Me.ButtonTDMBGetPreBER.Name = "ButtonTDMBGetPreBER"
        Me.ButtonTDMBGetPreBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBGetPreBER.Size = New System.Drawing.Size(92, 19)
        Me.ButtonTDMBGetPreBER.TabIndex = 29
        Me.ButtonTDMBGetPreBER.Text = "Get Pre BER"
        Me.ButtonTDMBGetPreBER.UseVisualStyleBackColor = False
        '
        'ButtonTDMBGetPostBER
        '
        Me.ButtonTDMBGetPostBER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBGetPostBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBGetPostBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBGetPostBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBGetPostBER.Location = New System.Drawing.Point(78, 51)
        Me.ButtonTDMBGetPostBER.Name = "ButtonTDMBGetPostBER"
        Me.ButtonTDMBGetPostBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBGetPostBER.Size = New System.Drawing.Size(92, 19)
        Me.ButtonTDMBGetPostBER.TabIndex = 30
        Me.ButtonTDMBGetPostBER.Text = "Get Post BER"
        Me.ButtonTDMBGetPostBER.UseVisualStyleBackColor = False
        '
        'ButtonTDMBGetSNR
        '
        Me.ButtonTDMBGetSNR.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBGetSNR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBGetSNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBGetSNR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBGetSNR.Location = New System.Drawing.Point(6, 87)
        Me.ButtonTDMBGetSNR.Name = "ButtonTDMBGetSNR"
        Me.ButtonTDMBGetSNR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBGetSNR.Size = New System.Drawing.Size(61, 19)
        Me.ButtonTDMBGetSNR.TabIndex = 31
        Me.ButtonTDMBGetSNR.Text = "Get SNR"
        Me.ButtonTDMBGetSNR.UseVisualStyleBackColor = False
        '
        'ButtonTDMBGetDemodLockStatus
        '
        Me.ButtonTDMBGetDemodLockStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTDMBGetDemodLockStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTDMBGetDemodLockStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTDMBGetDemodLockStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTDMBGetDemodLockStatus.Location = New System.Drawing.Point(72, 87)
        Me.ButtonTDMBGetDemodLockStatus.Name = "ButtonTDMBGetDemodLockStatus"
        Me.ButtonTDMBGetDemodLockStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTDMBGetDemodLockStatus.Size = New System.Drawing.Size(98, 19)
        Me.ButtonTDMBGetDemodLockStatus.TabIndex = 32
        Me.ButtonTDMBGetDemodLockStatus.Text = "Get Demod Lock"
        Me.ButtonTDMBGetDemodLockStatus.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_P2K3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 476)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxVERIFY_EFUSE)
        Me.Controls.Add(Me.GroupBoxUSBENUM)
        Me.Controls.Add(Me.frmMSG_INJ)
        Me.Controls.Add(Me.GroupBoxMOD)
        Me.Controls.Add(Me.GroupBoxRDWR_REG)
        Me.Controls.Add(Me.GroupBoxIMAGE_INFO)
        Me.Controls.Add(Me.GroupBoxTouchSensor)
        Me.Controls.Add(Me.GroupBoxGetAlertState)
        Me.Controls.Add(Me.GroupBoxProgESNBasedMin)
        Me.Controls.Add(Me.GroupBoxGET_DISPLAY)
        Me.Controls.Add(Me.GroupBoxWR_OTP)
        Me.Controls.Add(Me.frmLDOLevel)
        Me.Controls.Add(Me.frmLDOControl)
        Me.Controls.Add(Me.frmGPS_CHECK_AGC)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmGetRxAgc)
        Me.Controls.Add(Me.frmWLAN)
        Me.Controls.Add(Me.frmFMTX)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_P2K3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_P2K3"
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmRawTestCommand.PerformLayout()
        Me.frmFMTX.ResumeLayout(False)
        Me.frmFMTX.PerformLayout()
        Me.frmWLAN.ResumeLayout(False)
        Me.frmWLAN.PerformLayout()
        Me.frmGetRxAgc.ResumeLayout(False)
        Me.frmGetRxAgc.PerformLayout()
        Me.frmPDM.ResumeLayout(False)
        Me.frmTxAGC.ResumeLayout(False)
        Me.frmTxAGC.PerformLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmTRKLo.PerformLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGPS_CHECK_AGC.ResumeLayout(False)
        Me.frmGPS_CHECK_AGC.PerformLayout()
        Me.frmLDOLevel.ResumeLayout(False)
        Me.frmLDOControl.ResumeLayout(False)
        Me.GroupBoxWR_OTP.ResumeLayout(False)
        Me.GroupBoxGET_DISPLAY.ResumeLayout(False)
        Me.GroupBoxGET_DISPLAY.PerformLayout()
        Me.GroupBoxProgESNBasedMin.ResumeLayout(False)
        Me.GroupBoxGetAlertState.ResumeLayout(False)
        Me.GroupBoxGetAlertState.PerformLayout()
        Me.GroupBoxTouchSensor.ResumeLayout(False)
        Me.GroupBoxIMAGE_INFO.ResumeLayout(False)
        Me.GroupBoxRDWR_REG.ResumeLayout(False)
        Me.GroupBoxRDWR_REG.PerformLayout()
        Me.GroupBoxRDWR_REGSubAction.ResumeLayout(False)
        Me.GroupBoxRDWR_REGAction.ResumeLayout(False)
        Me.GroupBoxMOD.ResumeLayout(False)
        Me.frmMSG_INJ.ResumeLayout(False)
        Me.frmMSG_INJ.PerformLayout()
        Me.GroupBoxUSBENUM.ResumeLayout(False)
        Me.GroupBoxVERIFY_EFUSE.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
