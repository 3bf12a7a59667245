Partial Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmEGPM = New System.Windows.Forms.GroupBox
        Me.cmdEGPMDisable = New System.Windows.Forms.Button
        Me.cmdEGPMEnable = New System.Windows.Forms.Button
        Me.LblEGPMStatus = New System.Windows.Forms.Label
        Me.frmTouchScreen = New System.Windows.Forms.GroupBox
        Me.cmdTouchScreenPosition = New System.Windows.Forms.Button
        Me.cmdTouchScreenSetPosition = New System.Windows.Forms.Button
        Me.txtPollTime = New System.Windows.Forms.TextBox
        Me.cmdTouchScreenPollOff = New System.Windows.Forms.Button
        Me.cmdTouchScreenPollOn = New System.Windows.Forms.Button
        Me.txtTouchScreenPositionY = New System.Windows.Forms.TextBox
        Me.optTouchScreenPositionPixel = New System.Windows.Forms.RadioButton
        Me.optTouchScreenPositionRaw = New System.Windows.Forms.RadioButton
        Me.txtTouchScreenPositionX = New System.Windows.Forms.TextBox
        Me.txtTouchScreenPressure = New System.Windows.Forms.TextBox
        Me.cmdTouchScreenPressure = New System.Windows.Forms.Button
        Me.lblPollTime = New System.Windows.Forms.Label
        Me.lblTouchScreenPositionY = New System.Windows.Forms.Label
        Me.lblTouchScreenPositionX = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxOPRTModeMode = New System.Windows.Forms.ComboBox
        Me.ButtonOPRTMode = New System.Windows.Forms.Button
        Me.frmSBSDY_UIM_LCK = New System.Windows.Forms.GroupBox
        Me.txtSBSDYStatus = New System.Windows.Forms.TextBox
        Me.cmdSBSDY_UIM_LCK = New System.Windows.Forms.Button
        Me.ComboSBSDY_UIM_LCK = New System.Windows.Forms.ComboBox
        Me.txtSBSDYData = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblSBSDY_LCK = New System.Windows.Forms.Label
        Me.GroupBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.GroupBox
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable = New System.Windows.Forms.Button
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable = New System.Windows.Forms.Button
        Me.TextBoxAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.TextBox
        Me.LabelAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.Label
        Me.frmAud_SAMP = New System.Windows.Forms.GroupBox
        Me.txtAUD_SAMP = New System.Windows.Forms.TextBox
        Me.TextBoxAUDSAMPSampleTime = New System.Windows.Forms.TextBox
        Me.txtAUD_SAMPSamples = New System.Windows.Forms.TextBox
        Me.cmdAUD_SAMP = New System.Windows.Forms.Button
        Me.frmAUD_SAMPRate = New System.Windows.Forms.GroupBox
        Me.optAUD_SAMPRate16 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPRate8 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblAUD_SAMPData = New System.Windows.Forms.Label
        Me.lblAUD_SAMPSamples = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxBiometricsSwipeTest = New System.Windows.Forms.TextBox
        Me.ButtonBiometricsSwipeTest = New System.Windows.Forms.Button
        Me.ButtonBiometricsSelfTest = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button1ButtonFuelGaugeCapacity = New System.Windows.Forms.Button
        Me.TextBoxFuelGauge = New System.Windows.Forms.TextBox
        Me.Button1ButtonFuelGaugeVoltage = New System.Windows.Forms.Button
        Me.ButtonFuelGaugeCurrent = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBoxTV_OUTOption = New System.Windows.Forms.ComboBox
        Me.ComboBoxTV_OUTAction = New System.Windows.Forms.ComboBox
        Me.ButtonTV_OUT = New System.Windows.Forms.Button
        Me.GroupBoxAP_BP_SW = New System.Windows.Forms.GroupBox
        Me.ButtonAP_BP_SW_AP = New System.Windows.Forms.Button
        Me.ButtonAP_BP_SW_BP = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBoxLGHT_SNSR = New System.Windows.Forms.TextBox
        Me.ButtonLGHT_SNSR = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ButtonAccelAcceleration = New System.Windows.Forms.Button
        Me.ButtonAccelInterruptStatus = New System.Windows.Forms.Button
        Me.ButtonAccelExitTestMode = New System.Windows.Forms.Button
        Me.ButtonAccelSensTestMode = New System.Windows.Forms.Button
        Me.ButtonAccelIntTestMode = New System.Windows.Forms.Button
        Me.TextBoxAccelAccelerationZ = New System.Windows.Forms.TextBox
        Me.TextBoxAccelAccelerationY = New System.Windows.Forms.TextBox
        Me.TextBoxAccelAccelerationX = New System.Windows.Forms.TextBox
        Me.TextBoxAccelInterruptStatus = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBoxTSBSignalLevelD24 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD24 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD23 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD23 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD22 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD22 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD21 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD21 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS24 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS24 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS23 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS23 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS22 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS22 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS21 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS21 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD20 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD20 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS20 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS20 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD19 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD19 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD18 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD18 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD17 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD17 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD16 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD16 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS19 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS19 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS18 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS18 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS17 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS17 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS16 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS16 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD15 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD15 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS15 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS15 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD14 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD14 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD13 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD13 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD12 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD12 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD11 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD11 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS14 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS14 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS13 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS13 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS12 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS12 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS11 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS11 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD10 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD10 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS10 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS10 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD9 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD9 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD8 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD8 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD7 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD7 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD6 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD6 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS9 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS9 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS8 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS8 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS7 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS7 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS6 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS6 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD5 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD5 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS5 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS5 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD4 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD4 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD3 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD3 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD2 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD2 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelD1 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelD1 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS4 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS4 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS3 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS3 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS2 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS2 = New System.Windows.Forms.Label
        Me.TextBoxTSBSignalLevelS1 = New System.Windows.Forms.TextBox
        Me.LabelTSBSignalLevelS1 = New System.Windows.Forms.Label
        Me.ButtonTSBSignalLevelRead = New System.Windows.Forms.Button
        Me.ButtonTSBSignalLevelWrite = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBoxVendorIDData = New System.Windows.Forms.TextBox
        Me.ComboBoxVendorIDAction = New System.Windows.Forms.ComboBox
        Me.ButtonVendorID = New System.Windows.Forms.Button
        Me.frmGPS_CHECK_AGC = New System.Windows.Forms.GroupBox
        Me.cmdGPS_CHECK_AGC = New System.Windows.Forms.Button
        Me.txtGPS_CHECK_AGC = New System.Windows.Forms.TextBox
        Me.lblGPS_AGC = New System.Windows.Forms.Label
        Me.frmXUPID = New System.Windows.Forms.GroupBox
        Me.optGetXUPID = New System.Windows.Forms.RadioButton
        Me.optSetXUPID = New System.Windows.Forms.RadioButton
        Me.txtXUPIDLocation = New System.Windows.Forms.TextBox
        Me.txtXUPID = New System.Windows.Forms.TextBox
        Me.cmdXUPID = New System.Windows.Forms.Button
        Me.lblXUPIDLocation = New System.Windows.Forms.Label
        Me.lblXUPID = New System.Windows.Forms.Label
        Me.frmPKI_DATA_PROVISION = New System.Windows.Forms.GroupBox
        Me.ButtonPKIContenImport = New System.Windows.Forms.Button
        Me.ButtonDeleteInternal = New System.Windows.Forms.Button
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType = New System.Windows.Forms.ComboBox
        Me.cmdInternalTestMode = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsNormal = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsInternal = New System.Windows.Forms.Button
        Me.txtPKIResponse = New System.Windows.Forms.TextBox
        Me.lblPKIResponse = New System.Windows.Forms.Label
        Me.frmEGPM.SuspendLayout()
        Me.frmTouchScreen.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frmSBSDY_UIM_LCK.SuspendLayout()
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.SuspendLayout()
        Me.frmAud_SAMP.SuspendLayout()
        Me.frmAUD_SAMPRate.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBoxAP_BP_SW.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.frmGPS_CHECK_AGC.SuspendLayout()
        Me.frmXUPID.SuspendLayout()
        Me.frmPKI_DATA_PROVISION.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmEGPM
        '
        Me.frmEGPM.BackColor = System.Drawing.SystemColors.Control
        Me.frmEGPM.Controls.Add(Me.cmdEGPMDisable)
        Me.frmEGPM.Controls.Add(Me.cmdEGPMEnable)
        Me.frmEGPM.Controls.Add(Me.LblEGPMStatus)
        Me.frmEGPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEGPM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmEGPM.Location = New System.Drawing.Point(5, -1)
        Me.frmEGPM.Name = "frmEGPM"
        Me.frmEGPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmEGPM.Size = New System.Drawing.Size(88, 88)
        Me.frmEGPM.TabIndex = 113
        Me.frmEGPM.TabStop = False
        Me.frmEGPM.Text = "EGPM"
        '
        'cmdEGPMDisable
        '
        Me.cmdEGPMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMDisable.Location = New System.Drawing.Point(10, 35)
        Me.cmdEGPMDisable.Name = "cmdEGPMDisable"
        Me.cmdEGPMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMDisable.Size = New System.Drawing.Size(50, 19)
        Me.cmdEGPMDisable.TabIndex = 45
        Me.cmdEGPMDisable.Text = "Disable"
        Me.cmdEGPMDisable.UseVisualStyleBackColor = False
        '
        'cmdEGPMEnable
        '
        Me.cmdEGPMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMEnable.Location = New System.Drawing.Point(10, 17)
        Me.cmdEGPMEnable.Name = "cmdEGPMEnable"
        Me.cmdEGPMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMEnable.Size = New System.Drawing.Size(50, 19)
        Me.cmdEGPMEnable.TabIndex = 44
        Me.cmdEGPMEnable.Text = "Enable"
        Me.cmdEGPMEnable.UseVisualStyleBackColor = False
        '
        'LblEGPMStatus
        '
        Me.LblEGPMStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LblEGPMStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEGPMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEGPMStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEGPMStatus.Location = New System.Drawing.Point(7, 68)
        Me.LblEGPMStatus.Name = "LblEGPMStatus"
        Me.LblEGPMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEGPMStatus.Size = New System.Drawing.Size(75, 17)
        Me.LblEGPMStatus.TabIndex = 46
        Me.LblEGPMStatus.Text = "Status:"
        Me.LblEGPMStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmTouchScreen
        '
        Me.frmTouchScreen.BackColor = System.Drawing.SystemColors.Control
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPosition)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenSetPosition)
        Me.frmTouchScreen.Controls.Add(Me.txtPollTime)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPollOff)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPollOn)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPositionY)
        Me.frmTouchScreen.Controls.Add(Me.optTouchScreenPositionPixel)
        Me.frmTouchScreen.Controls.Add(Me.optTouchScreenPositionRaw)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPositionX)
        Me.frmTouchScreen.Controls.Add(Me.txtTouchScreenPressure)
        Me.frmTouchScreen.Controls.Add(Me.cmdTouchScreenPressure)
        Me.frmTouchScreen.Controls.Add(Me.lblPollTime)
        Me.frmTouchScreen.Controls.Add(Me.lblTouchScreenPositionY)
        Me.frmTouchScreen.Controls.Add(Me.lblTouchScreenPositionX)
        Me.frmTouchScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTouchScreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTouchScreen.Location = New System.Drawing.Point(163, 5)
        Me.frmTouchScreen.Name = "frmTouchScreen"
        Me.frmTouchScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTouchScreen.Size = New System.Drawing.Size(248, 160)
        Me.frmTouchScreen.TabIndex = 114
        Me.frmTouchScreen.TabStop = False
        Me.frmTouchScreen.Text = "TOUCH_SCREEN"
        '
        'cmdTouchScreenPosition
        '
        Me.cmdTouchScreenPosition.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPosition.Location = New System.Drawing.Point(8, 80)
        Me.cmdTouchScreenPosition.Name = "cmdTouchScreenPosition"
        Me.cmdTouchScreenPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPosition.Size = New System.Drawing.Size(81, 21)
        Me.cmdTouchScreenPosition.TabIndex = 4
        Me.cmdTouchScreenPosition.Text = "Read Position"
        Me.cmdTouchScreenPosition.UseVisualStyleBackColor = False
        '
        'cmdTouchScreenSetPosition
        '
        Me.cmdTouchScreenSetPosition.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenSetPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenSetPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenSetPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenSetPosition.Location = New System.Drawing.Point(8, 60)
        Me.cmdTouchScreenSetPosition.Name = "cmdTouchScreenSetPosition"
        Me.cmdTouchScreenSetPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenSetPosition.Size = New System.Drawing.Size(81, 21)
        Me.cmdTouchScreenSetPosition.TabIndex = 30
        Me.cmdTouchScreenSetPosition.Text = "Set Position"
        Me.cmdTouchScreenSetPosition.UseVisualStyleBackColor = False
        '
        'txtPollTime
        '
        Me.txtPollTime.AcceptsReturn = True
        Me.txtPollTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtPollTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPollTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPollTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPollTime.Location = New System.Drawing.Point(192, 88)
        Me.txtPollTime.MaxLength = 0
        Me.txtPollTime.Name = "txtPollTime"
        Me.txtPollTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPollTime.Size = New System.Drawing.Size(33, 20)
        Me.txtPollTime.TabIndex = 28
        Me.txtPollTime.Text = "0.2"
        Me.txtPollTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTouchScreenPollOff
        '
        Me.cmdTouchScreenPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPollOff.Location = New System.Drawing.Point(176, 32)
        Me.cmdTouchScreenPollOff.Name = "cmdTouchScreenPollOff"
        Me.cmdTouchScreenPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOff.Size = New System.Drawing.Size(57, 21)
        Me.cmdTouchScreenPollOff.TabIndex = 27
        Me.cmdTouchScreenPollOff.Text = "Poll Off "
        Me.cmdTouchScreenPollOff.UseVisualStyleBackColor = False
        '
        'cmdTouchScreenPollOn
        '
        Me.cmdTouchScreenPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPollOn.Location = New System.Drawing.Point(176, 12)
        Me.cmdTouchScreenPollOn.Name = "cmdTouchScreenPollOn"
        Me.cmdTouchScreenPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPollOn.Size = New System.Drawing.Size(57, 21)
        Me.cmdTouchScreenPollOn.TabIndex = 26
        Me.cmdTouchScreenPollOn.Text = "Poll On"
        Me.cmdTouchScreenPollOn.UseVisualStyleBackColor = False
        '
        'txtTouchScreenPositionY
        '
        Me.txtTouchScreenPositionY.AcceptsReturn = True
        Me.txtTouchScreenPositionY.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPositionY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPositionY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPositionY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPositionY.Location = New System.Drawing.Point(96, 136)
        Me.txtTouchScreenPositionY.MaxLength = 0
        Me.txtTouchScreenPositionY.Name = "txtTouchScreenPositionY"
        Me.txtTouchScreenPositionY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPositionY.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPositionY.TabIndex = 23
        '
        'optTouchScreenPositionPixel
        '
        Me.optTouchScreenPositionPixel.BackColor = System.Drawing.SystemColors.Control
        Me.optTouchScreenPositionPixel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTouchScreenPositionPixel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTouchScreenPositionPixel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTouchScreenPositionPixel.Location = New System.Drawing.Point(16, 120)
        Me.optTouchScreenPositionPixel.Name = "optTouchScreenPositionPixel"
        Me.optTouchScreenPositionPixel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTouchScreenPositionPixel.Size = New System.Drawing.Size(49, 17)
        Me.optTouchScreenPositionPixel.TabIndex = 7
        Me.optTouchScreenPositionPixel.TabStop = True
        Me.optTouchScreenPositionPixel.Text = "Pixel"
        Me.optTouchScreenPositionPixel.UseVisualStyleBackColor = False
        '
        'optTouchScreenPositionRaw
        '
        Me.optTouchScreenPositionRaw.BackColor = System.Drawing.SystemColors.Control
        Me.optTouchScreenPositionRaw.Checked = True
        Me.optTouchScreenPositionRaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTouchScreenPositionRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTouchScreenPositionRaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTouchScreenPositionRaw.Location = New System.Drawing.Point(16, 104)
        Me.optTouchScreenPositionRaw.Name = "optTouchScreenPositionRaw"
        Me.optTouchScreenPositionRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTouchScreenPositionRaw.Size = New System.Drawing.Size(65, 17)
        Me.optTouchScreenPositionRaw.TabIndex = 6
        Me.optTouchScreenPositionRaw.TabStop = True
        Me.optTouchScreenPositionRaw.Text = "Raw A/D"
        Me.optTouchScreenPositionRaw.UseVisualStyleBackColor = False
        '
        'txtTouchScreenPositionX
        '
        Me.txtTouchScreenPositionX.AcceptsReturn = True
        Me.txtTouchScreenPositionX.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPositionX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPositionX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPositionX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPositionX.Location = New System.Drawing.Point(96, 96)
        Me.txtTouchScreenPositionX.MaxLength = 0
        Me.txtTouchScreenPositionX.Name = "txtTouchScreenPositionX"
        Me.txtTouchScreenPositionX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPositionX.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPositionX.TabIndex = 5
        '
        'txtTouchScreenPressure
        '
        Me.txtTouchScreenPressure.AcceptsReturn = True
        Me.txtTouchScreenPressure.BackColor = System.Drawing.SystemColors.Window
        Me.txtTouchScreenPressure.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTouchScreenPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTouchScreenPressure.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTouchScreenPressure.Location = New System.Drawing.Point(96, 24)
        Me.txtTouchScreenPressure.MaxLength = 0
        Me.txtTouchScreenPressure.Name = "txtTouchScreenPressure"
        Me.txtTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTouchScreenPressure.Size = New System.Drawing.Size(41, 20)
        Me.txtTouchScreenPressure.TabIndex = 3
        '
        'cmdTouchScreenPressure
        '
        Me.cmdTouchScreenPressure.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTouchScreenPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTouchScreenPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTouchScreenPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTouchScreenPressure.Location = New System.Drawing.Point(8, 24)
        Me.cmdTouchScreenPressure.Name = "cmdTouchScreenPressure"
        Me.cmdTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPressure.Size = New System.Drawing.Size(81, 21)
        Me.cmdTouchScreenPressure.TabIndex = 2
        Me.cmdTouchScreenPressure.Text = "Read Pressure"
        Me.cmdTouchScreenPressure.UseVisualStyleBackColor = False
        '
        'lblPollTime
        '
        Me.lblPollTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblPollTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPollTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPollTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPollTime.Location = New System.Drawing.Point(160, 56)
        Me.lblPollTime.Name = "lblPollTime"
        Me.lblPollTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPollTime.Size = New System.Drawing.Size(85, 35)
        Me.lblPollTime.TabIndex = 29
        Me.lblPollTime.Text = "Time Between Polls (in Sec)"
        '
        'lblTouchScreenPositionY
        '
        Me.lblTouchScreenPositionY.BackColor = System.Drawing.SystemColors.Control
        Me.lblTouchScreenPositionY.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTouchScreenPositionY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchScreenPositionY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTouchScreenPositionY.Location = New System.Drawing.Point(96, 120)
        Me.lblTouchScreenPositionY.Name = "lblTouchScreenPositionY"
        Me.lblTouchScreenPositionY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTouchScreenPositionY.Size = New System.Drawing.Size(41, 17)
        Me.lblTouchScreenPositionY.TabIndex = 25
        Me.lblTouchScreenPositionY.Text = "Y Pos"
        '
        'lblTouchScreenPositionX
        '
        Me.lblTouchScreenPositionX.BackColor = System.Drawing.SystemColors.Control
        Me.lblTouchScreenPositionX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTouchScreenPositionX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchScreenPositionX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTouchScreenPositionX.Location = New System.Drawing.Point(96, 80)
        Me.lblTouchScreenPositionX.Name = "lblTouchScreenPositionX"
        Me.lblTouchScreenPositionX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTouchScreenPositionX.Size = New System.Drawing.Size(41, 17)
        Me.lblTouchScreenPositionX.TabIndex = 24
        Me.lblTouchScreenPositionX.Text = "X Pos"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ComboBoxOPRTModeMode)
        Me.GroupBox1.Controls.Add(Me.ButtonOPRTMode)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(413, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(191, 69)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPRT_MODE"
        '
        'ComboBoxOPRTModeMode
        '
        Me.ComboBoxOPRTModeMode.Items.AddRange(New Object() {"00 = SYS_OPRT_MODE_PWROFF", "01 = SYS_OPRT_MODE_FTM", "02 = SYS_OPRT_MODE_OFFLINE", "03 = SYS_OPRT_MODE_OFFLINE_AMPS", "04 = SYS_OPRT_MODE_OFFLINE_CDMA", "05 = SYS_OPRT_MODE_ONLINE", "06 = SYS_OPRT_MODE_LPM", "07 = SYS_OPRT_MODE_RESET"})
        Me.ComboBoxOPRTModeMode.Location = New System.Drawing.Point(6, 17)
        Me.ComboBoxOPRTModeMode.Name = "ComboBoxOPRTModeMode"
        Me.ComboBoxOPRTModeMode.Size = New System.Drawing.Size(179, 21)
        Me.ComboBoxOPRTModeMode.TabIndex = 92
        Me.ComboBoxOPRTModeMode.Text = "Select Mode"
        '
        'ButtonOPRTMode
        '
        Me.ButtonOPRTMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonOPRTMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOPRTMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOPRTMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonOPRTMode.Location = New System.Drawing.Point(63, 42)
        Me.ButtonOPRTMode.Name = "ButtonOPRTMode"
        Me.ButtonOPRTMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonOPRTMode.Size = New System.Drawing.Size(54, 21)
        Me.ButtonOPRTMode.TabIndex = 45
        Me.ButtonOPRTMode.Text = "Execute"
        Me.ButtonOPRTMode.UseVisualStyleBackColor = False
        '
        'frmSBSDY_UIM_LCK
        '
        Me.frmSBSDY_UIM_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.txtSBSDYStatus)
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.cmdSBSDY_UIM_LCK)
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.ComboSBSDY_UIM_LCK)
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.txtSBSDYData)
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.Label6)
        Me.frmSBSDY_UIM_LCK.Controls.Add(Me.lblSBSDY_LCK)
        Me.frmSBSDY_UIM_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSBSDY_UIM_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSBSDY_UIM_LCK.Location = New System.Drawing.Point(82, 170)
        Me.frmSBSDY_UIM_LCK.Name = "frmSBSDY_UIM_LCK"
        Me.frmSBSDY_UIM_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSBSDY_UIM_LCK.Size = New System.Drawing.Size(185, 101)
        Me.frmSBSDY_UIM_LCK.TabIndex = 116
        Me.frmSBSDY_UIM_LCK.TabStop = False
        Me.frmSBSDY_UIM_LCK.Text = "SBSDY_UIM_LCK"
        '
        'txtSBSDYStatus
        '
        Me.txtSBSDYStatus.AcceptsReturn = True
        Me.txtSBSDYStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYStatus.Enabled = False
        Me.txtSBSDYStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYStatus.Location = New System.Drawing.Point(72, 37)
        Me.txtSBSDYStatus.MaxLength = 0
        Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
        Me.txtSBSDYStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYStatus.Size = New System.Drawing.Size(41, 20)
        Me.txtSBSDYStatus.TabIndex = 36
        '
        'cmdSBSDY_UIM_LCK
        '
        Me.cmdSBSDY_UIM_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSBSDY_UIM_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSBSDY_UIM_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSBSDY_UIM_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSBSDY_UIM_LCK.Location = New System.Drawing.Point(118, 39)
        Me.cmdSBSDY_UIM_LCK.Name = "cmdSBSDY_UIM_LCK"
        Me.cmdSBSDY_UIM_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSBSDY_UIM_LCK.Size = New System.Drawing.Size(57, 21)
        Me.cmdSBSDY_UIM_LCK.TabIndex = 35
        Me.cmdSBSDY_UIM_LCK.Text = "Execute"
        Me.cmdSBSDY_UIM_LCK.UseVisualStyleBackColor = False
        '
        'ComboSBSDY_UIM_LCK
        '
        Me.ComboSBSDY_UIM_LCK.BackColor = System.Drawing.SystemColors.Window
        Me.ComboSBSDY_UIM_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboSBSDY_UIM_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSBSDY_UIM_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSBSDY_UIM_LCK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboSBSDY_UIM_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check UIM valid", "02 - Check SPW valid", "03 - Verify UIM valid", "04 - Verify SPW valid"})
        Me.ComboSBSDY_UIM_LCK.Location = New System.Drawing.Point(8, 15)
        Me.ComboSBSDY_UIM_LCK.Name = "ComboSBSDY_UIM_LCK"
        Me.ComboSBSDY_UIM_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboSBSDY_UIM_LCK.Size = New System.Drawing.Size(167, 21)
        Me.ComboSBSDY_UIM_LCK.TabIndex = 34
        '
        'txtSBSDYData
        '
        Me.txtSBSDYData.AcceptsReturn = True
        Me.txtSBSDYData.BackColor = System.Drawing.SystemColors.Window
        Me.txtSBSDYData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSBSDYData.Enabled = False
        Me.txtSBSDYData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBSDYData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSBSDYData.Location = New System.Drawing.Point(72, 72)
        Me.txtSBSDYData.MaxLength = 0
        Me.txtSBSDYData.Multiline = True
        Me.txtSBSDYData.Name = "txtSBSDYData"
        Me.txtSBSDYData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSBSDYData.Size = New System.Drawing.Size(105, 19)
        Me.txtSBSDYData.TabIndex = 33
        Me.txtSBSDYData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Status:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSBSDY_LCK
        '
        Me.lblSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.lblSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSBSDY_LCK.Enabled = False
        Me.lblSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSBSDY_LCK.Location = New System.Drawing.Point(6, 64)
        Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
        Me.lblSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSBSDY_LCK.Size = New System.Drawing.Size(63, 32)
        Me.lblSBSDY_LCK.TabIndex = 37
        Me.lblSBSDY_LCK.Text = "Code (Dec)"
        Me.lblSBSDY_LCK.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(267, 172)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Name = "GroupBoxAUD_PLAY_MEDIA_FILE"
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(147, 61)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.TabIndex = 148
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.TabStop = False
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.Text = "AUD_PLAY_MEDIA_FILE"
        '
        'ButtonAUD_PLAY_MEDIA_FILEDisable
        '
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Location = New System.Drawing.Point(20, 37)
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Name = "ButtonAUD_PLAY_MEDIA_FILEDisable"
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_PLAY_MEDIA_FILEDisable.Size = New System.Drawing.Size(51, 19)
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
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Location = New System.Drawing.Point(83, 38)
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Name = "ButtonAUD_PLAY_MEDIA_FILEEnable"
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUD_PLAY_MEDIA_FILEEnable.Size = New System.Drawing.Size(49, 19)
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
        Me.TextBoxAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(64, 20)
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
        'frmAud_SAMP
        '
        Me.frmAud_SAMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.TextBoxAUDSAMPSampleTime)
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMPSamples)
        Me.frmAud_SAMP.Controls.Add(Me.cmdAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.frmAUD_SAMPRate)
        Me.frmAud_SAMP.Controls.Add(Me.Label1)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPData)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPSamples)
        Me.frmAud_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAud_SAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAud_SAMP.Location = New System.Drawing.Point(415, 75)
        Me.frmAud_SAMP.Name = "frmAud_SAMP"
        Me.frmAud_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAud_SAMP.Size = New System.Drawing.Size(313, 180)
        Me.frmAud_SAMP.TabIndex = 149
        Me.frmAud_SAMP.TabStop = False
        Me.frmAud_SAMP.Text = "AUD_SAMP"
        '
        'txtAUD_SAMP
        '
        Me.txtAUD_SAMP.AcceptsReturn = True
        Me.txtAUD_SAMP.BackColor = System.Drawing.SystemColors.Window
        Me.txtAUD_SAMP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAUD_SAMP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAUD_SAMP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAUD_SAMP.Location = New System.Drawing.Point(16, 110)
        Me.txtAUD_SAMP.MaxLength = 0
        Me.txtAUD_SAMP.Multiline = True
        Me.txtAUD_SAMP.Name = "txtAUD_SAMP"
        Me.txtAUD_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAUD_SAMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAUD_SAMP.Size = New System.Drawing.Size(281, 59)
        Me.txtAUD_SAMP.TabIndex = 89
        '
        'TextBoxAUDSAMPSampleTime
        '
        Me.TextBoxAUDSAMPSampleTime.AcceptsReturn = True
        Me.TextBoxAUDSAMPSampleTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDSAMPSampleTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDSAMPSampleTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDSAMPSampleTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDSAMPSampleTime.Location = New System.Drawing.Point(202, 36)
        Me.TextBoxAUDSAMPSampleTime.MaxLength = 0
        Me.TextBoxAUDSAMPSampleTime.Name = "TextBoxAUDSAMPSampleTime"
        Me.TextBoxAUDSAMPSampleTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDSAMPSampleTime.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxAUDSAMPSampleTime.TabIndex = 80
        Me.TextBoxAUDSAMPSampleTime.Text = "0"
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
        Me.txtAUD_SAMPSamples.TabIndex = 80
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
        Me.cmdAUD_SAMP.Size = New System.Drawing.Size(57, 21)
        Me.cmdAUD_SAMP.TabIndex = 79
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region

End Class
