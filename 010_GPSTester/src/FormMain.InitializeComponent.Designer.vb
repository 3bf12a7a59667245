Partial Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuSettings = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem
        Me.MenuPSTUSB = New System.Windows.Forms.MenuItem
        Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOBLAN = New System.Windows.Forms.MenuItem
        Me.MenuPSTBLAN = New System.Windows.Forms.MenuItem
        Me.MenuMLinkBLAN = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.frmGAMColdStart = New System.Windows.Forms.GroupBox
        Me.cmdGAMColdStartOneShot = New System.Windows.Forms.Button
        Me.cmdGAMColdStartDisable = New System.Windows.Forms.Button
        Me.cmdGAMColdStartEnable = New System.Windows.Forms.Button
        Me.frmGPS = New System.Windows.Forms.GroupBox
        Me.frmGAMGPSAssistData = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtGAMGPSAssistData = New System.Windows.Forms.TextBox
        Me.lblGAMGPSAssistData = New System.Windows.Forms.Label
        Me.comboGPSAssistData = New System.Windows.Forms.ComboBox
        Me.cmdGAMGPSAssistData = New System.Windows.Forms.Button
        Me.frmGAMTCXO = New System.Windows.Forms.GroupBox
        Me.cmdGAMStoreTCXO = New System.Windows.Forms.Button
        Me.lblTCXO = New System.Windows.Forms.Label
        Me.txtTCXO = New System.Windows.Forms.TextBox
        Me.cmdGAMReadTCXO = New System.Windows.Forms.Button
        Me.frmGAMStartGeolocation = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkEmergencyPriority = New System.Windows.Forms.RadioButton
        Me.chkNormalPriority = New System.Windows.Forms.RadioButton
        Me.txtReportingInterval = New System.Windows.Forms.TextBox
        Me.lblReportingInterval = New System.Windows.Forms.Label
        Me.lblChangeThreshold = New System.Windows.Forms.Label
        Me.lblMeasurementInterval = New System.Windows.Forms.Label
        Me.comboChangeThreshold = New System.Windows.Forms.ComboBox
        Me.comboMeasurementInterval = New System.Windows.Forms.ComboBox
        Me.txtGAMStartGeolocationHorAcc = New System.Windows.Forms.TextBox
        Me.lblGAMStartGeolocationHorAcc = New System.Windows.Forms.Label
        Me.chkMotionProtection = New System.Windows.Forms.RadioButton
        Me.chkPeriodic = New System.Windows.Forms.RadioButton
        Me.cmdGAMStartGEolocation = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdGAMStopGeolocation = New System.Windows.Forms.Button
        Me.frmGAMGPSReset = New System.Windows.Forms.GroupBox
        Me.cmdGAMGPSReset = New System.Windows.Forms.Button
        Me.frmGPSLoggingMode = New System.Windows.Forms.GroupBox
        Me.cmdGPSLoggingModeMMC = New System.Windows.Forms.Button
        Me.cmdGPSLoggingModeSEEM = New System.Windows.Forms.Button
        Me.txtGPSLoggingModeUpdateRate = New System.Windows.Forms.TextBox
        Me.txtGPSLoggingModeNumberUpdates = New System.Windows.Forms.TextBox
        Me.lblGPSLoggingModeUpdateRate = New System.Windows.Forms.Label
        Me.lblGPSLoggingModeNumberUpdates = New System.Windows.Forms.Label
        Me.frmGPSPowerControl = New System.Windows.Forms.GroupBox
        Me.cmdGPSBatteryPowerControl = New System.Windows.Forms.Button
        Me.cmdGPSExternalPowerControl = New System.Windows.Forms.Button
        Me.cmdGPSNormalPowerControl = New System.Windows.Forms.Button
        Me.frmGPSTestMode = New System.Windows.Forms.GroupBox
        Me.cmdGPSTestModeExit = New System.Windows.Forms.Button
        Me.cmdGPSTestModeEnter = New System.Windows.Forms.Button
        Me.frmGPSGeolocation = New System.Windows.Forms.GroupBox
        Me.optGeolocationM = New System.Windows.Forms.RadioButton
        Me.optGeolocation3GPP = New System.Windows.Forms.RadioButton
        Me.cmdGPSGeolocationBasicCS = New System.Windows.Forms.Button
        Me.cmdGPSGeolocationBasic = New System.Windows.Forms.Button
        Me.cmdGPSGeolocationMinimalCS = New System.Windows.Forms.Button
        Me.cmdGPSGeolocationMinimal = New System.Windows.Forms.Button
        Me.txtGPSGeolocationAccuracy = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationResponseTime = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationResult = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationDirection = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationLatitude = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationLongitude = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationDirectionofAltitude = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationAltitude = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationUncertMajor = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationUncertMinor = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationOrientMajor = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationUncertAltitude = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationConfidence = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationHorizSpeed = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationBearing = New System.Windows.Forms.TextBox
        Me.txtGPSGeolocationGPSTime = New System.Windows.Forms.TextBox
        Me.lblGPSGEolocationAccuracy = New System.Windows.Forms.Label
        Me.lblGPSGeolocationResponseTime = New System.Windows.Forms.Label
        Me.lblGPSGeolocationResult = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.lblGPSGeolocationDirection = New System.Windows.Forms.Label
        Me.lblGPSGeolocationLat = New System.Windows.Forms.Label
        Me.lblGPSGeolocationLong = New System.Windows.Forms.Label
        Me.lblGPSGeolocationDirectionAltitude = New System.Windows.Forms.Label
        Me.lblGPSGeolocationAltitude = New System.Windows.Forms.Label
        Me.lblGPSGeolocationUncertMajor = New System.Windows.Forms.Label
        Me.lblGPSGeolocationUncertMinor = New System.Windows.Forms.Label
        Me.lblGPSGeolocationOrientMajor = New System.Windows.Forms.Label
        Me.lblGPSGeolocationUncertAltitude = New System.Windows.Forms.Label
        Me.lblGPSGeolocationConfidence = New System.Windows.Forms.Label
        Me.lblGPSGeolocationHorizSpeed = New System.Windows.Forms.Label
        Me.lblGPSGeolocationBearing = New System.Windows.Forms.Label
        Me.lblGPSGeolocationGPSTime = New System.Windows.Forms.Label
        Me.frmGPSCNOTracking = New System.Windows.Forms.GroupBox
        Me.txtCNO = New System.Windows.Forms.TextBox
        Me.cmdGPSCNOTrackingTest = New System.Windows.Forms.Button
        Me.txtGPSCNOTrackingSatellite = New System.Windows.Forms.TextBox
        Me.txtGPSCNOTrackingFrequency = New System.Windows.Forms.TextBox
        Me.cmdGPSCNOTrackingNormal = New System.Windows.Forms.Button
        Me.cmdGPSCNOTrackingStop = New System.Windows.Forms.Button
        Me.cmdGPSCNOTrackingRetrieve = New System.Windows.Forms.Button
        Me.lblGPSCNOTrackingSatellite = New System.Windows.Forms.Label
        Me.lblGPSCNOTrackingFreq = New System.Windows.Forms.Label
        Me.frmSusp_Comp = New System.Windows.Forms.GroupBox
        Me.cmdSUSPEND_COMP = New System.Windows.Forms.Button
        Me.txtSUSPEND_COMP_Status = New System.Windows.Forms.TextBox
        Me.optSUSPEND_COMP_Suspend = New System.Windows.Forms.RadioButton
        Me.optSUSPEND_COMP_RequestStatus = New System.Windows.Forms.RadioButton
        Me.optSUSPEND_COMP_UnSuspend = New System.Windows.Forms.RadioButton
        Me.comboSUSPEND_COMP_Component = New System.Windows.Forms.ComboBox
        Me.frmGAMLogging = New System.Windows.Forms.GroupBox
        Me.cmdGAMLoggingMMC = New System.Windows.Forms.Button
        Me.cmdGAMLoggingSEEM = New System.Windows.Forms.Button
        Me.cmdGAMLoggingStop = New System.Windows.Forms.Button
        Me.cmdGAMLoggingRTA = New System.Windows.Forms.Button
        Me.txtGAMLoggingMessageType = New System.Windows.Forms.TextBox
        Me.lblGAMLoggingMessageType = New System.Windows.Forms.Label
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGAMColdStart.SuspendLayout()
        Me.frmGPS.SuspendLayout()
        Me.frmGAMGPSAssistData.SuspendLayout()
        Me.frmGAMTCXO.SuspendLayout()
        Me.frmGAMStartGeolocation.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frmGAMGPSReset.SuspendLayout()
        Me.frmGPSLoggingMode.SuspendLayout()
        Me.frmGPSPowerControl.SuspendLayout()
        Me.frmGPSTestMode.SuspendLayout()
        Me.frmGPSGeolocation.SuspendLayout()
        Me.frmGPSCNOTracking.SuspendLayout()
        Me.frmSusp_Comp.SuspendLayout()
        Me.frmGAMLogging.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSettings})
        '
        'MenuSettings
        '
        Me.MenuSettings.Index = 0
        Me.MenuSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem8, Me.MenuItem3, Me.MenuItem5})
        Me.MenuSettings.Text = "Settings"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOUSB, Me.MenuPSTUSB, Me.MenuMLinkUSB})
        Me.MenuItem2.Text = "USB"
        '
        'MenuGNPOUSB
        '
        Me.MenuGNPOUSB.Index = 0
        Me.MenuGNPOUSB.Text = "GNPO USB Driver"
        '
        'MenuPSTUSB
        '
        Me.MenuPSTUSB.Index = 1
        Me.MenuPSTUSB.Text = "PST USB Driver"
        '
        'MenuMLinkUSB
        '
        Me.MenuMLinkUSB.Index = 2
        Me.MenuMLinkUSB.Text = "M Link USB Driver"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOBLAN, Me.MenuPSTBLAN, Me.MenuMLinkBLAN})
        Me.MenuItem8.Text = "TCPIP over USB (BLAN)"
        '
        'MenuGNPOBLAN
        '
        Me.MenuGNPOBLAN.Index = 0
        Me.MenuGNPOBLAN.Text = "GNPO BLAN Driver"
        '
        'MenuPSTBLAN
        '
        Me.MenuPSTBLAN.Index = 1
        Me.MenuPSTBLAN.Text = "PST BLAN Driver"
        '
        'MenuMLinkBLAN
        '
        Me.MenuMLinkBLAN.Index = 2
        Me.MenuMLinkBLAN.Text = "M Link BLAN Driver"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdFormatP2K, Me.MenuCmdFormatP2K05})
        Me.MenuItem5.Text = "Command Format"
        '
        'MenuCmdFormatP2K
        '
        Me.MenuCmdFormatP2K.Index = 0
        Me.MenuCmdFormatP2K.Text = "P2K"
        '
        'MenuCmdFormatP2K05
        '
        Me.MenuCmdFormatP2K05.Index = 1
        Me.MenuCmdFormatP2K05.Text = "P2K05"
        '
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(32, 528)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
        Me.lblRadioConnection.TabIndex = 56
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(8, 528)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 55
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(96, 520)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(232, 72)
        Me.txtStatus.TabIndex = 61
        Me.txtStatus.Text = ""
        '
        'frmGAMColdStart
        '
        Me.frmGAMColdStart.BackColor = System.Drawing.SystemColors.Control
        Me.frmGAMColdStart.Controls.Add(Me.cmdGAMColdStartOneShot)
        Me.frmGAMColdStart.Controls.Add(Me.cmdGAMColdStartDisable)
        Me.frmGAMColdStart.Controls.Add(Me.cmdGAMColdStartEnable)
        Me.frmGAMColdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGAMColdStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGAMColdStart.Location = New System.Drawing.Point(816, 272)
        Me.frmGAMColdStart.Name = "frmGAMColdStart"
        Me.frmGAMColdStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGAMColdStart.Size = New System.Drawing.Size(160, 64)
        Me.frmGAMColdStart.TabIndex = 109
        Me.frmGAMColdStart.TabStop = False
        Me.frmGAMColdStart.Text = "GPS Cold Start"
        '
        'cmdGAMColdStartOneShot
        '
        Me.cmdGAMColdStartOneShot.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMColdStartOneShot.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMColdStartOneShot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMColdStartOneShot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMColdStartOneShot.Location = New System.Drawing.Point(16, 35)
        Me.cmdGAMColdStartOneShot.Name = "cmdGAMColdStartOneShot"
        Me.cmdGAMColdStartOneShot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMColdStartOneShot.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMColdStartOneShot.TabIndex = 90
        Me.cmdGAMColdStartOneShot.Text = "One Shot"
        Me.cmdGAMColdStartOneShot.UseVisualStyleBackColor = False
        '
        'cmdGAMColdStartDisable
        '
        Me.cmdGAMColdStartDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMColdStartDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMColdStartDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMColdStartDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMColdStartDisable.Location = New System.Drawing.Point(72, 16)
        Me.cmdGAMColdStartDisable.Name = "cmdGAMColdStartDisable"
        Me.cmdGAMColdStartDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMColdStartDisable.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMColdStartDisable.TabIndex = 85
        Me.cmdGAMColdStartDisable.Text = "Disable"
        Me.cmdGAMColdStartDisable.UseVisualStyleBackColor = False
        '
        'cmdGAMColdStartEnable
        '
        Me.cmdGAMColdStartEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMColdStartEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMColdStartEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMColdStartEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMColdStartEnable.Location = New System.Drawing.Point(16, 16)
        Me.cmdGAMColdStartEnable.Name = "cmdGAMColdStartEnable"
        Me.cmdGAMColdStartEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMColdStartEnable.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMColdStartEnable.TabIndex = 86
        Me.cmdGAMColdStartEnable.Text = "Enable"
        Me.cmdGAMColdStartEnable.UseVisualStyleBackColor = False
        '
        'frmGPS
        '
        Me.frmGPS.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPS.Controls.Add(Me.frmGAMGPSAssistData)
        Me.frmGPS.Controls.Add(Me.frmGAMTCXO)
        Me.frmGPS.Controls.Add(Me.frmGAMStartGeolocation)
        Me.frmGPS.Controls.Add(Me.GroupBox1)
        Me.frmGPS.Controls.Add(Me.frmGAMGPSReset)
        Me.frmGPS.Controls.Add(Me.frmGPSLoggingMode)
        Me.frmGPS.Controls.Add(Me.frmGPSPowerControl)
        Me.frmGPS.Controls.Add(Me.frmGPSTestMode)
        Me.frmGPS.Controls.Add(Me.frmGPSGeolocation)
        Me.frmGPS.Controls.Add(Me.frmGPSCNOTracking)
        Me.frmGPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPS.Location = New System.Drawing.Point(0, 0)
        Me.frmGPS.Name = "frmGPS"
        Me.frmGPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPS.Size = New System.Drawing.Size(816, 515)
        Me.frmGPS.TabIndex = 106
        Me.frmGPS.TabStop = False
        Me.frmGPS.Text = "GPS"
        '
        'frmGAMGPSAssistData
        '
        Me.frmGAMGPSAssistData.Controls.Add(Me.Label1)
        Me.frmGAMGPSAssistData.Controls.Add(Me.txtGAMGPSAssistData)
        Me.frmGAMGPSAssistData.Controls.Add(Me.lblGAMGPSAssistData)
        Me.frmGAMGPSAssistData.Controls.Add(Me.comboGPSAssistData)
        Me.frmGAMGPSAssistData.Controls.Add(Me.cmdGAMGPSAssistData)
        Me.frmGAMGPSAssistData.Location = New System.Drawing.Point(544, 304)
        Me.frmGAMGPSAssistData.Name = "frmGAMGPSAssistData"
        Me.frmGAMGPSAssistData.Size = New System.Drawing.Size(158, 136)
        Me.frmGAMGPSAssistData.TabIndex = 87
        Me.frmGAMGPSAssistData.TabStop = False
        Me.frmGAMGPSAssistData.Text = "GPS Assist Data"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(112, 17)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Supporting Data (Hex)"
        '
        'txtGAMGPSAssistData
        '
        Me.txtGAMGPSAssistData.AcceptsReturn = True
        Me.txtGAMGPSAssistData.BackColor = System.Drawing.SystemColors.Window
        Me.txtGAMGPSAssistData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGAMGPSAssistData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAMGPSAssistData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGAMGPSAssistData.Location = New System.Drawing.Point(8, 80)
        Me.txtGAMGPSAssistData.MaxLength = 0
        Me.txtGAMGPSAssistData.Name = "txtGAMGPSAssistData"
        Me.txtGAMGPSAssistData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGAMGPSAssistData.Size = New System.Drawing.Size(144, 20)
        Me.txtGAMGPSAssistData.TabIndex = 48
        Me.txtGAMGPSAssistData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGAMGPSAssistData
        '
        Me.lblGAMGPSAssistData.BackColor = System.Drawing.SystemColors.Control
        Me.lblGAMGPSAssistData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGAMGPSAssistData.Enabled = False
        Me.lblGAMGPSAssistData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGAMGPSAssistData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGAMGPSAssistData.Location = New System.Drawing.Point(2, 14)
        Me.lblGAMGPSAssistData.Name = "lblGAMGPSAssistData"
        Me.lblGAMGPSAssistData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGAMGPSAssistData.Size = New System.Drawing.Size(94, 17)
        Me.lblGAMGPSAssistData.TabIndex = 45
        Me.lblGAMGPSAssistData.Text = "Assist Data Type"
        '
        'comboGPSAssistData
        '
        Me.comboGPSAssistData.Items.AddRange(New Object() {"00 - Ref. Time", "01 - Ref. Position", "02 - Nav. Model", "03 - Ion. Model", "04 - Almanac Data", "05 - Acq. Assistance"})
        Me.comboGPSAssistData.Location = New System.Drawing.Point(2, 32)
        Me.comboGPSAssistData.Name = "comboGPSAssistData"
        Me.comboGPSAssistData.Size = New System.Drawing.Size(152, 21)
        Me.comboGPSAssistData.TabIndex = 41
        Me.comboGPSAssistData.Text = "< Select Parameter >"
        '
        'cmdGAMGPSAssistData
        '
        Me.cmdGAMGPSAssistData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMGPSAssistData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMGPSAssistData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMGPSAssistData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMGPSAssistData.Location = New System.Drawing.Point(32, 112)
        Me.cmdGAMGPSAssistData.Name = "cmdGAMGPSAssistData"
        Me.cmdGAMGPSAssistData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMGPSAssistData.Size = New System.Drawing.Size(88, 19)
        Me.cmdGAMGPSAssistData.TabIndex = 33
        Me.cmdGAMGPSAssistData.Text = "Execute"
        Me.cmdGAMGPSAssistData.UseVisualStyleBackColor = False
        '
        'frmGAMTCXO
        '
        Me.frmGAMTCXO.Controls.Add(Me.cmdGAMStoreTCXO)
        Me.frmGAMTCXO.Controls.Add(Me.lblTCXO)
        Me.frmGAMTCXO.Controls.Add(Me.txtTCXO)
        Me.frmGAMTCXO.Controls.Add(Me.cmdGAMReadTCXO)
        Me.frmGAMTCXO.Location = New System.Drawing.Point(704, 304)
        Me.frmGAMTCXO.Name = "frmGAMTCXO"
        Me.frmGAMTCXO.Size = New System.Drawing.Size(104, 104)
        Me.frmGAMTCXO.TabIndex = 86
        Me.frmGAMTCXO.TabStop = False
        Me.frmGAMTCXO.Text = "TCXO"
        '
        'cmdGAMStoreTCXO
        '
        Me.cmdGAMStoreTCXO.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMStoreTCXO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMStoreTCXO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMStoreTCXO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMStoreTCXO.Location = New System.Drawing.Point(8, 34)
        Me.cmdGAMStoreTCXO.Name = "cmdGAMStoreTCXO"
        Me.cmdGAMStoreTCXO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMStoreTCXO.Size = New System.Drawing.Size(80, 19)
        Me.cmdGAMStoreTCXO.TabIndex = 166
        Me.cmdGAMStoreTCXO.Text = "Store"
        Me.cmdGAMStoreTCXO.UseVisualStyleBackColor = False
        '
        'lblTCXO
        '
        Me.lblTCXO.BackColor = System.Drawing.SystemColors.Control
        Me.lblTCXO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTCXO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTCXO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTCXO.Location = New System.Drawing.Point(16, 64)
        Me.lblTCXO.Name = "lblTCXO"
        Me.lblTCXO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTCXO.Size = New System.Drawing.Size(72, 17)
        Me.lblTCXO.TabIndex = 165
        Me.lblTCXO.Text = "TCXO (Hex)"
        '
        'txtTCXO
        '
        Me.txtTCXO.AcceptsReturn = True
        Me.txtTCXO.BackColor = System.Drawing.SystemColors.Window
        Me.txtTCXO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTCXO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCXO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTCXO.Location = New System.Drawing.Point(24, 80)
        Me.txtTCXO.MaxLength = 0
        Me.txtTCXO.Name = "txtTCXO"
        Me.txtTCXO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTCXO.Size = New System.Drawing.Size(56, 20)
        Me.txtTCXO.TabIndex = 162
        '
        'cmdGAMReadTCXO
        '
        Me.cmdGAMReadTCXO.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMReadTCXO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMReadTCXO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMReadTCXO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMReadTCXO.Location = New System.Drawing.Point(8, 16)
        Me.cmdGAMReadTCXO.Name = "cmdGAMReadTCXO"
        Me.cmdGAMReadTCXO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMReadTCXO.Size = New System.Drawing.Size(80, 19)
        Me.cmdGAMReadTCXO.TabIndex = 33
        Me.cmdGAMReadTCXO.Text = "Read"
        Me.cmdGAMReadTCXO.UseVisualStyleBackColor = False
        '
        'frmGAMStartGeolocation
        '
        Me.frmGAMStartGeolocation.Controls.Add(Me.GroupBox2)
        Me.frmGAMStartGeolocation.Controls.Add(Me.txtReportingInterval)
        Me.frmGAMStartGeolocation.Controls.Add(Me.lblReportingInterval)
        Me.frmGAMStartGeolocation.Controls.Add(Me.lblChangeThreshold)
        Me.frmGAMStartGeolocation.Controls.Add(Me.lblMeasurementInterval)
        Me.frmGAMStartGeolocation.Controls.Add(Me.comboChangeThreshold)
        Me.frmGAMStartGeolocation.Controls.Add(Me.comboMeasurementInterval)
        Me.frmGAMStartGeolocation.Controls.Add(Me.txtGAMStartGeolocationHorAcc)
        Me.frmGAMStartGeolocation.Controls.Add(Me.lblGAMStartGeolocationHorAcc)
        Me.frmGAMStartGeolocation.Controls.Add(Me.chkMotionProtection)
        Me.frmGAMStartGeolocation.Controls.Add(Me.chkPeriodic)
        Me.frmGAMStartGeolocation.Controls.Add(Me.cmdGAMStartGEolocation)
        Me.frmGAMStartGeolocation.Location = New System.Drawing.Point(544, 112)
        Me.frmGAMStartGeolocation.Name = "frmGAMStartGeolocation"
        Me.frmGAMStartGeolocation.Size = New System.Drawing.Size(265, 184)
        Me.frmGAMStartGeolocation.TabIndex = 85
        Me.frmGAMStartGeolocation.TabStop = False
        Me.frmGAMStartGeolocation.Text = "Start Geolocation"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkEmergencyPriority)
        Me.GroupBox2.Controls.Add(Me.chkNormalPriority)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 35)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Priority"
        '
        'chkEmergencyPriority
        '
        Me.chkEmergencyPriority.Location = New System.Drawing.Point(64, 13)
        Me.chkEmergencyPriority.Name = "chkEmergencyPriority"
        Me.chkEmergencyPriority.Size = New System.Drawing.Size(80, 16)
        Me.chkEmergencyPriority.TabIndex = 45
        Me.chkEmergencyPriority.Text = "Emergency"
        '
        'chkNormalPriority
        '
        Me.chkNormalPriority.Checked = True
        Me.chkNormalPriority.Location = New System.Drawing.Point(4, 14)
        Me.chkNormalPriority.Name = "chkNormalPriority"
        Me.chkNormalPriority.Size = New System.Drawing.Size(64, 16)
        Me.chkNormalPriority.TabIndex = 44
        Me.chkNormalPriority.TabStop = True
        Me.chkNormalPriority.Text = "Normal"
        '
        'txtReportingInterval
        '
        Me.txtReportingInterval.AcceptsReturn = True
        Me.txtReportingInterval.BackColor = System.Drawing.SystemColors.Window
        Me.txtReportingInterval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportingInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReportingInterval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportingInterval.Location = New System.Drawing.Point(88, 48)
        Me.txtReportingInterval.MaxLength = 0
        Me.txtReportingInterval.Name = "txtReportingInterval"
        Me.txtReportingInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportingInterval.Size = New System.Drawing.Size(66, 20)
        Me.txtReportingInterval.TabIndex = 47
        Me.txtReportingInterval.Text = "1"
        Me.txtReportingInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblReportingInterval
        '
        Me.lblReportingInterval.BackColor = System.Drawing.SystemColors.Control
        Me.lblReportingInterval.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReportingInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportingInterval.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReportingInterval.Location = New System.Drawing.Point(80, 32)
        Me.lblReportingInterval.Name = "lblReportingInterval"
        Me.lblReportingInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReportingInterval.Size = New System.Drawing.Size(80, 17)
        Me.lblReportingInterval.TabIndex = 48
        Me.lblReportingInterval.Text = "Report Int. (mS)"
        '
        'lblChangeThreshold
        '
        Me.lblChangeThreshold.BackColor = System.Drawing.SystemColors.Control
        Me.lblChangeThreshold.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChangeThreshold.Enabled = False
        Me.lblChangeThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChangeThreshold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChangeThreshold.Location = New System.Drawing.Point(16, 136)
        Me.lblChangeThreshold.Name = "lblChangeThreshold"
        Me.lblChangeThreshold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChangeThreshold.Size = New System.Drawing.Size(48, 28)
        Me.lblChangeThreshold.TabIndex = 46
        Me.lblChangeThreshold.Text = "Change Thresh."
        '
        'lblMeasurementInterval
        '
        Me.lblMeasurementInterval.BackColor = System.Drawing.SystemColors.Control
        Me.lblMeasurementInterval.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeasurementInterval.Enabled = False
        Me.lblMeasurementInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasurementInterval.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMeasurementInterval.Location = New System.Drawing.Point(16, 112)
        Me.lblMeasurementInterval.Name = "lblMeasurementInterval"
        Me.lblMeasurementInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeasurementInterval.Size = New System.Drawing.Size(48, 17)
        Me.lblMeasurementInterval.TabIndex = 45
        Me.lblMeasurementInterval.Text = "Meas. Int."
        '
        'comboChangeThreshold
        '
        Me.comboChangeThreshold.Enabled = False
        Me.comboChangeThreshold.Items.AddRange(New Object() {"00 - 10 Meters", "01 - 20 Meters", "02 - 30 Meters", "03 - 40 Meters", "04 - 50 Meters", "05 - 100 Meters", "06 - 200 Meters", "07 - 300 Meters", "08 - 500 Meters", "09 - 1000 Meters", "0A - 2000 Meters", "0B - 5000 Meters", "0C - 10000 Meters", "0D - 20000 Meters", "0E - 50000 Meters", "0F - 100000 Meters"})
        Me.comboChangeThreshold.Location = New System.Drawing.Point(72, 144)
        Me.comboChangeThreshold.Name = "comboChangeThreshold"
        Me.comboChangeThreshold.Size = New System.Drawing.Size(152, 21)
        Me.comboChangeThreshold.TabIndex = 44
        Me.comboChangeThreshold.Text = "< Select Parameter >"
        '
        'comboMeasurementInterval
        '
        Me.comboMeasurementInterval.Enabled = False
        Me.comboMeasurementInterval.Items.AddRange(New Object() {"00 - 5 Seconds", "01 - 15 Seconds", "02 - 60 Seconds", "03 - 900 Seconds", "04 - 1800 Seconds", "05 - 3600 Seconds", "06 - 7200 Seconds"})
        Me.comboMeasurementInterval.Location = New System.Drawing.Point(72, 112)
        Me.comboMeasurementInterval.Name = "comboMeasurementInterval"
        Me.comboMeasurementInterval.Size = New System.Drawing.Size(152, 21)
        Me.comboMeasurementInterval.TabIndex = 41
        Me.comboMeasurementInterval.Text = "< Select Parameter >"
        '
        'txtGAMStartGeolocationHorAcc
        '
        Me.txtGAMStartGeolocationHorAcc.AcceptsReturn = True
        Me.txtGAMStartGeolocationHorAcc.BackColor = System.Drawing.SystemColors.Window
        Me.txtGAMStartGeolocationHorAcc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGAMStartGeolocationHorAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAMStartGeolocationHorAcc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGAMStartGeolocationHorAcc.Location = New System.Drawing.Point(18, 48)
        Me.txtGAMStartGeolocationHorAcc.MaxLength = 0
        Me.txtGAMStartGeolocationHorAcc.Name = "txtGAMStartGeolocationHorAcc"
        Me.txtGAMStartGeolocationHorAcc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGAMStartGeolocationHorAcc.Size = New System.Drawing.Size(50, 20)
        Me.txtGAMStartGeolocationHorAcc.TabIndex = 39
        Me.txtGAMStartGeolocationHorAcc.Text = "1"
        Me.txtGAMStartGeolocationHorAcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGAMStartGeolocationHorAcc
        '
        Me.lblGAMStartGeolocationHorAcc.BackColor = System.Drawing.SystemColors.Control
        Me.lblGAMStartGeolocationHorAcc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGAMStartGeolocationHorAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGAMStartGeolocationHorAcc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGAMStartGeolocationHorAcc.Location = New System.Drawing.Point(8, 32)
        Me.lblGAMStartGeolocationHorAcc.Name = "lblGAMStartGeolocationHorAcc"
        Me.lblGAMStartGeolocationHorAcc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGAMStartGeolocationHorAcc.Size = New System.Drawing.Size(68, 17)
        Me.lblGAMStartGeolocationHorAcc.TabIndex = 40
        Me.lblGAMStartGeolocationHorAcc.Text = "Hor. Acc. (m)"
        '
        'chkMotionProtection
        '
        Me.chkMotionProtection.Location = New System.Drawing.Point(88, 16)
        Me.chkMotionProtection.Name = "chkMotionProtection"
        Me.chkMotionProtection.Size = New System.Drawing.Size(80, 16)
        Me.chkMotionProtection.TabIndex = 35
        Me.chkMotionProtection.Text = "Motion Prot."
        '
        'chkPeriodic
        '
        Me.chkPeriodic.Checked = True
        Me.chkPeriodic.Location = New System.Drawing.Point(16, 16)
        Me.chkPeriodic.Name = "chkPeriodic"
        Me.chkPeriodic.Size = New System.Drawing.Size(64, 16)
        Me.chkPeriodic.TabIndex = 34
        Me.chkPeriodic.TabStop = True
        Me.chkPeriodic.Text = "Periodic"
        '
        'cmdGAMStartGEolocation
        '
        Me.cmdGAMStartGEolocation.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMStartGEolocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMStartGEolocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMStartGEolocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMStartGEolocation.Location = New System.Drawing.Point(168, 56)
        Me.cmdGAMStartGEolocation.Name = "cmdGAMStartGEolocation"
        Me.cmdGAMStartGEolocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMStartGEolocation.Size = New System.Drawing.Size(88, 19)
        Me.cmdGAMStartGEolocation.TabIndex = 33
        Me.cmdGAMStartGEolocation.Text = "Execute"
        Me.cmdGAMStartGEolocation.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdGAMStopGeolocation)
        Me.GroupBox1.Location = New System.Drawing.Point(678, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 40)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stop Geolocation"
        '
        'cmdGAMStopGeolocation
        '
        Me.cmdGAMStopGeolocation.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMStopGeolocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMStopGeolocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMStopGeolocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMStopGeolocation.Location = New System.Drawing.Point(16, 16)
        Me.cmdGAMStopGeolocation.Name = "cmdGAMStopGeolocation"
        Me.cmdGAMStopGeolocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMStopGeolocation.Size = New System.Drawing.Size(88, 19)
        Me.cmdGAMStopGeolocation.TabIndex = 33
        Me.cmdGAMStopGeolocation.Text = "Execute"
        Me.cmdGAMStopGeolocation.UseVisualStyleBackColor = False
        '
        'frmGAMGPSReset
        '
        Me.frmGAMGPSReset.Controls.Add(Me.cmdGAMGPSReset)
        Me.frmGAMGPSReset.Location = New System.Drawing.Point(544, 64)
        Me.frmGAMGPSReset.Name = "frmGAMGPSReset"
        Me.frmGAMGPSReset.Size = New System.Drawing.Size(128, 40)
        Me.frmGAMGPSReset.TabIndex = 83
        Me.frmGAMGPSReset.TabStop = False
        Me.frmGAMGPSReset.Text = "GPS Reset"
        '
        'cmdGAMGPSReset
        '
        Me.cmdGAMGPSReset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMGPSReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMGPSReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMGPSReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMGPSReset.Location = New System.Drawing.Point(16, 16)
        Me.cmdGAMGPSReset.Name = "cmdGAMGPSReset"
        Me.cmdGAMGPSReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMGPSReset.Size = New System.Drawing.Size(88, 19)
        Me.cmdGAMGPSReset.TabIndex = 33
        Me.cmdGAMGPSReset.Text = "Execute"
        Me.cmdGAMGPSReset.UseVisualStyleBackColor = False
        '
        'frmGPSLoggingMode
        '
        Me.frmGPSLoggingMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSLoggingMode.Controls.Add(Me.cmdGPSLoggingModeMMC)
        Me.frmGPSLoggingMode.Controls.Add(Me.cmdGPSLoggingModeSEEM)
        Me.frmGPSLoggingMode.Controls.Add(Me.txtGPSLoggingModeUpdateRate)
        Me.frmGPSLoggingMode.Controls.Add(Me.txtGPSLoggingModeNumberUpdates)
        Me.frmGPSLoggingMode.Controls.Add(Me.lblGPSLoggingModeUpdateRate)
        Me.frmGPSLoggingMode.Controls.Add(Me.lblGPSLoggingModeNumberUpdates)
        Me.frmGPSLoggingMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSLoggingMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSLoggingMode.Location = New System.Drawing.Point(328, 14)
        Me.frmGPSLoggingMode.Name = "frmGPSLoggingMode"
        Me.frmGPSLoggingMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSLoggingMode.Size = New System.Drawing.Size(345, 41)
        Me.frmGPSLoggingMode.TabIndex = 82
        Me.frmGPSLoggingMode.TabStop = False
        Me.frmGPSLoggingMode.Text = "Logging Mode"
        '
        'cmdGPSLoggingModeMMC
        '
        Me.cmdGPSLoggingModeMMC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSLoggingModeMMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSLoggingModeMMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSLoggingModeMMC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSLoggingModeMMC.Location = New System.Drawing.Point(72, 16)
        Me.cmdGPSLoggingModeMMC.Name = "cmdGPSLoggingModeMMC"
        Me.cmdGPSLoggingModeMMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSLoggingModeMMC.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSLoggingModeMMC.TabIndex = 85
        Me.cmdGPSLoggingModeMMC.Text = "MMC"
        Me.cmdGPSLoggingModeMMC.UseVisualStyleBackColor = False
        '
        'cmdGPSLoggingModeSEEM
        '
        Me.cmdGPSLoggingModeSEEM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSLoggingModeSEEM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSLoggingModeSEEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSLoggingModeSEEM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSLoggingModeSEEM.Location = New System.Drawing.Point(16, 16)
        Me.cmdGPSLoggingModeSEEM.Name = "cmdGPSLoggingModeSEEM"
        Me.cmdGPSLoggingModeSEEM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSLoggingModeSEEM.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSLoggingModeSEEM.TabIndex = 86
        Me.cmdGPSLoggingModeSEEM.Text = "SEEM"
        Me.cmdGPSLoggingModeSEEM.UseVisualStyleBackColor = False
        '
        'txtGPSLoggingModeUpdateRate
        '
        Me.txtGPSLoggingModeUpdateRate.AcceptsReturn = True
        Me.txtGPSLoggingModeUpdateRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSLoggingModeUpdateRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSLoggingModeUpdateRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSLoggingModeUpdateRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSLoggingModeUpdateRate.Location = New System.Drawing.Point(216, 16)
        Me.txtGPSLoggingModeUpdateRate.MaxLength = 2
        Me.txtGPSLoggingModeUpdateRate.Name = "txtGPSLoggingModeUpdateRate"
        Me.txtGPSLoggingModeUpdateRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSLoggingModeUpdateRate.Size = New System.Drawing.Size(25, 20)
        Me.txtGPSLoggingModeUpdateRate.TabIndex = 84
        Me.txtGPSLoggingModeUpdateRate.Text = "0"
        Me.txtGPSLoggingModeUpdateRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPSLoggingModeNumberUpdates
        '
        Me.txtGPSLoggingModeNumberUpdates.AcceptsReturn = True
        Me.txtGPSLoggingModeNumberUpdates.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSLoggingModeNumberUpdates.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSLoggingModeNumberUpdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSLoggingModeNumberUpdates.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSLoggingModeNumberUpdates.Location = New System.Drawing.Point(312, 16)
        Me.txtGPSLoggingModeNumberUpdates.MaxLength = 3
        Me.txtGPSLoggingModeNumberUpdates.Name = "txtGPSLoggingModeNumberUpdates"
        Me.txtGPSLoggingModeNumberUpdates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSLoggingModeNumberUpdates.Size = New System.Drawing.Size(25, 20)
        Me.txtGPSLoggingModeNumberUpdates.TabIndex = 83
        Me.txtGPSLoggingModeNumberUpdates.Text = "1"
        Me.txtGPSLoggingModeNumberUpdates.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGPSLoggingModeUpdateRate
        '
        Me.lblGPSLoggingModeUpdateRate.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSLoggingModeUpdateRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSLoggingModeUpdateRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSLoggingModeUpdateRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSLoggingModeUpdateRate.Location = New System.Drawing.Point(136, 16)
        Me.lblGPSLoggingModeUpdateRate.Name = "lblGPSLoggingModeUpdateRate"
        Me.lblGPSLoggingModeUpdateRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSLoggingModeUpdateRate.Size = New System.Drawing.Size(81, 17)
        Me.lblGPSLoggingModeUpdateRate.TabIndex = 88
        Me.lblGPSLoggingModeUpdateRate.Text = "Update Rate (s)"
        '
        'lblGPSLoggingModeNumberUpdates
        '
        Me.lblGPSLoggingModeNumberUpdates.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSLoggingModeNumberUpdates.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSLoggingModeNumberUpdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSLoggingModeNumberUpdates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSLoggingModeNumberUpdates.Location = New System.Drawing.Point(256, 16)
        Me.lblGPSLoggingModeNumberUpdates.Name = "lblGPSLoggingModeNumberUpdates"
        Me.lblGPSLoggingModeNumberUpdates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSLoggingModeNumberUpdates.Size = New System.Drawing.Size(57, 17)
        Me.lblGPSLoggingModeNumberUpdates.TabIndex = 87
        Me.lblGPSLoggingModeNumberUpdates.Text = "# Updates"
        '
        'frmGPSPowerControl
        '
        Me.frmGPSPowerControl.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSPowerControl.Controls.Add(Me.cmdGPSBatteryPowerControl)
        Me.frmGPSPowerControl.Controls.Add(Me.cmdGPSExternalPowerControl)
        Me.frmGPSPowerControl.Controls.Add(Me.cmdGPSNormalPowerControl)
        Me.frmGPSPowerControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSPowerControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSPowerControl.Location = New System.Drawing.Point(6, 14)
        Me.frmGPSPowerControl.Name = "frmGPSPowerControl"
        Me.frmGPSPowerControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSPowerControl.Size = New System.Drawing.Size(193, 41)
        Me.frmGPSPowerControl.TabIndex = 78
        Me.frmGPSPowerControl.TabStop = False
        Me.frmGPSPowerControl.Text = "Power Control"
        '
        'cmdGPSBatteryPowerControl
        '
        Me.cmdGPSBatteryPowerControl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSBatteryPowerControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSBatteryPowerControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSBatteryPowerControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSBatteryPowerControl.Location = New System.Drawing.Point(128, 16)
        Me.cmdGPSBatteryPowerControl.Name = "cmdGPSBatteryPowerControl"
        Me.cmdGPSBatteryPowerControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSBatteryPowerControl.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSBatteryPowerControl.TabIndex = 79
        Me.cmdGPSBatteryPowerControl.Text = "Battery"
        Me.cmdGPSBatteryPowerControl.UseVisualStyleBackColor = False
        '
        'cmdGPSExternalPowerControl
        '
        Me.cmdGPSExternalPowerControl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSExternalPowerControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSExternalPowerControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSExternalPowerControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSExternalPowerControl.Location = New System.Drawing.Point(72, 16)
        Me.cmdGPSExternalPowerControl.Name = "cmdGPSExternalPowerControl"
        Me.cmdGPSExternalPowerControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSExternalPowerControl.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSExternalPowerControl.TabIndex = 80
        Me.cmdGPSExternalPowerControl.Text = "External"
        Me.cmdGPSExternalPowerControl.UseVisualStyleBackColor = False
        '
        'cmdGPSNormalPowerControl
        '
        Me.cmdGPSNormalPowerControl.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSNormalPowerControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSNormalPowerControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSNormalPowerControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSNormalPowerControl.Location = New System.Drawing.Point(16, 16)
        Me.cmdGPSNormalPowerControl.Name = "cmdGPSNormalPowerControl"
        Me.cmdGPSNormalPowerControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSNormalPowerControl.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSNormalPowerControl.TabIndex = 81
        Me.cmdGPSNormalPowerControl.Text = "Normal"
        Me.cmdGPSNormalPowerControl.UseVisualStyleBackColor = False
        '
        'frmGPSTestMode
        '
        Me.frmGPSTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSTestMode.Controls.Add(Me.cmdGPSTestModeExit)
        Me.frmGPSTestMode.Controls.Add(Me.cmdGPSTestModeEnter)
        Me.frmGPSTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSTestMode.Location = New System.Drawing.Point(198, 14)
        Me.frmGPSTestMode.Name = "frmGPSTestMode"
        Me.frmGPSTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSTestMode.Size = New System.Drawing.Size(129, 41)
        Me.frmGPSTestMode.TabIndex = 75
        Me.frmGPSTestMode.TabStop = False
        Me.frmGPSTestMode.Text = "Test Mode"
        '
        'cmdGPSTestModeExit
        '
        Me.cmdGPSTestModeExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSTestModeExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSTestModeExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSTestModeExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSTestModeExit.Location = New System.Drawing.Point(64, 16)
        Me.cmdGPSTestModeExit.Name = "cmdGPSTestModeExit"
        Me.cmdGPSTestModeExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSTestModeExit.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSTestModeExit.TabIndex = 76
        Me.cmdGPSTestModeExit.Text = "Exit"
        Me.cmdGPSTestModeExit.UseVisualStyleBackColor = False
        '
        'cmdGPSTestModeEnter
        '
        Me.cmdGPSTestModeEnter.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSTestModeEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSTestModeEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSTestModeEnter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSTestModeEnter.Location = New System.Drawing.Point(8, 16)
        Me.cmdGPSTestModeEnter.Name = "cmdGPSTestModeEnter"
        Me.cmdGPSTestModeEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSTestModeEnter.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSTestModeEnter.TabIndex = 77
        Me.cmdGPSTestModeEnter.Text = "Enter"
        Me.cmdGPSTestModeEnter.UseVisualStyleBackColor = False
        '
        'frmGPSGeolocation
        '
        Me.frmGPSGeolocation.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSGeolocation.Controls.Add(Me.optGeolocationM)
        Me.frmGPSGeolocation.Controls.Add(Me.optGeolocation3GPP)
        Me.frmGPSGeolocation.Controls.Add(Me.cmdGPSGeolocationBasicCS)
        Me.frmGPSGeolocation.Controls.Add(Me.cmdGPSGeolocationBasic)
        Me.frmGPSGeolocation.Controls.Add(Me.cmdGPSGeolocationMinimalCS)
        Me.frmGPSGeolocation.Controls.Add(Me.cmdGPSGeolocationMinimal)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationAccuracy)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationResponseTime)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationResult)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationDirection)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationLatitude)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationLongitude)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationDirectionofAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationUncertMajor)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationUncertMinor)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationOrientMajor)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationUncertAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationConfidence)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationHorizSpeed)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationBearing)
        Me.frmGPSGeolocation.Controls.Add(Me.txtGPSGeolocationGPSTime)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGEolocationAccuracy)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationResponseTime)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationResult)
        Me.frmGPSGeolocation.Controls.Add(Me.Line4)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationDirection)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationLat)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationLong)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationDirectionAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationUncertMajor)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationUncertMinor)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationOrientMajor)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationUncertAltitude)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationConfidence)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationHorizSpeed)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationBearing)
        Me.frmGPSGeolocation.Controls.Add(Me.lblGPSGeolocationGPSTime)
        Me.frmGPSGeolocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSGeolocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSGeolocation.Location = New System.Drawing.Point(8, 56)
        Me.frmGPSGeolocation.Name = "frmGPSGeolocation"
        Me.frmGPSGeolocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSGeolocation.Size = New System.Drawing.Size(169, 456)
        Me.frmGPSGeolocation.TabIndex = 40
        Me.frmGPSGeolocation.TabStop = False
        Me.frmGPSGeolocation.Text = "Geolocation"
        '
        'optGeolocationM
        '
        Me.optGeolocationM.Location = New System.Drawing.Point(80, 52)
        Me.optGeolocationM.Name = "optGeolocationM"
        Me.optGeolocationM.Size = New System.Drawing.Size(32, 16)
        Me.optGeolocationM.TabIndex = 79
        Me.optGeolocationM.Text = "m"
        '
        'optGeolocation3GPP
        '
        Me.optGeolocation3GPP.Checked = True
        Me.optGeolocation3GPP.Location = New System.Drawing.Point(16, 52)
        Me.optGeolocation3GPP.Name = "optGeolocation3GPP"
        Me.optGeolocation3GPP.Size = New System.Drawing.Size(64, 16)
        Me.optGeolocation3GPP.TabIndex = 78
        Me.optGeolocation3GPP.TabStop = True
        Me.optGeolocation3GPP.Text = "3GPP"
        '
        'cmdGPSGeolocationBasicCS
        '
        Me.cmdGPSGeolocationBasicCS.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSGeolocationBasicCS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSGeolocationBasicCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSGeolocationBasicCS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSGeolocationBasicCS.Location = New System.Drawing.Point(87, 30)
        Me.cmdGPSGeolocationBasicCS.Name = "cmdGPSGeolocationBasicCS"
        Me.cmdGPSGeolocationBasicCS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSGeolocationBasicCS.Size = New System.Drawing.Size(64, 19)
        Me.cmdGPSGeolocationBasicCS.TabIndex = 76
        Me.cmdGPSGeolocationBasicCS.Text = "Basic CS"
        Me.cmdGPSGeolocationBasicCS.UseVisualStyleBackColor = False
        '
        'cmdGPSGeolocationBasic
        '
        Me.cmdGPSGeolocationBasic.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSGeolocationBasic.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSGeolocationBasic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSGeolocationBasic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSGeolocationBasic.Location = New System.Drawing.Point(87, 12)
        Me.cmdGPSGeolocationBasic.Name = "cmdGPSGeolocationBasic"
        Me.cmdGPSGeolocationBasic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSGeolocationBasic.Size = New System.Drawing.Size(64, 19)
        Me.cmdGPSGeolocationBasic.TabIndex = 57
        Me.cmdGPSGeolocationBasic.Text = "Basic"
        Me.cmdGPSGeolocationBasic.UseVisualStyleBackColor = False
        '
        'cmdGPSGeolocationMinimalCS
        '
        Me.cmdGPSGeolocationMinimalCS.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSGeolocationMinimalCS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSGeolocationMinimalCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSGeolocationMinimalCS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSGeolocationMinimalCS.Location = New System.Drawing.Point(16, 30)
        Me.cmdGPSGeolocationMinimalCS.Name = "cmdGPSGeolocationMinimalCS"
        Me.cmdGPSGeolocationMinimalCS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSGeolocationMinimalCS.Size = New System.Drawing.Size(72, 19)
        Me.cmdGPSGeolocationMinimalCS.TabIndex = 77
        Me.cmdGPSGeolocationMinimalCS.Text = "Minimal CS "
        Me.cmdGPSGeolocationMinimalCS.UseVisualStyleBackColor = False
        '
        'cmdGPSGeolocationMinimal
        '
        Me.cmdGPSGeolocationMinimal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSGeolocationMinimal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSGeolocationMinimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSGeolocationMinimal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSGeolocationMinimal.Location = New System.Drawing.Point(16, 12)
        Me.cmdGPSGeolocationMinimal.Name = "cmdGPSGeolocationMinimal"
        Me.cmdGPSGeolocationMinimal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSGeolocationMinimal.Size = New System.Drawing.Size(72, 19)
        Me.cmdGPSGeolocationMinimal.TabIndex = 58
        Me.cmdGPSGeolocationMinimal.Text = "Minimal "
        Me.cmdGPSGeolocationMinimal.UseVisualStyleBackColor = False
        '
        'txtGPSGeolocationAccuracy
        '
        Me.txtGPSGeolocationAccuracy.AcceptsReturn = True
        Me.txtGPSGeolocationAccuracy.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationAccuracy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationAccuracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationAccuracy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationAccuracy.Location = New System.Drawing.Point(104, 70)
        Me.txtGPSGeolocationAccuracy.MaxLength = 0
        Me.txtGPSGeolocationAccuracy.Name = "txtGPSGeolocationAccuracy"
        Me.txtGPSGeolocationAccuracy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationAccuracy.Size = New System.Drawing.Size(48, 20)
        Me.txtGPSGeolocationAccuracy.TabIndex = 56
        Me.txtGPSGeolocationAccuracy.Text = "0"
        Me.txtGPSGeolocationAccuracy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPSGeolocationResponseTime
        '
        Me.txtGPSGeolocationResponseTime.AcceptsReturn = True
        Me.txtGPSGeolocationResponseTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationResponseTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationResponseTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationResponseTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationResponseTime.Location = New System.Drawing.Point(104, 92)
        Me.txtGPSGeolocationResponseTime.MaxLength = 3
        Me.txtGPSGeolocationResponseTime.Name = "txtGPSGeolocationResponseTime"
        Me.txtGPSGeolocationResponseTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationResponseTime.Size = New System.Drawing.Size(48, 20)
        Me.txtGPSGeolocationResponseTime.TabIndex = 55
        Me.txtGPSGeolocationResponseTime.Text = "1"
        Me.txtGPSGeolocationResponseTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPSGeolocationResult
        '
        Me.txtGPSGeolocationResult.AcceptsReturn = True
        Me.txtGPSGeolocationResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationResult.Location = New System.Drawing.Point(112, 120)
        Me.txtGPSGeolocationResult.MaxLength = 0
        Me.txtGPSGeolocationResult.Name = "txtGPSGeolocationResult"
        Me.txtGPSGeolocationResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationResult.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationResult.TabIndex = 54
        '
        'txtGPSGeolocationDirection
        '
        Me.txtGPSGeolocationDirection.AcceptsReturn = True
        Me.txtGPSGeolocationDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationDirection.Location = New System.Drawing.Point(112, 144)
        Me.txtGPSGeolocationDirection.MaxLength = 0
        Me.txtGPSGeolocationDirection.Name = "txtGPSGeolocationDirection"
        Me.txtGPSGeolocationDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationDirection.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationDirection.TabIndex = 53
        '
        'txtGPSGeolocationLatitude
        '
        Me.txtGPSGeolocationLatitude.AcceptsReturn = True
        Me.txtGPSGeolocationLatitude.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationLatitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationLatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationLatitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationLatitude.Location = New System.Drawing.Point(112, 168)
        Me.txtGPSGeolocationLatitude.MaxLength = 0
        Me.txtGPSGeolocationLatitude.Name = "txtGPSGeolocationLatitude"
        Me.txtGPSGeolocationLatitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationLatitude.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationLatitude.TabIndex = 52
        '
        'txtGPSGeolocationLongitude
        '
        Me.txtGPSGeolocationLongitude.AcceptsReturn = True
        Me.txtGPSGeolocationLongitude.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationLongitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationLongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationLongitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationLongitude.Location = New System.Drawing.Point(112, 192)
        Me.txtGPSGeolocationLongitude.MaxLength = 0
        Me.txtGPSGeolocationLongitude.Name = "txtGPSGeolocationLongitude"
        Me.txtGPSGeolocationLongitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationLongitude.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationLongitude.TabIndex = 51
        '
        'txtGPSGeolocationDirectionofAltitude
        '
        Me.txtGPSGeolocationDirectionofAltitude.AcceptsReturn = True
        Me.txtGPSGeolocationDirectionofAltitude.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationDirectionofAltitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationDirectionofAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationDirectionofAltitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationDirectionofAltitude.Location = New System.Drawing.Point(112, 216)
        Me.txtGPSGeolocationDirectionofAltitude.MaxLength = 0
        Me.txtGPSGeolocationDirectionofAltitude.Name = "txtGPSGeolocationDirectionofAltitude"
        Me.txtGPSGeolocationDirectionofAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationDirectionofAltitude.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationDirectionofAltitude.TabIndex = 50
        '
        'txtGPSGeolocationAltitude
        '
        Me.txtGPSGeolocationAltitude.AcceptsReturn = True
        Me.txtGPSGeolocationAltitude.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationAltitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationAltitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationAltitude.Location = New System.Drawing.Point(112, 240)
        Me.txtGPSGeolocationAltitude.MaxLength = 0
        Me.txtGPSGeolocationAltitude.Name = "txtGPSGeolocationAltitude"
        Me.txtGPSGeolocationAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationAltitude.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationAltitude.TabIndex = 49
        '
        'txtGPSGeolocationUncertMajor
        '
        Me.txtGPSGeolocationUncertMajor.AcceptsReturn = True
        Me.txtGPSGeolocationUncertMajor.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationUncertMajor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationUncertMajor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationUncertMajor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationUncertMajor.Location = New System.Drawing.Point(112, 264)
        Me.txtGPSGeolocationUncertMajor.MaxLength = 0
        Me.txtGPSGeolocationUncertMajor.Name = "txtGPSGeolocationUncertMajor"
        Me.txtGPSGeolocationUncertMajor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationUncertMajor.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationUncertMajor.TabIndex = 48
        '
        'txtGPSGeolocationUncertMinor
        '
        Me.txtGPSGeolocationUncertMinor.AcceptsReturn = True
        Me.txtGPSGeolocationUncertMinor.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationUncertMinor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationUncertMinor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationUncertMinor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationUncertMinor.Location = New System.Drawing.Point(112, 288)
        Me.txtGPSGeolocationUncertMinor.MaxLength = 0
        Me.txtGPSGeolocationUncertMinor.Name = "txtGPSGeolocationUncertMinor"
        Me.txtGPSGeolocationUncertMinor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationUncertMinor.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationUncertMinor.TabIndex = 47
        '
        'txtGPSGeolocationOrientMajor
        '
        Me.txtGPSGeolocationOrientMajor.AcceptsReturn = True
        Me.txtGPSGeolocationOrientMajor.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationOrientMajor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationOrientMajor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationOrientMajor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationOrientMajor.Location = New System.Drawing.Point(112, 312)
        Me.txtGPSGeolocationOrientMajor.MaxLength = 0
        Me.txtGPSGeolocationOrientMajor.Name = "txtGPSGeolocationOrientMajor"
        Me.txtGPSGeolocationOrientMajor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationOrientMajor.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationOrientMajor.TabIndex = 46
        '
        'txtGPSGeolocationUncertAltitude
        '
        Me.txtGPSGeolocationUncertAltitude.AcceptsReturn = True
        Me.txtGPSGeolocationUncertAltitude.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationUncertAltitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationUncertAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationUncertAltitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationUncertAltitude.Location = New System.Drawing.Point(112, 336)
        Me.txtGPSGeolocationUncertAltitude.MaxLength = 0
        Me.txtGPSGeolocationUncertAltitude.Name = "txtGPSGeolocationUncertAltitude"
        Me.txtGPSGeolocationUncertAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationUncertAltitude.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationUncertAltitude.TabIndex = 45
        '
        'txtGPSGeolocationConfidence
        '
        Me.txtGPSGeolocationConfidence.AcceptsReturn = True
        Me.txtGPSGeolocationConfidence.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationConfidence.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationConfidence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationConfidence.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationConfidence.Location = New System.Drawing.Point(112, 360)
        Me.txtGPSGeolocationConfidence.MaxLength = 0
        Me.txtGPSGeolocationConfidence.Name = "txtGPSGeolocationConfidence"
        Me.txtGPSGeolocationConfidence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationConfidence.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationConfidence.TabIndex = 44
        '
        'txtGPSGeolocationHorizSpeed
        '
        Me.txtGPSGeolocationHorizSpeed.AcceptsReturn = True
        Me.txtGPSGeolocationHorizSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationHorizSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationHorizSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationHorizSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationHorizSpeed.Location = New System.Drawing.Point(112, 384)
        Me.txtGPSGeolocationHorizSpeed.MaxLength = 0
        Me.txtGPSGeolocationHorizSpeed.Name = "txtGPSGeolocationHorizSpeed"
        Me.txtGPSGeolocationHorizSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationHorizSpeed.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationHorizSpeed.TabIndex = 43
        '
        'txtGPSGeolocationBearing
        '
        Me.txtGPSGeolocationBearing.AcceptsReturn = True
        Me.txtGPSGeolocationBearing.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationBearing.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationBearing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationBearing.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationBearing.Location = New System.Drawing.Point(112, 408)
        Me.txtGPSGeolocationBearing.MaxLength = 0
        Me.txtGPSGeolocationBearing.Name = "txtGPSGeolocationBearing"
        Me.txtGPSGeolocationBearing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationBearing.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationBearing.TabIndex = 42
        '
        'txtGPSGeolocationGPSTime
        '
        Me.txtGPSGeolocationGPSTime.AcceptsReturn = True
        Me.txtGPSGeolocationGPSTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSGeolocationGPSTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSGeolocationGPSTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSGeolocationGPSTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSGeolocationGPSTime.Location = New System.Drawing.Point(112, 432)
        Me.txtGPSGeolocationGPSTime.MaxLength = 0
        Me.txtGPSGeolocationGPSTime.Name = "txtGPSGeolocationGPSTime"
        Me.txtGPSGeolocationGPSTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSGeolocationGPSTime.Size = New System.Drawing.Size(49, 20)
        Me.txtGPSGeolocationGPSTime.TabIndex = 41
        '
        'lblGPSGEolocationAccuracy
        '
        Me.lblGPSGEolocationAccuracy.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGEolocationAccuracy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGEolocationAccuracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGEolocationAccuracy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGEolocationAccuracy.Location = New System.Drawing.Point(3, 70)
        Me.lblGPSGEolocationAccuracy.Name = "lblGPSGEolocationAccuracy"
        Me.lblGPSGEolocationAccuracy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGEolocationAccuracy.Size = New System.Drawing.Size(96, 17)
        Me.lblGPSGEolocationAccuracy.TabIndex = 74
        Me.lblGPSGEolocationAccuracy.Text = "Accuracy (3GPP)   "
        Me.lblGPSGEolocationAccuracy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationResponseTime
        '
        Me.lblGPSGeolocationResponseTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationResponseTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationResponseTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationResponseTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationResponseTime.Location = New System.Drawing.Point(8, 92)
        Me.lblGPSGeolocationResponseTime.Name = "lblGPSGeolocationResponseTime"
        Me.lblGPSGeolocationResponseTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationResponseTime.Size = New System.Drawing.Size(89, 17)
        Me.lblGPSGeolocationResponseTime.TabIndex = 73
        Me.lblGPSGeolocationResponseTime.Text = "Response Time (s)"
        '
        'lblGPSGeolocationResult
        '
        Me.lblGPSGeolocationResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationResult.Location = New System.Drawing.Point(72, 120)
        Me.lblGPSGeolocationResult.Name = "lblGPSGeolocationResult"
        Me.lblGPSGeolocationResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationResult.Size = New System.Drawing.Size(40, 17)
        Me.lblGPSGeolocationResult.TabIndex = 72
        Me.lblGPSGeolocationResult.Text = "Result"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(8, 116)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(152, 1)
        Me.Line4.TabIndex = 75
        '
        'lblGPSGeolocationDirection
        '
        Me.lblGPSGeolocationDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationDirection.Location = New System.Drawing.Point(56, 144)
        Me.lblGPSGeolocationDirection.Name = "lblGPSGeolocationDirection"
        Me.lblGPSGeolocationDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationDirection.Size = New System.Drawing.Size(49, 17)
        Me.lblGPSGeolocationDirection.TabIndex = 71
        Me.lblGPSGeolocationDirection.Text = "Direction"
        Me.lblGPSGeolocationDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationLat
        '
        Me.lblGPSGeolocationLat.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationLat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationLat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationLat.Location = New System.Drawing.Point(48, 168)
        Me.lblGPSGeolocationLat.Name = "lblGPSGeolocationLat"
        Me.lblGPSGeolocationLat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationLat.Size = New System.Drawing.Size(56, 17)
        Me.lblGPSGeolocationLat.TabIndex = 70
        Me.lblGPSGeolocationLat.Text = "Latitude"
        Me.lblGPSGeolocationLat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationLong
        '
        Me.lblGPSGeolocationLong.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationLong.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationLong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationLong.Location = New System.Drawing.Point(27, 192)
        Me.lblGPSGeolocationLong.Name = "lblGPSGeolocationLong"
        Me.lblGPSGeolocationLong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationLong.Size = New System.Drawing.Size(77, 17)
        Me.lblGPSGeolocationLong.TabIndex = 69
        Me.lblGPSGeolocationLong.Text = " Longitude"
        Me.lblGPSGeolocationLong.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationDirectionAltitude
        '
        Me.lblGPSGeolocationDirectionAltitude.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationDirectionAltitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationDirectionAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationDirectionAltitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationDirectionAltitude.Location = New System.Drawing.Point(16, 216)
        Me.lblGPSGeolocationDirectionAltitude.Name = "lblGPSGeolocationDirectionAltitude"
        Me.lblGPSGeolocationDirectionAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationDirectionAltitude.Size = New System.Drawing.Size(88, 17)
        Me.lblGPSGeolocationDirectionAltitude.TabIndex = 68
        Me.lblGPSGeolocationDirectionAltitude.Text = " Dir of Altitude"
        Me.lblGPSGeolocationDirectionAltitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationAltitude
        '
        Me.lblGPSGeolocationAltitude.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationAltitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationAltitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationAltitude.Location = New System.Drawing.Point(40, 240)
        Me.lblGPSGeolocationAltitude.Name = "lblGPSGeolocationAltitude"
        Me.lblGPSGeolocationAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationAltitude.Size = New System.Drawing.Size(65, 17)
        Me.lblGPSGeolocationAltitude.TabIndex = 67
        Me.lblGPSGeolocationAltitude.Text = "Altitude"
        Me.lblGPSGeolocationAltitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationUncertMajor
        '
        Me.lblGPSGeolocationUncertMajor.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationUncertMajor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationUncertMajor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationUncertMajor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationUncertMajor.Location = New System.Drawing.Point(3, 264)
        Me.lblGPSGeolocationUncertMajor.Name = "lblGPSGeolocationUncertMajor"
        Me.lblGPSGeolocationUncertMajor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationUncertMajor.Size = New System.Drawing.Size(105, 17)
        Me.lblGPSGeolocationUncertMajor.TabIndex = 66
        Me.lblGPSGeolocationUncertMajor.Text = " Uncert. Semi Major"
        Me.lblGPSGeolocationUncertMajor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationUncertMinor
        '
        Me.lblGPSGeolocationUncertMinor.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationUncertMinor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationUncertMinor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationUncertMinor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationUncertMinor.Location = New System.Drawing.Point(8, 288)
        Me.lblGPSGeolocationUncertMinor.Name = "lblGPSGeolocationUncertMinor"
        Me.lblGPSGeolocationUncertMinor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationUncertMinor.Size = New System.Drawing.Size(100, 17)
        Me.lblGPSGeolocationUncertMinor.TabIndex = 65
        Me.lblGPSGeolocationUncertMinor.Text = " Uncert. Semi Minor"
        Me.lblGPSGeolocationUncertMinor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationOrientMajor
        '
        Me.lblGPSGeolocationOrientMajor.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationOrientMajor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationOrientMajor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationOrientMajor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationOrientMajor.Location = New System.Drawing.Point(8, 312)
        Me.lblGPSGeolocationOrientMajor.Name = "lblGPSGeolocationOrientMajor"
        Me.lblGPSGeolocationOrientMajor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationOrientMajor.Size = New System.Drawing.Size(105, 17)
        Me.lblGPSGeolocationOrientMajor.TabIndex = 64
        Me.lblGPSGeolocationOrientMajor.Text = " Orient. of Major Axis"
        Me.lblGPSGeolocationOrientMajor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationUncertAltitude
        '
        Me.lblGPSGeolocationUncertAltitude.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationUncertAltitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationUncertAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationUncertAltitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationUncertAltitude.Location = New System.Drawing.Point(8, 336)
        Me.lblGPSGeolocationUncertAltitude.Name = "lblGPSGeolocationUncertAltitude"
        Me.lblGPSGeolocationUncertAltitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationUncertAltitude.Size = New System.Drawing.Size(97, 17)
        Me.lblGPSGeolocationUncertAltitude.TabIndex = 63
        Me.lblGPSGeolocationUncertAltitude.Text = "Uncert. Altitude"
        Me.lblGPSGeolocationUncertAltitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationConfidence
        '
        Me.lblGPSGeolocationConfidence.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationConfidence.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationConfidence.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationConfidence.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationConfidence.Location = New System.Drawing.Point(8, 360)
        Me.lblGPSGeolocationConfidence.Name = "lblGPSGeolocationConfidence"
        Me.lblGPSGeolocationConfidence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationConfidence.Size = New System.Drawing.Size(97, 17)
        Me.lblGPSGeolocationConfidence.TabIndex = 62
        Me.lblGPSGeolocationConfidence.Text = "Confidence"
        Me.lblGPSGeolocationConfidence.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationHorizSpeed
        '
        Me.lblGPSGeolocationHorizSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationHorizSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationHorizSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationHorizSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationHorizSpeed.Location = New System.Drawing.Point(8, 384)
        Me.lblGPSGeolocationHorizSpeed.Name = "lblGPSGeolocationHorizSpeed"
        Me.lblGPSGeolocationHorizSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationHorizSpeed.Size = New System.Drawing.Size(97, 17)
        Me.lblGPSGeolocationHorizSpeed.TabIndex = 61
        Me.lblGPSGeolocationHorizSpeed.Text = "Horizontal Speed"
        Me.lblGPSGeolocationHorizSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationBearing
        '
        Me.lblGPSGeolocationBearing.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationBearing.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationBearing.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationBearing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationBearing.Location = New System.Drawing.Point(8, 408)
        Me.lblGPSGeolocationBearing.Name = "lblGPSGeolocationBearing"
        Me.lblGPSGeolocationBearing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationBearing.Size = New System.Drawing.Size(97, 17)
        Me.lblGPSGeolocationBearing.TabIndex = 60
        Me.lblGPSGeolocationBearing.Text = "Bearing"
        Me.lblGPSGeolocationBearing.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGPSGeolocationGPSTime
        '
        Me.lblGPSGeolocationGPSTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSGeolocationGPSTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSGeolocationGPSTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSGeolocationGPSTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSGeolocationGPSTime.Location = New System.Drawing.Point(8, 432)
        Me.lblGPSGeolocationGPSTime.Name = "lblGPSGeolocationGPSTime"
        Me.lblGPSGeolocationGPSTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSGeolocationGPSTime.Size = New System.Drawing.Size(100, 17)
        Me.lblGPSGeolocationGPSTime.TabIndex = 59
        Me.lblGPSGeolocationGPSTime.Text = "  GPS Time of Week   "
        Me.lblGPSGeolocationGPSTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGPSCNOTracking
        '
        Me.frmGPSCNOTracking.BackColor = System.Drawing.SystemColors.Control
        Me.frmGPSCNOTracking.Controls.Add(Me.txtCNO)
        Me.frmGPSCNOTracking.Controls.Add(Me.cmdGPSCNOTrackingTest)
        Me.frmGPSCNOTracking.Controls.Add(Me.txtGPSCNOTrackingSatellite)
        Me.frmGPSCNOTracking.Controls.Add(Me.txtGPSCNOTrackingFrequency)
        Me.frmGPSCNOTracking.Controls.Add(Me.cmdGPSCNOTrackingNormal)
        Me.frmGPSCNOTracking.Controls.Add(Me.cmdGPSCNOTrackingStop)
        Me.frmGPSCNOTracking.Controls.Add(Me.cmdGPSCNOTrackingRetrieve)
        Me.frmGPSCNOTracking.Controls.Add(Me.lblGPSCNOTrackingSatellite)
        Me.frmGPSCNOTracking.Controls.Add(Me.lblGPSCNOTrackingFreq)
        Me.frmGPSCNOTracking.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGPSCNOTracking.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGPSCNOTracking.Location = New System.Drawing.Point(176, 56)
        Me.frmGPSCNOTracking.Name = "frmGPSCNOTracking"
        Me.frmGPSCNOTracking.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGPSCNOTracking.Size = New System.Drawing.Size(360, 456)
        Me.frmGPSCNOTracking.TabIndex = 31
        Me.frmGPSCNOTracking.TabStop = False
        Me.frmGPSCNOTracking.Text = "C/No Tracking"
        '
        'txtCNO
        '
        Me.txtCNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNO.Location = New System.Drawing.Point(16, 88)
        Me.txtCNO.Multiline = True
        Me.txtCNO.Name = "txtCNO"
        Me.txtCNO.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCNO.Size = New System.Drawing.Size(328, 360)
        Me.txtCNO.TabIndex = 51
        '
        'cmdGPSCNOTrackingTest
        '
        Me.cmdGPSCNOTrackingTest.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSCNOTrackingTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSCNOTrackingTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSCNOTrackingTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSCNOTrackingTest.Location = New System.Drawing.Point(72, 16)
        Me.cmdGPSCNOTrackingTest.Name = "cmdGPSCNOTrackingTest"
        Me.cmdGPSCNOTrackingTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSCNOTrackingTest.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSCNOTrackingTest.TabIndex = 34
        Me.cmdGPSCNOTrackingTest.Text = "Test"
        Me.cmdGPSCNOTrackingTest.UseVisualStyleBackColor = False
        '
        'txtGPSCNOTrackingSatellite
        '
        Me.txtGPSCNOTrackingSatellite.AcceptsReturn = True
        Me.txtGPSCNOTrackingSatellite.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSCNOTrackingSatellite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSCNOTrackingSatellite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSCNOTrackingSatellite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSCNOTrackingSatellite.Location = New System.Drawing.Point(104, 64)
        Me.txtGPSCNOTrackingSatellite.MaxLength = 2
        Me.txtGPSCNOTrackingSatellite.Name = "txtGPSCNOTrackingSatellite"
        Me.txtGPSCNOTrackingSatellite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSCNOTrackingSatellite.Size = New System.Drawing.Size(25, 20)
        Me.txtGPSCNOTrackingSatellite.TabIndex = 37
        Me.txtGPSCNOTrackingSatellite.Text = "1"
        Me.txtGPSCNOTrackingSatellite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPSCNOTrackingFrequency
        '
        Me.txtGPSCNOTrackingFrequency.AcceptsReturn = True
        Me.txtGPSCNOTrackingFrequency.BackColor = System.Drawing.SystemColors.Window
        Me.txtGPSCNOTrackingFrequency.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGPSCNOTrackingFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPSCNOTrackingFrequency.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGPSCNOTrackingFrequency.Location = New System.Drawing.Point(104, 40)
        Me.txtGPSCNOTrackingFrequency.MaxLength = 2
        Me.txtGPSCNOTrackingFrequency.Name = "txtGPSCNOTrackingFrequency"
        Me.txtGPSCNOTrackingFrequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGPSCNOTrackingFrequency.Size = New System.Drawing.Size(25, 20)
        Me.txtGPSCNOTrackingFrequency.TabIndex = 36
        Me.txtGPSCNOTrackingFrequency.Text = "1"
        Me.txtGPSCNOTrackingFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGPSCNOTrackingNormal
        '
        Me.cmdGPSCNOTrackingNormal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSCNOTrackingNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSCNOTrackingNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSCNOTrackingNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSCNOTrackingNormal.Location = New System.Drawing.Point(16, 16)
        Me.cmdGPSCNOTrackingNormal.Name = "cmdGPSCNOTrackingNormal"
        Me.cmdGPSCNOTrackingNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSCNOTrackingNormal.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSCNOTrackingNormal.TabIndex = 35
        Me.cmdGPSCNOTrackingNormal.Text = "Normal"
        Me.cmdGPSCNOTrackingNormal.UseVisualStyleBackColor = False
        '
        'cmdGPSCNOTrackingStop
        '
        Me.cmdGPSCNOTrackingStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSCNOTrackingStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSCNOTrackingStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSCNOTrackingStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSCNOTrackingStop.Location = New System.Drawing.Point(160, 16)
        Me.cmdGPSCNOTrackingStop.Name = "cmdGPSCNOTrackingStop"
        Me.cmdGPSCNOTrackingStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSCNOTrackingStop.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSCNOTrackingStop.TabIndex = 33
        Me.cmdGPSCNOTrackingStop.Text = "Stop"
        Me.cmdGPSCNOTrackingStop.UseVisualStyleBackColor = False
        '
        'cmdGPSCNOTrackingRetrieve
        '
        Me.cmdGPSCNOTrackingRetrieve.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGPSCNOTrackingRetrieve.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGPSCNOTrackingRetrieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGPSCNOTrackingRetrieve.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGPSCNOTrackingRetrieve.Location = New System.Drawing.Point(160, 40)
        Me.cmdGPSCNOTrackingRetrieve.Name = "cmdGPSCNOTrackingRetrieve"
        Me.cmdGPSCNOTrackingRetrieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGPSCNOTrackingRetrieve.Size = New System.Drawing.Size(57, 19)
        Me.cmdGPSCNOTrackingRetrieve.TabIndex = 32
        Me.cmdGPSCNOTrackingRetrieve.Text = "Retrieve"
        Me.cmdGPSCNOTrackingRetrieve.UseVisualStyleBackColor = False
        '
        'lblGPSCNOTrackingSatellite
        '
        Me.lblGPSCNOTrackingSatellite.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSCNOTrackingSatellite.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSCNOTrackingSatellite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSCNOTrackingSatellite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSCNOTrackingSatellite.Location = New System.Drawing.Point(24, 64)
        Me.lblGPSCNOTrackingSatellite.Name = "lblGPSCNOTrackingSatellite"
        Me.lblGPSCNOTrackingSatellite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSCNOTrackingSatellite.Size = New System.Drawing.Size(73, 17)
        Me.lblGPSCNOTrackingSatellite.TabIndex = 39
        Me.lblGPSCNOTrackingSatellite.Text = "Satellite (SVID)"
        '
        'lblGPSCNOTrackingFreq
        '
        Me.lblGPSCNOTrackingFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblGPSCNOTrackingFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPSCNOTrackingFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPSCNOTrackingFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPSCNOTrackingFreq.Location = New System.Drawing.Point(32, 40)
        Me.lblGPSCNOTrackingFreq.Name = "lblGPSCNOTrackingFreq"
        Me.lblGPSCNOTrackingFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPSCNOTrackingFreq.Size = New System.Drawing.Size(65, 17)
        Me.lblGPSCNOTrackingFreq.TabIndex = 38
        Me.lblGPSCNOTrackingFreq.Text = "Frequency (s)"
        '
        'frmSusp_Comp
        '
        Me.frmSusp_Comp.BackColor = System.Drawing.SystemColors.Control
        Me.frmSusp_Comp.Controls.Add(Me.cmdSUSPEND_COMP)
        Me.frmSusp_Comp.Controls.Add(Me.txtSUSPEND_COMP_Status)
        Me.frmSusp_Comp.Controls.Add(Me.optSUSPEND_COMP_Suspend)
        Me.frmSusp_Comp.Controls.Add(Me.optSUSPEND_COMP_RequestStatus)
        Me.frmSusp_Comp.Controls.Add(Me.optSUSPEND_COMP_UnSuspend)
        Me.frmSusp_Comp.Controls.Add(Me.comboSUSPEND_COMP_Component)
        Me.frmSusp_Comp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSusp_Comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSusp_Comp.Location = New System.Drawing.Point(816, 8)
        Me.frmSusp_Comp.Name = "frmSusp_Comp"
        Me.frmSusp_Comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSusp_Comp.Size = New System.Drawing.Size(169, 161)
        Me.frmSusp_Comp.TabIndex = 107
        Me.frmSusp_Comp.TabStop = False
        Me.frmSusp_Comp.Text = "SUSPEND_COMP"
        '
        'cmdSUSPEND_COMP
        '
        Me.cmdSUSPEND_COMP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSUSPEND_COMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSUSPEND_COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSUSPEND_COMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSUSPEND_COMP.Location = New System.Drawing.Point(48, 136)
        Me.cmdSUSPEND_COMP.Name = "cmdSUSPEND_COMP"
        Me.cmdSUSPEND_COMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSUSPEND_COMP.Size = New System.Drawing.Size(73, 19)
        Me.cmdSUSPEND_COMP.TabIndex = 108
        Me.cmdSUSPEND_COMP.Text = "Execute"
        Me.cmdSUSPEND_COMP.UseVisualStyleBackColor = False
        '
        'txtSUSPEND_COMP_Status
        '
        Me.txtSUSPEND_COMP_Status.AcceptsReturn = True
        Me.txtSUSPEND_COMP_Status.BackColor = System.Drawing.SystemColors.Window
        Me.txtSUSPEND_COMP_Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSUSPEND_COMP_Status.Enabled = False
        Me.txtSUSPEND_COMP_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSUSPEND_COMP_Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSUSPEND_COMP_Status.Location = New System.Drawing.Point(32, 112)
        Me.txtSUSPEND_COMP_Status.MaxLength = 0
        Me.txtSUSPEND_COMP_Status.Name = "txtSUSPEND_COMP_Status"
        Me.txtSUSPEND_COMP_Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSUSPEND_COMP_Status.Size = New System.Drawing.Size(105, 20)
        Me.txtSUSPEND_COMP_Status.TabIndex = 107
        Me.txtSUSPEND_COMP_Status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optSUSPEND_COMP_Suspend
        '
        Me.optSUSPEND_COMP_Suspend.BackColor = System.Drawing.SystemColors.Control
        Me.optSUSPEND_COMP_Suspend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSUSPEND_COMP_Suspend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSUSPEND_COMP_Suspend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSUSPEND_COMP_Suspend.Location = New System.Drawing.Point(24, 72)
        Me.optSUSPEND_COMP_Suspend.Name = "optSUSPEND_COMP_Suspend"
        Me.optSUSPEND_COMP_Suspend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSUSPEND_COMP_Suspend.Size = New System.Drawing.Size(129, 17)
        Me.optSUSPEND_COMP_Suspend.TabIndex = 106
        Me.optSUSPEND_COMP_Suspend.TabStop = True
        Me.optSUSPEND_COMP_Suspend.Text = "Suspend"
        Me.optSUSPEND_COMP_Suspend.UseVisualStyleBackColor = False
        '
        'optSUSPEND_COMP_RequestStatus
        '
        Me.optSUSPEND_COMP_RequestStatus.BackColor = System.Drawing.SystemColors.Control
        Me.optSUSPEND_COMP_RequestStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSUSPEND_COMP_RequestStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSUSPEND_COMP_RequestStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSUSPEND_COMP_RequestStatus.Location = New System.Drawing.Point(24, 88)
        Me.optSUSPEND_COMP_RequestStatus.Name = "optSUSPEND_COMP_RequestStatus"
        Me.optSUSPEND_COMP_RequestStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSUSPEND_COMP_RequestStatus.Size = New System.Drawing.Size(129, 17)
        Me.optSUSPEND_COMP_RequestStatus.TabIndex = 105
        Me.optSUSPEND_COMP_RequestStatus.TabStop = True
        Me.optSUSPEND_COMP_RequestStatus.Text = "Request Status"
        Me.optSUSPEND_COMP_RequestStatus.UseVisualStyleBackColor = False
        '
        'optSUSPEND_COMP_UnSuspend
        '
        Me.optSUSPEND_COMP_UnSuspend.BackColor = System.Drawing.SystemColors.Control
        Me.optSUSPEND_COMP_UnSuspend.Checked = True
        Me.optSUSPEND_COMP_UnSuspend.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSUSPEND_COMP_UnSuspend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSUSPEND_COMP_UnSuspend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSUSPEND_COMP_UnSuspend.Location = New System.Drawing.Point(24, 56)
        Me.optSUSPEND_COMP_UnSuspend.Name = "optSUSPEND_COMP_UnSuspend"
        Me.optSUSPEND_COMP_UnSuspend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSUSPEND_COMP_UnSuspend.Size = New System.Drawing.Size(129, 17)
        Me.optSUSPEND_COMP_UnSuspend.TabIndex = 104
        Me.optSUSPEND_COMP_UnSuspend.TabStop = True
        Me.optSUSPEND_COMP_UnSuspend.Text = "UnSuspend"
        Me.optSUSPEND_COMP_UnSuspend.UseVisualStyleBackColor = False
        '
        'comboSUSPEND_COMP_Component
        '
        Me.comboSUSPEND_COMP_Component.BackColor = System.Drawing.SystemColors.Window
        Me.comboSUSPEND_COMP_Component.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboSUSPEND_COMP_Component.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSUSPEND_COMP_Component.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSUSPEND_COMP_Component.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboSUSPEND_COMP_Component.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - Audio Manager", "01 - GPS Chipset"})
        Me.comboSUSPEND_COMP_Component.Location = New System.Drawing.Point(16, 24)
        Me.comboSUSPEND_COMP_Component.Name = "comboSUSPEND_COMP_Component"
        Me.comboSUSPEND_COMP_Component.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboSUSPEND_COMP_Component.Size = New System.Drawing.Size(145, 21)
        Me.comboSUSPEND_COMP_Component.TabIndex = 103
        '
        'frmGAMLogging
        '
        Me.frmGAMLogging.BackColor = System.Drawing.SystemColors.Control
        Me.frmGAMLogging.Controls.Add(Me.cmdGAMLoggingMMC)
        Me.frmGAMLogging.Controls.Add(Me.cmdGAMLoggingSEEM)
        Me.frmGAMLogging.Controls.Add(Me.cmdGAMLoggingStop)
        Me.frmGAMLogging.Controls.Add(Me.cmdGAMLoggingRTA)
        Me.frmGAMLogging.Controls.Add(Me.txtGAMLoggingMessageType)
        Me.frmGAMLogging.Controls.Add(Me.lblGAMLoggingMessageType)
        Me.frmGAMLogging.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGAMLogging.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGAMLogging.Location = New System.Drawing.Point(816, 168)
        Me.frmGAMLogging.Name = "frmGAMLogging"
        Me.frmGAMLogging.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGAMLogging.Size = New System.Drawing.Size(160, 96)
        Me.frmGAMLogging.TabIndex = 108
        Me.frmGAMLogging.TabStop = False
        Me.frmGAMLogging.Text = "Logging Mode"
        '
        'cmdGAMLoggingMMC
        '
        Me.cmdGAMLoggingMMC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMLoggingMMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMLoggingMMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMLoggingMMC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMLoggingMMC.Location = New System.Drawing.Point(72, 35)
        Me.cmdGAMLoggingMMC.Name = "cmdGAMLoggingMMC"
        Me.cmdGAMLoggingMMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMLoggingMMC.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMLoggingMMC.TabIndex = 89
        Me.cmdGAMLoggingMMC.Text = "MMC"
        Me.cmdGAMLoggingMMC.UseVisualStyleBackColor = False
        '
        'cmdGAMLoggingSEEM
        '
        Me.cmdGAMLoggingSEEM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMLoggingSEEM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMLoggingSEEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMLoggingSEEM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMLoggingSEEM.Location = New System.Drawing.Point(16, 35)
        Me.cmdGAMLoggingSEEM.Name = "cmdGAMLoggingSEEM"
        Me.cmdGAMLoggingSEEM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMLoggingSEEM.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMLoggingSEEM.TabIndex = 90
        Me.cmdGAMLoggingSEEM.Text = "SEEM"
        Me.cmdGAMLoggingSEEM.UseVisualStyleBackColor = False
        '
        'cmdGAMLoggingStop
        '
        Me.cmdGAMLoggingStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMLoggingStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMLoggingStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMLoggingStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMLoggingStop.Location = New System.Drawing.Point(72, 16)
        Me.cmdGAMLoggingStop.Name = "cmdGAMLoggingStop"
        Me.cmdGAMLoggingStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMLoggingStop.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMLoggingStop.TabIndex = 85
        Me.cmdGAMLoggingStop.Text = "Stop"
        Me.cmdGAMLoggingStop.UseVisualStyleBackColor = False
        '
        'cmdGAMLoggingRTA
        '
        Me.cmdGAMLoggingRTA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGAMLoggingRTA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGAMLoggingRTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGAMLoggingRTA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGAMLoggingRTA.Location = New System.Drawing.Point(16, 16)
        Me.cmdGAMLoggingRTA.Name = "cmdGAMLoggingRTA"
        Me.cmdGAMLoggingRTA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGAMLoggingRTA.Size = New System.Drawing.Size(57, 20)
        Me.cmdGAMLoggingRTA.TabIndex = 86
        Me.cmdGAMLoggingRTA.Text = "RTA Only"
        Me.cmdGAMLoggingRTA.UseVisualStyleBackColor = False
        '
        'txtGAMLoggingMessageType
        '
        Me.txtGAMLoggingMessageType.AcceptsReturn = True
        Me.txtGAMLoggingMessageType.BackColor = System.Drawing.SystemColors.Window
        Me.txtGAMLoggingMessageType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGAMLoggingMessageType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGAMLoggingMessageType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGAMLoggingMessageType.Location = New System.Drawing.Point(80, 64)
        Me.txtGAMLoggingMessageType.MaxLength = 8
        Me.txtGAMLoggingMessageType.Name = "txtGAMLoggingMessageType"
        Me.txtGAMLoggingMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGAMLoggingMessageType.Size = New System.Drawing.Size(72, 20)
        Me.txtGAMLoggingMessageType.TabIndex = 84
        Me.txtGAMLoggingMessageType.Text = "00000000"
        Me.txtGAMLoggingMessageType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGAMLoggingMessageType
        '
        Me.lblGAMLoggingMessageType.BackColor = System.Drawing.SystemColors.Control
        Me.lblGAMLoggingMessageType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGAMLoggingMessageType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGAMLoggingMessageType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGAMLoggingMessageType.Location = New System.Drawing.Point(8, 64)
        Me.lblGAMLoggingMessageType.Name = "lblGAMLoggingMessageType"
        Me.lblGAMLoggingMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGAMLoggingMessageType.Size = New System.Drawing.Size(56, 17)
        Me.lblGAMLoggingMessageType.TabIndex = 88
        Me.lblGAMLoggingMessageType.Text = "Msg Type"
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(992, 613)
        Me.Controls.Add(Me.frmGAMColdStart)
        Me.Controls.Add(Me.frmGPS)
        Me.Controls.Add(Me.frmSusp_Comp)
        Me.Controls.Add(Me.frmGAMLogging)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 640)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(1000, 640)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GPS Tester"
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGAMColdStart.ResumeLayout(False)
        Me.frmGPS.ResumeLayout(False)
        Me.frmGAMGPSAssistData.ResumeLayout(False)
        Me.frmGAMGPSAssistData.PerformLayout()
        Me.frmGAMTCXO.ResumeLayout(False)
        Me.frmGAMTCXO.PerformLayout()
        Me.frmGAMStartGeolocation.ResumeLayout(False)
        Me.frmGAMStartGeolocation.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.frmGAMGPSReset.ResumeLayout(False)
        Me.frmGPSLoggingMode.ResumeLayout(False)
        Me.frmGPSLoggingMode.PerformLayout()
        Me.frmGPSPowerControl.ResumeLayout(False)
        Me.frmGPSTestMode.ResumeLayout(False)
        Me.frmGPSGeolocation.ResumeLayout(False)
        Me.frmGPSGeolocation.PerformLayout()
        Me.frmGPSCNOTracking.ResumeLayout(False)
        Me.frmGPSCNOTracking.PerformLayout()
        Me.frmSusp_Comp.ResumeLayout(False)
        Me.frmSusp_Comp.PerformLayout()
        Me.frmGAMLogging.ResumeLayout(False)
        Me.frmGAMLogging.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
