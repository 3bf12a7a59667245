Partial Friend Class Form3G_6
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmTouchScreen = New System.Windows.Forms.GroupBox()
        Me.cmdTouchScreenPosition = New System.Windows.Forms.Button()
        Me.cmdTouchScreenSetPosition = New System.Windows.Forms.Button()
        Me.txtPollTime = New System.Windows.Forms.TextBox()
        Me.cmdTouchScreenPollOff = New System.Windows.Forms.Button()
        Me.cmdTouchScreenPollOn = New System.Windows.Forms.Button()
        Me.txtTouchScreenPositionY = New System.Windows.Forms.TextBox()
        Me.optTouchScreenPositionPixel = New System.Windows.Forms.RadioButton()
        Me.optTouchScreenPositionRaw = New System.Windows.Forms.RadioButton()
        Me.txtTouchScreenPositionX = New System.Windows.Forms.TextBox()
        Me.txtTouchScreenPressure = New System.Windows.Forms.TextBox()
        Me.cmdTouchScreenPressure = New System.Windows.Forms.Button()
        Me.lblPollTime = New System.Windows.Forms.Label()
        Me.lblTouchScreenPositionY = New System.Windows.Forms.Label()
        Me.lblTouchScreenPositionX = New System.Windows.Forms.Label()
        Me.frmCamera = New System.Windows.Forms.GroupBox()
        Me.optCameraRotation = New System.Windows.Forms.RadioButton()
        Me.optCameraCapture = New System.Windows.Forms.RadioButton()
        Me.optCameraGetFramerate = New System.Windows.Forms.RadioButton()
        Me.optCameraStopVideoViewfinder = New System.Windows.Forms.RadioButton()
        Me.optCameraStartVideoViewfinder = New System.Windows.Forms.RadioButton()
        Me.optCameraTerminate = New System.Windows.Forms.RadioButton()
        Me.txtCamera = New System.Windows.Forms.TextBox()
        Me.cmdCamera = New System.Windows.Forms.Button()
        Me.optCameraInitBackend = New System.Windows.Forms.RadioButton()
        Me.optCameraEnabledWithBackend = New System.Windows.Forms.RadioButton()
        Me.optCameraEnabledNoBackend = New System.Windows.Forms.RadioButton()
        Me.optCameraStandby = New System.Windows.Forms.RadioButton()
        Me.optCameraBackend = New System.Windows.Forms.RadioButton()
        Me.optCameraImagerRevision = New System.Windows.Forms.RadioButton()
        Me.lblCamera = New System.Windows.Forms.Label()
        Me.frmTstCamera = New System.Windows.Forms.GroupBox()
        Me.optUserDefinedData = New System.Windows.Forms.RadioButton()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.cmdTstCamera = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.optStartExternalVGAViewfinder = New System.Windows.Forms.RadioButton()
        Me.optStopViewfinder = New System.Windows.Forms.RadioButton()
        Me.optCaptureStore = New System.Windows.Forms.RadioButton()
        Me.lblData = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox()
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton()
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button()
        Me.txtRawOut = New System.Windows.Forms.TextBox()
        Me.LblRawInput = New System.Windows.Forms.Label()
        Me.lblRawTestCommand = New System.Windows.Forms.Label()
        Me.frmVersion = New System.Windows.Forms.GroupBox()
        Me.txtVERSION = New System.Windows.Forms.TextBox()
        Me.optVersionDual = New System.Windows.Forms.RadioButton()
        Me.optVersionSingle = New System.Windows.Forms.RadioButton()
        Me.cmdVersion = New System.Windows.Forms.Button()
        Me.frmPhasingChecksum = New System.Windows.Forms.GroupBox()
        Me.cmdVerifyPhasingChecksum = New System.Windows.Forms.Button()
        Me.frmHOB = New System.Windows.Forms.GroupBox()
        Me.ButtonRetrieveHOBList = New System.Windows.Forms.Button()
        Me.txtVerifyHOBRestore = New System.Windows.Forms.TextBox()
        Me.cmdVerifyHOBRestore = New System.Windows.Forms.Button()
        Me.txtHOBState = New System.Windows.Forms.TextBox()
        Me.txtValidateBarker = New System.Windows.Forms.TextBox()
        Me.txtSaveHOBToRFResults = New System.Windows.Forms.TextBox()
        Me.txtSaveRFToHOBResults = New System.Windows.Forms.TextBox()
        Me.cmdHOBState = New System.Windows.Forms.Button()
        Me.cmdValidateBarker = New System.Windows.Forms.Button()
        Me.cmdRestoreRFFromHOB = New System.Windows.Forms.Button()
        Me.cmdSaveRFToHOB = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxETMOutput = New System.Windows.Forms.TextBox()
        Me.TextBoxETMInput = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonETM = New System.Windows.Forms.Button()
        Me.frmPDSVersion = New System.Windows.Forms.GroupBox()
        Me.cmdPDSVersion = New System.Windows.Forms.Button()
        Me.txtPDSVersion = New System.Windows.Forms.TextBox()
        Me.frmTouchScreen.SuspendLayout()
        Me.frmCamera.SuspendLayout()
        Me.frmTstCamera.SuspendLayout()
        Me.frmRawTestCommand.SuspendLayout()
        Me.frmVersion.SuspendLayout()
        Me.frmPhasingChecksum.SuspendLayout()
        Me.frmHOB.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frmPDSVersion.SuspendLayout()
        Me.SuspendLayout()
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
        Me.frmTouchScreen.Location = New System.Drawing.Point(200, 208)
        Me.frmTouchScreen.Name = "frmTouchScreen"
        Me.frmTouchScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTouchScreen.Size = New System.Drawing.Size(248, 160)
        Me.frmTouchScreen.TabIndex = 1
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
        Me.cmdTouchScreenPressure.Location = New System.Drawing.Point(6, 24)
        Me.cmdTouchScreenPressure.Name = "cmdTouchScreenPressure"
        Me.cmdTouchScreenPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTouchScreenPressure.Size = New System.Drawing.Size(86, 21)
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
        'frmCamera
        '
        Me.frmCamera.BackColor = System.Drawing.SystemColors.Control
        Me.frmCamera.Controls.Add(Me.optCameraRotation)
        Me.frmCamera.Controls.Add(Me.optCameraCapture)
        Me.frmCamera.Controls.Add(Me.optCameraGetFramerate)
        Me.frmCamera.Controls.Add(Me.optCameraStopVideoViewfinder)
        Me.frmCamera.Controls.Add(Me.optCameraStartVideoViewfinder)
        Me.frmCamera.Controls.Add(Me.optCameraTerminate)
        Me.frmCamera.Controls.Add(Me.txtCamera)
        Me.frmCamera.Controls.Add(Me.cmdCamera)
        Me.frmCamera.Controls.Add(Me.optCameraInitBackend)
        Me.frmCamera.Controls.Add(Me.optCameraEnabledWithBackend)
        Me.frmCamera.Controls.Add(Me.optCameraEnabledNoBackend)
        Me.frmCamera.Controls.Add(Me.optCameraStandby)
        Me.frmCamera.Controls.Add(Me.optCameraBackend)
        Me.frmCamera.Controls.Add(Me.optCameraImagerRevision)
        Me.frmCamera.Controls.Add(Me.lblCamera)
        Me.frmCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCamera.Location = New System.Drawing.Point(8, 0)
        Me.frmCamera.Name = "frmCamera"
        Me.frmCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCamera.Size = New System.Drawing.Size(185, 273)
        Me.frmCamera.TabIndex = 0
        Me.frmCamera.TabStop = False
        Me.frmCamera.Text = "CAMERA (Paragon Only)"
        '
        'optCameraRotation
        '
        Me.optCameraRotation.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraRotation.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraRotation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraRotation.Location = New System.Drawing.Point(8, 192)
        Me.optCameraRotation.Name = "optCameraRotation"
        Me.optCameraRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraRotation.Size = New System.Drawing.Size(137, 17)
        Me.optCameraRotation.TabIndex = 22
        Me.optCameraRotation.TabStop = True
        Me.optCameraRotation.Text = "Camera Rotation"
        Me.optCameraRotation.UseVisualStyleBackColor = False
        '
        'optCameraCapture
        '
        Me.optCameraCapture.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraCapture.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraCapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraCapture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraCapture.Location = New System.Drawing.Point(8, 176)
        Me.optCameraCapture.Name = "optCameraCapture"
        Me.optCameraCapture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraCapture.Size = New System.Drawing.Size(137, 17)
        Me.optCameraCapture.TabIndex = 21
        Me.optCameraCapture.TabStop = True
        Me.optCameraCapture.Text = "Capture / View / Store"
        Me.optCameraCapture.UseVisualStyleBackColor = False
        '
        'optCameraGetFramerate
        '
        Me.optCameraGetFramerate.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraGetFramerate.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraGetFramerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraGetFramerate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraGetFramerate.Location = New System.Drawing.Point(8, 160)
        Me.optCameraGetFramerate.Name = "optCameraGetFramerate"
        Me.optCameraGetFramerate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraGetFramerate.Size = New System.Drawing.Size(137, 17)
        Me.optCameraGetFramerate.TabIndex = 20
        Me.optCameraGetFramerate.TabStop = True
        Me.optCameraGetFramerate.Text = "Get Frame Rate"
        Me.optCameraGetFramerate.UseVisualStyleBackColor = False
        '
        'optCameraStopVideoViewfinder
        '
        Me.optCameraStopVideoViewfinder.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraStopVideoViewfinder.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraStopVideoViewfinder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraStopVideoViewfinder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraStopVideoViewfinder.Location = New System.Drawing.Point(8, 144)
        Me.optCameraStopVideoViewfinder.Name = "optCameraStopVideoViewfinder"
        Me.optCameraStopVideoViewfinder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraStopVideoViewfinder.Size = New System.Drawing.Size(137, 17)
        Me.optCameraStopVideoViewfinder.TabIndex = 19
        Me.optCameraStopVideoViewfinder.TabStop = True
        Me.optCameraStopVideoViewfinder.Text = "Stop Video Viewfinder"
        Me.optCameraStopVideoViewfinder.UseVisualStyleBackColor = False
        '
        'optCameraStartVideoViewfinder
        '
        Me.optCameraStartVideoViewfinder.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraStartVideoViewfinder.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraStartVideoViewfinder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraStartVideoViewfinder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraStartVideoViewfinder.Location = New System.Drawing.Point(8, 128)
        Me.optCameraStartVideoViewfinder.Name = "optCameraStartVideoViewfinder"
        Me.optCameraStartVideoViewfinder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraStartVideoViewfinder.Size = New System.Drawing.Size(137, 17)
        Me.optCameraStartVideoViewfinder.TabIndex = 18
        Me.optCameraStartVideoViewfinder.TabStop = True
        Me.optCameraStartVideoViewfinder.Text = "Start Video Viewfinder"
        Me.optCameraStartVideoViewfinder.UseVisualStyleBackColor = False
        '
        'optCameraTerminate
        '
        Me.optCameraTerminate.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraTerminate.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraTerminate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraTerminate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraTerminate.Location = New System.Drawing.Point(8, 112)
        Me.optCameraTerminate.Name = "optCameraTerminate"
        Me.optCameraTerminate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraTerminate.Size = New System.Drawing.Size(89, 17)
        Me.optCameraTerminate.TabIndex = 17
        Me.optCameraTerminate.TabStop = True
        Me.optCameraTerminate.Text = "Terminate"
        Me.optCameraTerminate.UseVisualStyleBackColor = False
        '
        'txtCamera
        '
        Me.txtCamera.AcceptsReturn = True
        Me.txtCamera.BackColor = System.Drawing.SystemColors.Window
        Me.txtCamera.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCamera.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCamera.Location = New System.Drawing.Point(64, 240)
        Me.txtCamera.MaxLength = 0
        Me.txtCamera.Name = "txtCamera"
        Me.txtCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCamera.Size = New System.Drawing.Size(49, 20)
        Me.txtCamera.TabIndex = 15
        '
        'cmdCamera
        '
        Me.cmdCamera.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCamera.Location = New System.Drawing.Point(48, 216)
        Me.cmdCamera.Name = "cmdCamera"
        Me.cmdCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCamera.Size = New System.Drawing.Size(65, 21)
        Me.cmdCamera.TabIndex = 14
        Me.cmdCamera.Text = "Execute"
        Me.cmdCamera.UseVisualStyleBackColor = False
        '
        'optCameraInitBackend
        '
        Me.optCameraInitBackend.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraInitBackend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraInitBackend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraInitBackend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraInitBackend.Location = New System.Drawing.Point(8, 96)
        Me.optCameraInitBackend.Name = "optCameraInitBackend"
        Me.optCameraInitBackend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraInitBackend.Size = New System.Drawing.Size(89, 17)
        Me.optCameraInitBackend.TabIndex = 13
        Me.optCameraInitBackend.TabStop = True
        Me.optCameraInitBackend.Text = "Init Backend"
        Me.optCameraInitBackend.UseVisualStyleBackColor = False
        '
        'optCameraEnabledWithBackend
        '
        Me.optCameraEnabledWithBackend.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraEnabledWithBackend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraEnabledWithBackend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraEnabledWithBackend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraEnabledWithBackend.Location = New System.Drawing.Point(8, 80)
        Me.optCameraEnabledWithBackend.Name = "optCameraEnabledWithBackend"
        Me.optCameraEnabledWithBackend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraEnabledWithBackend.Size = New System.Drawing.Size(169, 17)
        Me.optCameraEnabledWithBackend.TabIndex = 12
        Me.optCameraEnabledWithBackend.TabStop = True
        Me.optCameraEnabledWithBackend.Text = "Enabled / With Backend Video"
        Me.optCameraEnabledWithBackend.UseVisualStyleBackColor = False
        '
        'optCameraEnabledNoBackend
        '
        Me.optCameraEnabledNoBackend.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraEnabledNoBackend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraEnabledNoBackend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraEnabledNoBackend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraEnabledNoBackend.Location = New System.Drawing.Point(8, 64)
        Me.optCameraEnabledNoBackend.Name = "optCameraEnabledNoBackend"
        Me.optCameraEnabledNoBackend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraEnabledNoBackend.Size = New System.Drawing.Size(161, 17)
        Me.optCameraEnabledNoBackend.TabIndex = 11
        Me.optCameraEnabledNoBackend.TabStop = True
        Me.optCameraEnabledNoBackend.Text = "Enabled / No Backend Video"
        Me.optCameraEnabledNoBackend.UseVisualStyleBackColor = False
        '
        'optCameraStandby
        '
        Me.optCameraStandby.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraStandby.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraStandby.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraStandby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraStandby.Location = New System.Drawing.Point(8, 48)
        Me.optCameraStandby.Name = "optCameraStandby"
        Me.optCameraStandby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraStandby.Size = New System.Drawing.Size(89, 17)
        Me.optCameraStandby.TabIndex = 10
        Me.optCameraStandby.TabStop = True
        Me.optCameraStandby.Text = "Standby"
        Me.optCameraStandby.UseVisualStyleBackColor = False
        '
        'optCameraBackend
        '
        Me.optCameraBackend.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraBackend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraBackend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraBackend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraBackend.Location = New System.Drawing.Point(8, 32)
        Me.optCameraBackend.Name = "optCameraBackend"
        Me.optCameraBackend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraBackend.Size = New System.Drawing.Size(105, 17)
        Me.optCameraBackend.TabIndex = 9
        Me.optCameraBackend.TabStop = True
        Me.optCameraBackend.Text = "Backend Revison"
        Me.optCameraBackend.UseVisualStyleBackColor = False
        '
        'optCameraImagerRevision
        '
        Me.optCameraImagerRevision.BackColor = System.Drawing.SystemColors.Control
        Me.optCameraImagerRevision.Checked = True
        Me.optCameraImagerRevision.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCameraImagerRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCameraImagerRevision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCameraImagerRevision.Location = New System.Drawing.Point(8, 16)
        Me.optCameraImagerRevision.Name = "optCameraImagerRevision"
        Me.optCameraImagerRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCameraImagerRevision.Size = New System.Drawing.Size(105, 17)
        Me.optCameraImagerRevision.TabIndex = 8
        Me.optCameraImagerRevision.TabStop = True
        Me.optCameraImagerRevision.Text = "Imager Revision"
        Me.optCameraImagerRevision.UseVisualStyleBackColor = False
        '
        'lblCamera
        '
        Me.lblCamera.BackColor = System.Drawing.SystemColors.Control
        Me.lblCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCamera.Location = New System.Drawing.Point(8, 240)
        Me.lblCamera.Name = "lblCamera"
        Me.lblCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCamera.Size = New System.Drawing.Size(57, 17)
        Me.lblCamera.TabIndex = 16
        Me.lblCamera.Text = "Response:"
        '
        'frmTstCamera
        '
        Me.frmTstCamera.BackColor = System.Drawing.SystemColors.Control
        Me.frmTstCamera.Controls.Add(Me.optUserDefinedData)
        Me.frmTstCamera.Controls.Add(Me.txtData)
        Me.frmTstCamera.Controls.Add(Me.cmdTstCamera)
        Me.frmTstCamera.Controls.Add(Me.TextBox1)
        Me.frmTstCamera.Controls.Add(Me.optStartExternalVGAViewfinder)
        Me.frmTstCamera.Controls.Add(Me.optStopViewfinder)
        Me.frmTstCamera.Controls.Add(Me.optCaptureStore)
        Me.frmTstCamera.Controls.Add(Me.lblData)
        Me.frmTstCamera.Controls.Add(Me.Label1)
        Me.frmTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTstCamera.Location = New System.Drawing.Point(200, 0)
        Me.frmTstCamera.Name = "frmTstCamera"
        Me.frmTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTstCamera.Size = New System.Drawing.Size(233, 201)
        Me.frmTstCamera.TabIndex = 57
        Me.frmTstCamera.TabStop = False
        Me.frmTstCamera.Text = "TST_CAMERA (Talon Only)"
        '
        'optUserDefinedData
        '
        Me.optUserDefinedData.BackColor = System.Drawing.SystemColors.Control
        Me.optUserDefinedData.Cursor = System.Windows.Forms.Cursors.Default
        Me.optUserDefinedData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserDefinedData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optUserDefinedData.Location = New System.Drawing.Point(8, 64)
        Me.optUserDefinedData.Name = "optUserDefinedData"
        Me.optUserDefinedData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optUserDefinedData.Size = New System.Drawing.Size(209, 17)
        Me.optUserDefinedData.TabIndex = 65
        Me.optUserDefinedData.TabStop = True
        Me.optUserDefinedData.Text = "User Defined Command and Data"
        Me.optUserDefinedData.UseVisualStyleBackColor = False
        '
        'txtData
        '
        Me.txtData.AcceptsReturn = True
        Me.txtData.BackColor = System.Drawing.SystemColors.Window
        Me.txtData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData.Enabled = False
        Me.txtData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData.Location = New System.Drawing.Point(8, 112)
        Me.txtData.MaxLength = 0
        Me.txtData.Name = "txtData"
        Me.txtData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData.Size = New System.Drawing.Size(209, 20)
        Me.txtData.TabIndex = 63
        '
        'cmdTstCamera
        '
        Me.cmdTstCamera.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTstCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTstCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTstCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTstCamera.Location = New System.Drawing.Point(80, 144)
        Me.cmdTstCamera.Name = "cmdTstCamera"
        Me.cmdTstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTstCamera.Size = New System.Drawing.Size(65, 21)
        Me.cmdTstCamera.TabIndex = 61
        Me.cmdTstCamera.Text = "Execute"
        Me.cmdTstCamera.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(64, 168)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(73, 20)
        Me.TextBox1.TabIndex = 60
        '
        'optStartExternalVGAViewfinder
        '
        Me.optStartExternalVGAViewfinder.BackColor = System.Drawing.SystemColors.Control
        Me.optStartExternalVGAViewfinder.Checked = True
        Me.optStartExternalVGAViewfinder.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStartExternalVGAViewfinder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStartExternalVGAViewfinder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStartExternalVGAViewfinder.Location = New System.Drawing.Point(8, 16)
        Me.optStartExternalVGAViewfinder.Name = "optStartExternalVGAViewfinder"
        Me.optStartExternalVGAViewfinder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStartExternalVGAViewfinder.Size = New System.Drawing.Size(217, 17)
        Me.optStartExternalVGAViewfinder.TabIndex = 59
        Me.optStartExternalVGAViewfinder.TabStop = True
        Me.optStartExternalVGAViewfinder.Text = "Start External VGA Viewfinder (Still Image)"
        Me.optStartExternalVGAViewfinder.UseVisualStyleBackColor = False
        '
        'optStopViewfinder
        '
        Me.optStopViewfinder.BackColor = System.Drawing.SystemColors.Control
        Me.optStopViewfinder.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStopViewfinder.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStopViewfinder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStopViewfinder.Location = New System.Drawing.Point(8, 32)
        Me.optStopViewfinder.Name = "optStopViewfinder"
        Me.optStopViewfinder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStopViewfinder.Size = New System.Drawing.Size(137, 17)
        Me.optStopViewfinder.TabIndex = 58
        Me.optStopViewfinder.TabStop = True
        Me.optStopViewfinder.Text = "Stop Viewfinder"
        Me.optStopViewfinder.UseVisualStyleBackColor = False
        '
        'optCaptureStore
        '
        Me.optCaptureStore.BackColor = System.Drawing.SystemColors.Control
        Me.optCaptureStore.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCaptureStore.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCaptureStore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCaptureStore.Location = New System.Drawing.Point(8, 48)
        Me.optCaptureStore.Name = "optCaptureStore"
        Me.optCaptureStore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCaptureStore.Size = New System.Drawing.Size(137, 17)
        Me.optCaptureStore.TabIndex = 57
        Me.optCaptureStore.TabStop = True
        Me.optCaptureStore.Text = "Capture / Store"
        Me.optCaptureStore.UseVisualStyleBackColor = False
        '
        'lblData
        '
        Me.lblData.BackColor = System.Drawing.SystemColors.Control
        Me.lblData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblData.Enabled = False
        Me.lblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblData.Location = New System.Drawing.Point(8, 96)
        Me.lblData.Name = "lblData"
        Me.lblData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblData.Size = New System.Drawing.Size(120, 17)
        Me.lblData.TabIndex = 64
        Me.lblData.Text = "Supporting Data (Hex):"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Response:"
        '
        'frmRawTestCommand
        '
        Me.frmRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawTestCommand.Controls.Add(Me.chkRawPortPolling)
        Me.frmRawTestCommand.Controls.Add(Me.Label2)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonATCommand)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonTestCommand)
        Me.frmRawTestCommand.Controls.Add(Me.cmdExecuteRawCommand)
        Me.frmRawTestCommand.Controls.Add(Me.txtRawOut)
        Me.frmRawTestCommand.Controls.Add(Me.LblRawInput)
        Me.frmRawTestCommand.Controls.Add(Me.lblRawTestCommand)
        Me.frmRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawTestCommand.Location = New System.Drawing.Point(8, 384)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.Size = New System.Drawing.Size(457, 139)
        Me.frmRawTestCommand.TabIndex = 58
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
        '
        'chkRawPortPolling
        '
        Me.chkRawPortPolling.BackColor = System.Drawing.SystemColors.Control
        Me.chkRawPortPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRawPortPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRawPortPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRawPortPolling.Location = New System.Drawing.Point(246, 119)
        Me.chkRawPortPolling.Name = "chkRawPortPolling"
        Me.chkRawPortPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRawPortPolling.Size = New System.Drawing.Size(169, 17)
        Me.chkRawPortPolling.TabIndex = 110
        Me.chkRawPortPolling.Text = "Poll Port After Command"
        Me.chkRawPortPolling.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 40)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command select" & _
            "ion below or USB test commands will not function."
        '
        'RadioButtonATCommand
        '
        Me.RadioButtonATCommand.Location = New System.Drawing.Point(112, 120)
        Me.RadioButtonATCommand.Name = "RadioButtonATCommand"
        Me.RadioButtonATCommand.Size = New System.Drawing.Size(128, 16)
        Me.RadioButtonATCommand.TabIndex = 57
        Me.RadioButtonATCommand.Text = "AT Modem Command"
        '
        'RadioButtonTestCommand
        '
        Me.RadioButtonTestCommand.Checked = True
        Me.RadioButtonTestCommand.Location = New System.Drawing.Point(16, 120)
        Me.RadioButtonTestCommand.Name = "RadioButtonTestCommand"
        Me.RadioButtonTestCommand.Size = New System.Drawing.Size(96, 16)
        Me.RadioButtonTestCommand.TabIndex = 56
        Me.RadioButtonTestCommand.TabStop = True
        Me.RadioButtonTestCommand.Text = "Test Command"
        '
        'cmdExecuteRawCommand
        '
        Me.cmdExecuteRawCommand.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExecuteRawCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExecuteRawCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExecuteRawCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExecuteRawCommand.Location = New System.Drawing.Point(312, 88)
        Me.cmdExecuteRawCommand.Name = "cmdExecuteRawCommand"
        Me.cmdExecuteRawCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExecuteRawCommand.Size = New System.Drawing.Size(57, 25)
        Me.cmdExecuteRawCommand.TabIndex = 52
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
        Me.txtRawOut.Location = New System.Drawing.Point(72, 48)
        Me.txtRawOut.MaxLength = 0
        Me.txtRawOut.Name = "txtRawOut"
        Me.txtRawOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawOut.Size = New System.Drawing.Size(377, 20)
        Me.txtRawOut.TabIndex = 51
        Me.txtRawOut.Text = "Enter Data Here"
        '
        'LblRawInput
        '
        Me.LblRawInput.BackColor = System.Drawing.SystemColors.Control
        Me.LblRawInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRawInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRawInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRawInput.Location = New System.Drawing.Point(8, 51)
        Me.LblRawInput.Name = "LblRawInput"
        Me.LblRawInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRawInput.Size = New System.Drawing.Size(59, 17)
        Me.LblRawInput.TabIndex = 55
        Me.LblRawInput.Text = "To Radio:"
        Me.LblRawInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRawTestCommand
        '
        Me.lblRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.lblRawTestCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRawTestCommand.Location = New System.Drawing.Point(8, 16)
        Me.lblRawTestCommand.Name = "lblRawTestCommand"
        Me.lblRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRawTestCommand.Size = New System.Drawing.Size(441, 29)
        Me.lblRawTestCommand.TabIndex = 54
        Me.lblRawTestCommand.Text = "The Data you type will be sent to the radio AS IS.  Any Data returned from the ra" & _
            "dio will be displayed in the Command Status Window."
        '
        'frmVersion
        '
        Me.frmVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmVersion.Controls.Add(Me.txtVERSION)
        Me.frmVersion.Controls.Add(Me.optVersionDual)
        Me.frmVersion.Controls.Add(Me.optVersionSingle)
        Me.frmVersion.Controls.Add(Me.cmdVersion)
        Me.frmVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVersion.Location = New System.Drawing.Point(472, 8)
        Me.frmVersion.Name = "frmVersion"
        Me.frmVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVersion.Size = New System.Drawing.Size(433, 372)
        Me.frmVersion.TabIndex = 59
        Me.frmVersion.TabStop = False
        Me.frmVersion.Text = "All VERSIONs"
        '
        'txtVERSION
        '
        Me.txtVERSION.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVERSION.Location = New System.Drawing.Point(16, 48)
        Me.txtVERSION.Multiline = True
        Me.txtVERSION.Name = "txtVERSION"
        Me.txtVERSION.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtVERSION.Size = New System.Drawing.Size(408, 312)
        Me.txtVERSION.TabIndex = 50
        '
        'optVersionDual
        '
        Me.optVersionDual.BackColor = System.Drawing.SystemColors.Control
        Me.optVersionDual.Checked = True
        Me.optVersionDual.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVersionDual.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVersionDual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVersionDual.Location = New System.Drawing.Point(256, 24)
        Me.optVersionDual.Name = "optVersionDual"
        Me.optVersionDual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optVersionDual.Size = New System.Drawing.Size(105, 17)
        Me.optVersionDual.TabIndex = 49
        Me.optVersionDual.TabStop = True
        Me.optVersionDual.Text = "Dual Processor"
        Me.optVersionDual.UseVisualStyleBackColor = False
        '
        'optVersionSingle
        '
        Me.optVersionSingle.BackColor = System.Drawing.SystemColors.Control
        Me.optVersionSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVersionSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVersionSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVersionSingle.Location = New System.Drawing.Point(144, 24)
        Me.optVersionSingle.Name = "optVersionSingle"
        Me.optVersionSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optVersionSingle.Size = New System.Drawing.Size(105, 17)
        Me.optVersionSingle.TabIndex = 48
        Me.optVersionSingle.TabStop = True
        Me.optVersionSingle.Text = "Single Processor"
        Me.optVersionSingle.UseVisualStyleBackColor = False
        '
        'cmdVersion
        '
        Me.cmdVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVersion.Location = New System.Drawing.Point(48, 24)
        Me.cmdVersion.Name = "cmdVersion"
        Me.cmdVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVersion.Size = New System.Drawing.Size(57, 21)
        Me.cmdVersion.TabIndex = 1
        Me.cmdVersion.Text = "Get"
        Me.cmdVersion.UseVisualStyleBackColor = False
        '
        'frmPhasingChecksum
        '
        Me.frmPhasingChecksum.BackColor = System.Drawing.SystemColors.Control
        Me.frmPhasingChecksum.Controls.Add(Me.cmdVerifyPhasingChecksum)
        Me.frmPhasingChecksum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPhasingChecksum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPhasingChecksum.Location = New System.Drawing.Point(16, 288)
        Me.frmPhasingChecksum.Name = "frmPhasingChecksum"
        Me.frmPhasingChecksum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPhasingChecksum.Size = New System.Drawing.Size(112, 40)
        Me.frmPhasingChecksum.TabIndex = 60
        Me.frmPhasingChecksum.TabStop = False
        Me.frmPhasingChecksum.Text = "Phasing Checksum"
        '
        'cmdVerifyPhasingChecksum
        '
        Me.cmdVerifyPhasingChecksum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyPhasingChecksum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyPhasingChecksum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyPhasingChecksum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyPhasingChecksum.Location = New System.Drawing.Point(8, 16)
        Me.cmdVerifyPhasingChecksum.Name = "cmdVerifyPhasingChecksum"
        Me.cmdVerifyPhasingChecksum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyPhasingChecksum.Size = New System.Drawing.Size(98, 21)
        Me.cmdVerifyPhasingChecksum.TabIndex = 28
        Me.cmdVerifyPhasingChecksum.Text = "Verify"
        Me.cmdVerifyPhasingChecksum.UseVisualStyleBackColor = False
        '
        'frmHOB
        '
        Me.frmHOB.Controls.Add(Me.ButtonRetrieveHOBList)
        Me.frmHOB.Controls.Add(Me.txtVerifyHOBRestore)
        Me.frmHOB.Controls.Add(Me.cmdVerifyHOBRestore)
        Me.frmHOB.Controls.Add(Me.txtHOBState)
        Me.frmHOB.Controls.Add(Me.txtValidateBarker)
        Me.frmHOB.Controls.Add(Me.txtSaveHOBToRFResults)
        Me.frmHOB.Controls.Add(Me.txtSaveRFToHOBResults)
        Me.frmHOB.Controls.Add(Me.cmdHOBState)
        Me.frmHOB.Controls.Add(Me.cmdValidateBarker)
        Me.frmHOB.Controls.Add(Me.cmdRestoreRFFromHOB)
        Me.frmHOB.Controls.Add(Me.cmdSaveRFToHOB)
        Me.frmHOB.Location = New System.Drawing.Point(472, 384)
        Me.frmHOB.Name = "frmHOB"
        Me.frmHOB.Size = New System.Drawing.Size(232, 136)
        Me.frmHOB.TabIndex = 107
        Me.frmHOB.TabStop = False
        Me.frmHOB.Text = "HOB"
        '
        'ButtonRetrieveHOBList
        '
        Me.ButtonRetrieveHOBList.Location = New System.Drawing.Point(16, 111)
        Me.ButtonRetrieveHOBList.Name = "ButtonRetrieveHOBList"
        Me.ButtonRetrieveHOBList.Size = New System.Drawing.Size(120, 20)
        Me.ButtonRetrieveHOBList.TabIndex = 10
        Me.ButtonRetrieveHOBList.Text = "Retrieve HOB List"
        '
        'txtVerifyHOBRestore
        '
        Me.txtVerifyHOBRestore.Enabled = False
        Me.txtVerifyHOBRestore.Location = New System.Drawing.Point(152, 92)
        Me.txtVerifyHOBRestore.Name = "txtVerifyHOBRestore"
        Me.txtVerifyHOBRestore.Size = New System.Drawing.Size(56, 20)
        Me.txtVerifyHOBRestore.TabIndex = 9
        Me.txtVerifyHOBRestore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdVerifyHOBRestore
        '
        Me.cmdVerifyHOBRestore.Location = New System.Drawing.Point(16, 92)
        Me.cmdVerifyHOBRestore.Name = "cmdVerifyHOBRestore"
        Me.cmdVerifyHOBRestore.Size = New System.Drawing.Size(120, 20)
        Me.cmdVerifyHOBRestore.TabIndex = 8
        Me.cmdVerifyHOBRestore.Text = "Verify HOB Restore"
        '
        'txtHOBState
        '
        Me.txtHOBState.Enabled = False
        Me.txtHOBState.Location = New System.Drawing.Point(152, 73)
        Me.txtHOBState.Name = "txtHOBState"
        Me.txtHOBState.Size = New System.Drawing.Size(56, 20)
        Me.txtHOBState.TabIndex = 6
        Me.txtHOBState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValidateBarker
        '
        Me.txtValidateBarker.Enabled = False
        Me.txtValidateBarker.Location = New System.Drawing.Point(152, 55)
        Me.txtValidateBarker.Name = "txtValidateBarker"
        Me.txtValidateBarker.Size = New System.Drawing.Size(56, 20)
        Me.txtValidateBarker.TabIndex = 4
        Me.txtValidateBarker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSaveHOBToRFResults
        '
        Me.txtSaveHOBToRFResults.Enabled = False
        Me.txtSaveHOBToRFResults.Location = New System.Drawing.Point(152, 35)
        Me.txtSaveHOBToRFResults.Name = "txtSaveHOBToRFResults"
        Me.txtSaveHOBToRFResults.Size = New System.Drawing.Size(56, 20)
        Me.txtSaveHOBToRFResults.TabIndex = 7
        Me.txtSaveHOBToRFResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSaveRFToHOBResults
        '
        Me.txtSaveRFToHOBResults.Enabled = False
        Me.txtSaveRFToHOBResults.Location = New System.Drawing.Point(152, 16)
        Me.txtSaveRFToHOBResults.Name = "txtSaveRFToHOBResults"
        Me.txtSaveRFToHOBResults.Size = New System.Drawing.Size(56, 20)
        Me.txtSaveRFToHOBResults.TabIndex = 1
        Me.txtSaveRFToHOBResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHOBState
        '
        Me.cmdHOBState.Location = New System.Drawing.Point(16, 73)
        Me.cmdHOBState.Name = "cmdHOBState"
        Me.cmdHOBState.Size = New System.Drawing.Size(120, 20)
        Me.cmdHOBState.TabIndex = 5
        Me.cmdHOBState.Text = "HOB State"
        '
        'cmdValidateBarker
        '
        Me.cmdValidateBarker.Location = New System.Drawing.Point(16, 54)
        Me.cmdValidateBarker.Name = "cmdValidateBarker"
        Me.cmdValidateBarker.Size = New System.Drawing.Size(120, 20)
        Me.cmdValidateBarker.TabIndex = 3
        Me.cmdValidateBarker.Text = "Validate Barker"
        '
        'cmdRestoreRFFromHOB
        '
        Me.cmdRestoreRFFromHOB.Location = New System.Drawing.Point(16, 35)
        Me.cmdRestoreRFFromHOB.Name = "cmdRestoreRFFromHOB"
        Me.cmdRestoreRFFromHOB.Size = New System.Drawing.Size(120, 20)
        Me.cmdRestoreRFFromHOB.TabIndex = 2
        Me.cmdRestoreRFFromHOB.Text = "Restore RF from HOB"
        '
        'cmdSaveRFToHOB
        '
        Me.cmdSaveRFToHOB.Location = New System.Drawing.Point(16, 16)
        Me.cmdSaveRFToHOB.Name = "cmdSaveRFToHOB"
        Me.cmdSaveRFToHOB.Size = New System.Drawing.Size(120, 20)
        Me.cmdSaveRFToHOB.TabIndex = 0
        Me.cmdSaveRFToHOB.Text = "Save RF to HOB"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBoxETMOutput)
        Me.GroupBox1.Controls.Add(Me.TextBoxETMInput)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ButtonETM)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(728, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(150, 112)
        Me.GroupBox1.TabIndex = 167
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ETM"
        '
        'TextBoxETMOutput
        '
        Me.TextBoxETMOutput.Location = New System.Drawing.Point(55, 80)
        Me.TextBoxETMOutput.Name = "TextBoxETMOutput"
        Me.TextBoxETMOutput.Size = New System.Drawing.Size(81, 18)
        Me.TextBoxETMOutput.TabIndex = 26
        '
        'TextBoxETMInput
        '
        Me.TextBoxETMInput.Location = New System.Drawing.Point(55, 56)
        Me.TextBoxETMInput.Name = "TextBoxETMInput"
        Me.TextBoxETMInput.Size = New System.Drawing.Size(81, 18)
        Me.TextBoxETMInput.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Output:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Input:"
        '
        'ButtonETM
        '
        Me.ButtonETM.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonETM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonETM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonETM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonETM.Location = New System.Drawing.Point(8, 16)
        Me.ButtonETM.Name = "ButtonETM"
        Me.ButtonETM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonETM.Size = New System.Drawing.Size(53, 24)
        Me.ButtonETM.TabIndex = 20
        Me.ButtonETM.Text = "Execute"
        Me.ButtonETM.UseVisualStyleBackColor = False
        '
        'frmPDSVersion
        '
        Me.frmPDSVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmPDSVersion.Controls.Add(Me.cmdPDSVersion)
        Me.frmPDSVersion.Controls.Add(Me.txtPDSVersion)
        Me.frmPDSVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPDSVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPDSVersion.Location = New System.Drawing.Point(4, 337)
        Me.frmPDSVersion.Name = "frmPDSVersion"
        Me.frmPDSVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPDSVersion.Size = New System.Drawing.Size(190, 41)
        Me.frmPDSVersion.TabIndex = 168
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
        Me.txtPDSVersion.Size = New System.Drawing.Size(121, 20)
        Me.txtPDSVersion.TabIndex = 3
        '
        'Form3G_6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmPDSVersion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmHOB)
        Me.Controls.Add(Me.frmPhasingChecksum)
        Me.Controls.Add(Me.frmVersion)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.Controls.Add(Me.frmTstCamera)
        Me.Controls.Add(Me.frmTouchScreen)
        Me.Controls.Add(Me.frmCamera)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "Form3G_6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmTouchScreen.ResumeLayout(False)
        Me.frmTouchScreen.PerformLayout()
        Me.frmCamera.ResumeLayout(False)
        Me.frmCamera.PerformLayout()
        Me.frmTstCamera.ResumeLayout(False)
        Me.frmTstCamera.PerformLayout()
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmRawTestCommand.PerformLayout()
        Me.frmVersion.ResumeLayout(False)
        Me.frmVersion.PerformLayout()
        Me.frmPhasingChecksum.ResumeLayout(False)
        Me.frmHOB.ResumeLayout(False)
        Me.frmHOB.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.frmPDSVersion.ResumeLayout(False)
        Me.frmPDSVersion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
