Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Public WithEvents txtKEY_TEST As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdKeysJogdialRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysJogdialLeft As System.Windows.Forms.Button
    Public WithEvents lblKeysJogdial As System.Windows.Forms.Label
    Friend WithEvents txtKeyCode As System.Windows.Forms.TextBox
    Public WithEvents cmdKeyCode As System.Windows.Forms.Button
    Public WithEvents cmdKEYSSprkPhne As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optPressOnlyReleaseOnly As System.Windows.Forms.RadioButton
    Public WithEvents optPressRelease As System.Windows.Forms.RadioButton
    Public WithEvents cmdKeysCarrier2 As System.Windows.Forms.Button
    Public WithEvents cmdKeysCarrier1 As System.Windows.Forms.Button
    Public WithEvents cmdKeysHeadsetDP As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyDown As System.Windows.Forms.Button
    Public WithEvents optQCCommands As System.Windows.Forms.RadioButton
    Public WithEvents optPritatroCommands As System.Windows.Forms.RadioButton
    Public WithEvents cmdKeysClear As System.Windows.Forms.Button
    Public WithEvents cmdKeysHeadsetSP As System.Windows.Forms.Button
    Public WithEvents cmdKeysMessages As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyOK As System.Windows.Forms.Button
    Public WithEvents cmdKeysPound As System.Windows.Forms.Button
    Public WithEvents cmdKeys0 As System.Windows.Forms.Button
    Public WithEvents cmdKeysAsterik As System.Windows.Forms.Button
    Public WithEvents cmdKeys9 As System.Windows.Forms.Button
    Public WithEvents cmdKeys8 As System.Windows.Forms.Button
    Public WithEvents cmdKeys7 As System.Windows.Forms.Button
    Public WithEvents cmdKeys6 As System.Windows.Forms.Button
    Public WithEvents cmdKeys5 As System.Windows.Forms.Button
    Public WithEvents cmdKeys4 As System.Windows.Forms.Button
    Public WithEvents cmdKeys3 As System.Windows.Forms.Button
    Public WithEvents cmdKeys2 As System.Windows.Forms.Button
    Public WithEvents cmdKeys1 As System.Windows.Forms.Button
    Public WithEvents cmdKeysSmart As System.Windows.Forms.Button
    Public WithEvents cmdKeysVolDown As System.Windows.Forms.Button
    Public WithEvents cmdKeysVolUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyLeft As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysVAVR As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyCenterRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysScrollDown As System.Windows.Forms.Button
    Public WithEvents cmdKeysScrollUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysMenu As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyLeft As System.Windows.Forms.Button
    Public WithEvents cmdKeysEnd As System.Windows.Forms.Button
    Public WithEvents cmdKeysSend As System.Windows.Forms.Button
    Public WithEvents lblKeysNote As System.Windows.Forms.Label
    Public WithEvents lblKeysMisc As System.Windows.Forms.Label
    Public WithEvents lblKeysHeadset As System.Windows.Forms.Label
    Public WithEvents lblKeysVolume As System.Windows.Forms.Label
    Public WithEvents lblKeysScroll As System.Windows.Forms.Label
    Public WithEvents lblKeysJoystick As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmKEY_TEST = New System.Windows.Forms.GroupBox
        Me.CmdKeyTestStop = New System.Windows.Forms.Button
        Me.cmdKeyTestStart = New System.Windows.Forms.Button
        Me.txtKEY_TEST = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxKeysAllOthers = New System.Windows.Forms.GroupBox
        Me.cmdKeysJogdialRight = New System.Windows.Forms.Button
        Me.cmdKeysJogdialLeft = New System.Windows.Forms.Button
        Me.lblKeysJogdial = New System.Windows.Forms.Label
        Me.txtKeyCode = New System.Windows.Forms.TextBox
        Me.cmdKeyCode = New System.Windows.Forms.Button
        Me.cmdKEYSSprkPhne = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optPressOnlyReleaseOnly = New System.Windows.Forms.RadioButton
        Me.optPressRelease = New System.Windows.Forms.RadioButton
        Me.cmdKeysCarrier2 = New System.Windows.Forms.Button
        Me.cmdKeysCarrier1 = New System.Windows.Forms.Button
        Me.cmdKeysHeadsetDP = New System.Windows.Forms.Button
        Me.cmdKeysJoyRight = New System.Windows.Forms.Button
        Me.cmdKeysJoyDown = New System.Windows.Forms.Button
        Me.optQCCommands = New System.Windows.Forms.RadioButton
        Me.optMotorolaCommands = New System.Windows.Forms.RadioButton
        Me.cmdKeysClear = New System.Windows.Forms.Button
        Me.cmdKeysHeadsetSP = New System.Windows.Forms.Button
        Me.cmdKeysMessages = New System.Windows.Forms.Button
        Me.cmdKeysJoyOK = New System.Windows.Forms.Button
        Me.cmdKeysPound = New System.Windows.Forms.Button
        Me.cmdKeys0 = New System.Windows.Forms.Button
        Me.cmdKeysAsterik = New System.Windows.Forms.Button
        Me.cmdKeys9 = New System.Windows.Forms.Button
        Me.cmdKeys8 = New System.Windows.Forms.Button
        Me.cmdKeys7 = New System.Windows.Forms.Button
        Me.cmdKeys6 = New System.Windows.Forms.Button
        Me.cmdKeys5 = New System.Windows.Forms.Button
        Me.cmdKeys4 = New System.Windows.Forms.Button
        Me.cmdKeys3 = New System.Windows.Forms.Button
        Me.cmdKeys2 = New System.Windows.Forms.Button
        Me.cmdKeys1 = New System.Windows.Forms.Button
        Me.cmdKeysSmart = New System.Windows.Forms.Button
        Me.cmdKeysVolDown = New System.Windows.Forms.Button
        Me.cmdKeysVolUp = New System.Windows.Forms.Button
        Me.cmdKeysJoyLeft = New System.Windows.Forms.Button
        Me.cmdKeysJoyUp = New System.Windows.Forms.Button
        Me.cmdKeysVAVR = New System.Windows.Forms.Button
        Me.cmdKeysSoftkeyCenterRight = New System.Windows.Forms.Button
        Me.cmdKeysScrollDown = New System.Windows.Forms.Button
        Me.cmdKeysScrollUp = New System.Windows.Forms.Button
        Me.cmdKeysMenu = New System.Windows.Forms.Button
        Me.cmdKeysSoftkeyRight = New System.Windows.Forms.Button
        Me.cmdKeysSoftkeyLeft = New System.Windows.Forms.Button
        Me.cmdKeysEnd = New System.Windows.Forms.Button
        Me.cmdKeysSend = New System.Windows.Forms.Button
        Me.lblKeysNote = New System.Windows.Forms.Label
        Me.lblKeysMisc = New System.Windows.Forms.Label
        Me.lblKeysHeadset = New System.Windows.Forms.Label
        Me.lblKeysVolume = New System.Windows.Forms.Label
        Me.lblKeysScroll = New System.Windows.Forms.Label
        Me.lblKeysJoystick = New System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container()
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
        Me.RadioButtonKEYTEST3GSM = New System.Windows.Forms.RadioButton
        Me.RadioButtonKEYTEST3G = New System.Windows.Forms.RadioButton
        Me.RadioButtonKEYTESTAllOthers = New System.Windows.Forms.RadioButton
        Me.frmFlip = New System.Windows.Forms.GroupBox
        Me.ButtonFLIPOpen = New System.Windows.Forms.Button
        Me.ButtonFLIPClosed = New System.Windows.Forms.Button
        Me.cmdGetFlipState = New System.Windows.Forms.Button
        Me.ButtonBrowser = New System.Windows.Forms.Button
        Me.ButtonDiagMode = New System.Windows.Forms.Button
        Me.GroupBoxKeys3GSM = New System.Windows.Forms.GroupBox
        Me.Label3GSMKeypad = New System.Windows.Forms.Label
        Me.Button3GSMLeft = New System.Windows.Forms.Button
        Me.Button3GSMOK = New System.Windows.Forms.Button
        Me.Button3GSMMenu = New System.Windows.Forms.Button
        Me.Button3GSMCancel = New System.Windows.Forms.Button
        Me.Button3GSMRight = New System.Windows.Forms.Button
        Me.Button3GSMSend = New System.Windows.Forms.Button
        Me.Button3GSMNavUp = New System.Windows.Forms.Button
        Me.Button3GSMEnd = New System.Windows.Forms.Button
        Me.Button3GSMClear = New System.Windows.Forms.Button
        Me.Button3GSMHome = New System.Windows.Forms.Button
        Me.Button3GSMNavLeft = New System.Windows.Forms.Button
        Me.Button3GSMNavCenter = New System.Windows.Forms.Button
        Me.Button3GSMNavRight = New System.Windows.Forms.Button
        Me.Button3GSMHangup = New System.Windows.Forms.Button
        Me.Button3GSMMessaging = New System.Windows.Forms.Button
        Me.Button3GSMCarrier = New System.Windows.Forms.Button
        Me.Button3GSMNavDown = New System.Windows.Forms.Button
        Me.Button3GSMCamera = New System.Windows.Forms.Button
        Me.Button3GSMVAVR = New System.Windows.Forms.Button
        Me.Button3GSMActivate = New System.Windows.Forms.Button
        Me.Button3GSM1 = New System.Windows.Forms.Button
        Me.Button3GSM2 = New System.Windows.Forms.Button
        Me.Button3GSM3 = New System.Windows.Forms.Button
        Me.Button3GSM4 = New System.Windows.Forms.Button
        Me.Button3GSM5 = New System.Windows.Forms.Button
        Me.Button3GSM6 = New System.Windows.Forms.Button
        Me.Button3GSM7 = New System.Windows.Forms.Button
        Me.Button3GSM8 = New System.Windows.Forms.Button
        Me.Button3GSM9 = New System.Windows.Forms.Button
        Me.Button3GSM0 = New System.Windows.Forms.Button
        Me.Button3GSMStar = New System.Windows.Forms.Button
        Me.Button3GSMPound = New System.Windows.Forms.Button
        Me.Label3GSMMisc = New System.Windows.Forms.Label
        Me.Button3GSMSideUp = New System.Windows.Forms.Button
        Me.Button3GSMSideSelect = New System.Windows.Forms.Button
        Me.Button3GSMSideDown = New System.Windows.Forms.Button
        Me.Button3GSMPTT = New System.Windows.Forms.Button
        Me.Label3GSMJogRocker = New System.Windows.Forms.Label
        Me.Button3GSMJogRockerUp = New System.Windows.Forms.Button
        Me.Button3GSMJogRockerCenter = New System.Windows.Forms.Button
        Me.Button3GSMJogRockerDown = New System.Windows.Forms.Button
        Me.TextBox3GSMKeyCode = New System.Windows.Forms.TextBox
        Me.Button3GSMKeyCode = New System.Windows.Forms.Button
        Me.RadioButtonKEYS3G = New System.Windows.Forms.RadioButton
        Me.RadioButtonKEYSAllOthers = New System.Windows.Forms.RadioButton
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.frmFlip.SuspendLayout()
        Me.GroupBoxKeys3GSM.SuspendLayout()
        Me.frmKEY_TEST.SuspendLayout()
        Me.GroupBoxKeysAllOthers.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmKEY_TEST
        '
        Me.frmKEY_TEST.BackColor = System.Drawing.SystemColors.Control
        Me.frmKEY_TEST.Controls.Add(Me.CmdKeyTestStop)
        Me.frmKEY_TEST.Controls.Add(Me.cmdKeyTestStart)
        Me.frmKEY_TEST.Controls.Add(Me.txtKEY_TEST)
        Me.frmKEY_TEST.Controls.Add(Me.Label1)
        Me.frmKEY_TEST.Controls.Add(Me.RadioButtonKEYTEST3GSM)
        Me.frmKEY_TEST.Controls.Add(Me.RadioButtonKEYTEST3G)
        Me.frmKEY_TEST.Controls.Add(Me.RadioButtonKEYTESTAllOthers)
        Me.frmKEY_TEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmKEY_TEST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmKEY_TEST.Location = New System.Drawing.Point(191, 8)
        Me.frmKEY_TEST.Name = "frmKEY_TEST"
        Me.frmKEY_TEST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmKEY_TEST.Size = New System.Drawing.Size(305, 144)
        Me.frmKEY_TEST.TabIndex = 20
        Me.frmKEY_TEST.TabStop = False
        Me.frmKEY_TEST.Text = "KEY_TEST"
        '
        'CmdKeyTestStop
        '
        Me.CmdKeyTestStop.BackColor = System.Drawing.SystemColors.Control
        Me.CmdKeyTestStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdKeyTestStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdKeyTestStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdKeyTestStop.Location = New System.Drawing.Point(152, 112)
        Me.CmdKeyTestStop.Name = "CmdKeyTestStop"
        Me.CmdKeyTestStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdKeyTestStop.Size = New System.Drawing.Size(57, 25)
        Me.CmdKeyTestStop.TabIndex = 24
        Me.CmdKeyTestStop.Text = "Stop"
        '
        'cmdKeyTestStart
        '
        Me.cmdKeyTestStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeyTestStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeyTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeyTestStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeyTestStart.Location = New System.Drawing.Point(96, 112)
        Me.cmdKeyTestStart.Name = "cmdKeyTestStart"
        Me.cmdKeyTestStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeyTestStart.Size = New System.Drawing.Size(57, 25)
        Me.cmdKeyTestStart.TabIndex = 23
        Me.cmdKeyTestStart.Text = "Start"
        '
        'txtKEY_TEST
        '
        Me.txtKEY_TEST.AcceptsReturn = True
        Me.txtKEY_TEST.AutoSize = False
        Me.txtKEY_TEST.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKEY_TEST.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKEY_TEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKEY_TEST.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKEY_TEST.Location = New System.Drawing.Point(8, 72)
        Me.txtKEY_TEST.MaxLength = 0
        Me.txtKEY_TEST.Name = "txtKEY_TEST"
        Me.txtKEY_TEST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKEY_TEST.Size = New System.Drawing.Size(288, 25)
        Me.txtKEY_TEST.TabIndex = 22
        Me.txtKEY_TEST.Text = ""
        Me.txtKEY_TEST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(288, 32)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Press 'Start' to begin polling the radio for pressed keys.  Press 'Stop' to termi" & _
            "nate the polling."
        '
        'GroupBoxKeysAllOthers
        '
        Me.GroupBoxKeysAllOthers.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJogdialRight)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJogdialLeft)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysJogdial)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.txtKeyCode)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeyCode)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKEYSSprkPhne)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.GroupBox1)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysCarrier2)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysCarrier1)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysHeadsetDP)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJoyRight)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJoyDown)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.optQCCommands)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.optMotorolaCommands)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysClear)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysHeadsetSP)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysMessages)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJoyOK)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysPound)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys0)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysAsterik)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys9)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys8)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys7)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys6)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys5)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys4)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys3)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys2)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeys1)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysSmart)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysVolDown)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysVolUp)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJoyLeft)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysJoyUp)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysVAVR)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysSoftkeyCenterRight)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysScrollDown)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysScrollUp)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysMenu)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysSoftkeyRight)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysSoftkeyLeft)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysEnd)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.cmdKeysSend)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysNote)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysMisc)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysHeadset)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysVolume)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysScroll)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.lblKeysJoystick)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.ButtonBrowser)
        Me.GroupBoxKeysAllOthers.Controls.Add(Me.ButtonDiagMode)
        Me.GroupBoxKeysAllOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxKeysAllOthers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxKeysAllOthers.Location = New System.Drawing.Point(0, 8)
        Me.GroupBoxKeysAllOthers.Name = "GroupBoxKeysAllOthers"
        Me.GroupBoxKeysAllOthers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxKeysAllOthers.Size = New System.Drawing.Size(193, 600)
        Me.GroupBoxKeysAllOthers.TabIndex = 0
        Me.GroupBoxKeysAllOthers.TabStop = False
        Me.GroupBoxKeysAllOthers.Text = "KEYS"
        '
        'cmdKeysJogdialRight
        '
        Me.cmdKeysJogdialRight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJogdialRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJogdialRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJogdialRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJogdialRight.Location = New System.Drawing.Point(95, 528)
        Me.cmdKeysJogdialRight.Name = "cmdKeysJogdialRight"
        Me.cmdKeysJogdialRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJogdialRight.Size = New System.Drawing.Size(72, 25)
        Me.cmdKeysJogdialRight.TabIndex = 54
        Me.cmdKeysJogdialRight.Text = "Rotate Right"
        '
        'cmdKeysJogdialLeft
        '
        Me.cmdKeysJogdialLeft.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJogdialLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJogdialLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJogdialLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJogdialLeft.Location = New System.Drawing.Point(24, 528)
        Me.cmdKeysJogdialLeft.Name = "cmdKeysJogdialLeft"
        Me.cmdKeysJogdialLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJogdialLeft.Size = New System.Drawing.Size(72, 25)
        Me.cmdKeysJogdialLeft.TabIndex = 56
        Me.cmdKeysJogdialLeft.Text = "Rotate Left"
        '
        'lblKeysJogdial
        '
        Me.lblKeysJogdial.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysJogdial.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysJogdial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysJogdial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysJogdial.Location = New System.Drawing.Point(24, 512)
        Me.lblKeysJogdial.Name = "lblKeysJogdial"
        Me.lblKeysJogdial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysJogdial.Size = New System.Drawing.Size(49, 17)
        Me.lblKeysJogdial.TabIndex = 55
        Me.lblKeysJogdial.Text = "Jogdial"
        Me.lblKeysJogdial.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtKeyCode
        '
        Me.txtKeyCode.Location = New System.Drawing.Point(72, 568)
        Me.txtKeyCode.Name = "txtKeyCode"
        Me.txtKeyCode.Size = New System.Drawing.Size(40, 18)
        Me.txtKeyCode.TabIndex = 53
        Me.txtKeyCode.Text = ""
        Me.txtKeyCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdKeyCode
        '
        Me.cmdKeyCode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeyCode.CausesValidation = False
        Me.cmdKeyCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeyCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeyCode.Location = New System.Drawing.Point(8, 568)
        Me.cmdKeyCode.Name = "cmdKeyCode"
        Me.cmdKeyCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeyCode.Size = New System.Drawing.Size(56, 25)
        Me.cmdKeyCode.TabIndex = 52
        Me.cmdKeyCode.Text = "Key Code"
        '
        'cmdKEYSSprkPhne
        '
        Me.cmdKEYSSprkPhne.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKEYSSprkPhne.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKEYSSprkPhne.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKEYSSprkPhne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKEYSSprkPhne.Location = New System.Drawing.Point(8, 320)
        Me.cmdKEYSSprkPhne.Name = "cmdKEYSSprkPhne"
        Me.cmdKEYSSprkPhne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKEYSSprkPhne.Size = New System.Drawing.Size(41, 25)
        Me.cmdKEYSSprkPhne.TabIndex = 51
        Me.cmdKEYSSprkPhne.Text = "Spkr"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optPressOnlyReleaseOnly)
        Me.GroupBox1.Controls.Add(Me.optPressRelease)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 48)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'optPressOnlyReleaseOnly
        '
        Me.optPressOnlyReleaseOnly.BackColor = System.Drawing.SystemColors.Control
        Me.optPressOnlyReleaseOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPressOnlyReleaseOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPressOnlyReleaseOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPressOnlyReleaseOnly.Location = New System.Drawing.Point(4, 24)
        Me.optPressOnlyReleaseOnly.Name = "optPressOnlyReleaseOnly"
        Me.optPressOnlyReleaseOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPressOnlyReleaseOnly.Size = New System.Drawing.Size(148, 17)
        Me.optPressOnlyReleaseOnly.TabIndex = 49
        Me.optPressOnlyReleaseOnly.TabStop = True
        Me.optPressOnlyReleaseOnly.Text = "Press Only / Release Only"
        '
        'optPressRelease
        '
        Me.optPressRelease.BackColor = System.Drawing.SystemColors.Control
        Me.optPressRelease.Checked = True
        Me.optPressRelease.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPressRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPressRelease.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPressRelease.Location = New System.Drawing.Point(4, 8)
        Me.optPressRelease.Name = "optPressRelease"
        Me.optPressRelease.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPressRelease.Size = New System.Drawing.Size(137, 17)
        Me.optPressRelease.TabIndex = 48
        Me.optPressRelease.TabStop = True
        Me.optPressRelease.Text = "Press and Release"
        '
        'cmdKeysCarrier2
        '
        Me.cmdKeysCarrier2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysCarrier2.CausesValidation = False
        Me.cmdKeysCarrier2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysCarrier2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysCarrier2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysCarrier2.Location = New System.Drawing.Point(64, 472)
        Me.cmdKeysCarrier2.Name = "cmdKeysCarrier2"
        Me.cmdKeysCarrier2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysCarrier2.Size = New System.Drawing.Size(56, 25)
        Me.cmdKeysCarrier2.TabIndex = 48
        Me.cmdKeysCarrier2.Text = "Carrier 2"
        '
        'cmdKeysCarrier1
        '
        Me.cmdKeysCarrier1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysCarrier1.CausesValidation = False
        Me.cmdKeysCarrier1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysCarrier1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysCarrier1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysCarrier1.Location = New System.Drawing.Point(64, 448)
        Me.cmdKeysCarrier1.Name = "cmdKeysCarrier1"
        Me.cmdKeysCarrier1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysCarrier1.Size = New System.Drawing.Size(56, 25)
        Me.cmdKeysCarrier1.TabIndex = 39
        Me.cmdKeysCarrier1.Text = "Carrier 1"
        '
        'cmdKeysHeadsetDP
        '
        Me.cmdKeysHeadsetDP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysHeadsetDP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysHeadsetDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysHeadsetDP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysHeadsetDP.Location = New System.Drawing.Point(136, 472)
        Me.cmdKeysHeadsetDP.Name = "cmdKeysHeadsetDP"
        Me.cmdKeysHeadsetDP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysHeadsetDP.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysHeadsetDP.TabIndex = 40
        Me.cmdKeysHeadsetDP.Text = "DP"
        '
        'cmdKeysJoyRight
        '
        Me.cmdKeysJoyRight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJoyRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJoyRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJoyRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJoyRight.Location = New System.Drawing.Point(144, 376)
        Me.cmdKeysJoyRight.Name = "cmdKeysJoyRight"
        Me.cmdKeysJoyRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJoyRight.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysJoyRight.TabIndex = 30
        Me.cmdKeysJoyRight.Text = "Right"
        '
        'cmdKeysJoyDown
        '
        Me.cmdKeysJoyDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJoyDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJoyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJoyDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJoyDown.Location = New System.Drawing.Point(104, 400)
        Me.cmdKeysJoyDown.Name = "cmdKeysJoyDown"
        Me.cmdKeysJoyDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJoyDown.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysJoyDown.TabIndex = 28
        Me.cmdKeysJoyDown.Text = "Down"
        '
        'optQCCommands
        '
        Me.optQCCommands.BackColor = System.Drawing.SystemColors.Control
        Me.optQCCommands.Cursor = System.Windows.Forms.Cursors.Default
        Me.optQCCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optQCCommands.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQCCommands.Location = New System.Drawing.Point(16, 32)
        Me.optQCCommands.Name = "optQCCommands"
        Me.optQCCommands.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optQCCommands.Size = New System.Drawing.Size(137, 17)
        Me.optQCCommands.TabIndex = 47
        Me.optQCCommands.TabStop = True
        Me.optQCCommands.Text = "QC Commands"
        '
        'optMotorolaCommands
        '
        Me.optMotorolaCommands.BackColor = System.Drawing.SystemColors.Control
        Me.optMotorolaCommands.Checked = True
        Me.optMotorolaCommands.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMotorolaCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMotorolaCommands.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMotorolaCommands.Location = New System.Drawing.Point(16, 16)
        Me.optMotorolaCommands.Name = "optMotorolaCommands"
        Me.optMotorolaCommands.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMotorolaCommands.Size = New System.Drawing.Size(137, 17)
        Me.optMotorolaCommands.TabIndex = 46
        Me.optMotorolaCommands.TabStop = True
        Me.optMotorolaCommands.Text = "Motorola Commands"
        '
        'cmdKeysClear
        '
        Me.cmdKeysClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysClear.Location = New System.Drawing.Point(136, 280)
        Me.cmdKeysClear.Name = "cmdKeysClear"
        Me.cmdKeysClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysClear.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysClear.TabIndex = 45
        Me.cmdKeysClear.Text = "Clear"
        '
        'cmdKeysHeadsetSP
        '
        Me.cmdKeysHeadsetSP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysHeadsetSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysHeadsetSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysHeadsetSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysHeadsetSP.Location = New System.Drawing.Point(136, 448)
        Me.cmdKeysHeadsetSP.Name = "cmdKeysHeadsetSP"
        Me.cmdKeysHeadsetSP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysHeadsetSP.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysHeadsetSP.TabIndex = 41
        Me.cmdKeysHeadsetSP.Text = "SP"
        '
        'cmdKeysMessages
        '
        Me.cmdKeysMessages.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysMessages.CausesValidation = False
        Me.cmdKeysMessages.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysMessages.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysMessages.Location = New System.Drawing.Point(8, 448)
        Me.cmdKeysMessages.Name = "cmdKeysMessages"
        Me.cmdKeysMessages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysMessages.Size = New System.Drawing.Size(57, 25)
        Me.cmdKeysMessages.TabIndex = 38
        Me.cmdKeysMessages.Text = "Messages"
        '
        'cmdKeysJoyOK
        '
        Me.cmdKeysJoyOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJoyOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJoyOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJoyOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJoyOK.Location = New System.Drawing.Point(104, 376)
        Me.cmdKeysJoyOK.Name = "cmdKeysJoyOK"
        Me.cmdKeysJoyOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJoyOK.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysJoyOK.TabIndex = 37
        Me.cmdKeysJoyOK.Text = "OK"
        '
        'cmdKeysPound
        '
        Me.cmdKeysPound.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysPound.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysPound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysPound.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysPound.Location = New System.Drawing.Point(104, 304)
        Me.cmdKeysPound.Name = "cmdKeysPound"
        Me.cmdKeysPound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysPound.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeysPound.TabIndex = 3
        Me.cmdKeysPound.Text = "#"
        '
        'cmdKeys0
        '
        Me.cmdKeys0.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys0.Location = New System.Drawing.Point(80, 304)
        Me.cmdKeys0.Name = "cmdKeys0"
        Me.cmdKeys0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys0.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys0.TabIndex = 4
        Me.cmdKeys0.Text = "0"
        '
        'cmdKeysAsterik
        '
        Me.cmdKeysAsterik.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysAsterik.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysAsterik.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdKeysAsterik.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysAsterik.Location = New System.Drawing.Point(56, 304)
        Me.cmdKeysAsterik.Name = "cmdKeysAsterik"
        Me.cmdKeysAsterik.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysAsterik.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeysAsterik.TabIndex = 5
        Me.cmdKeysAsterik.Text = "*"
        '
        'cmdKeys9
        '
        Me.cmdKeys9.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys9.Location = New System.Drawing.Point(104, 280)
        Me.cmdKeys9.Name = "cmdKeys9"
        Me.cmdKeys9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys9.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys9.TabIndex = 6
        Me.cmdKeys9.Text = "9"
        '
        'cmdKeys8
        '
        Me.cmdKeys8.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys8.Location = New System.Drawing.Point(80, 280)
        Me.cmdKeys8.Name = "cmdKeys8"
        Me.cmdKeys8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys8.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys8.TabIndex = 7
        Me.cmdKeys8.Text = "8"
        '
        'cmdKeys7
        '
        Me.cmdKeys7.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys7.Location = New System.Drawing.Point(56, 280)
        Me.cmdKeys7.Name = "cmdKeys7"
        Me.cmdKeys7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys7.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys7.TabIndex = 8
        Me.cmdKeys7.Text = "7"
        '
        'cmdKeys6
        '
        Me.cmdKeys6.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys6.Location = New System.Drawing.Point(104, 256)
        Me.cmdKeys6.Name = "cmdKeys6"
        Me.cmdKeys6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys6.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys6.TabIndex = 9
        Me.cmdKeys6.Text = "6"
        '
        'cmdKeys5
        '
        Me.cmdKeys5.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys5.Location = New System.Drawing.Point(80, 256)
        Me.cmdKeys5.Name = "cmdKeys5"
        Me.cmdKeys5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys5.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys5.TabIndex = 10
        Me.cmdKeys5.Text = "5"
        '
        'cmdKeys4
        '
        Me.cmdKeys4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys4.Location = New System.Drawing.Point(56, 256)
        Me.cmdKeys4.Name = "cmdKeys4"
        Me.cmdKeys4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys4.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys4.TabIndex = 11
        Me.cmdKeys4.Text = "4"
        '
        'cmdKeys3
        '
        Me.cmdKeys3.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys3.Location = New System.Drawing.Point(104, 232)
        Me.cmdKeys3.Name = "cmdKeys3"
        Me.cmdKeys3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys3.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys3.TabIndex = 12
        Me.cmdKeys3.Text = "3"
        '
        'cmdKeys2
        '
        Me.cmdKeys2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys2.Location = New System.Drawing.Point(80, 232)
        Me.cmdKeys2.Name = "cmdKeys2"
        Me.cmdKeys2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys2.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys2.TabIndex = 13
        Me.cmdKeys2.Text = "2"
        '
        'cmdKeys1
        '
        Me.cmdKeys1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeys1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeys1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeys1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeys1.Location = New System.Drawing.Point(56, 232)
        Me.cmdKeys1.Name = "cmdKeys1"
        Me.cmdKeys1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeys1.Size = New System.Drawing.Size(25, 25)
        Me.cmdKeys1.TabIndex = 14
        Me.cmdKeys1.Text = "1"
        '
        'cmdKeysSmart
        '
        Me.cmdKeysSmart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysSmart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysSmart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysSmart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysSmart.Location = New System.Drawing.Point(8, 288)
        Me.cmdKeysSmart.Name = "cmdKeysSmart"
        Me.cmdKeysSmart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysSmart.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysSmart.TabIndex = 36
        Me.cmdKeysSmart.Text = "Smart"
        '
        'cmdKeysVolDown
        '
        Me.cmdKeysVolDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysVolDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysVolDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysVolDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysVolDown.Location = New System.Drawing.Point(8, 256)
        Me.cmdKeysVolDown.Name = "cmdKeysVolDown"
        Me.cmdKeysVolDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysVolDown.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysVolDown.TabIndex = 34
        Me.cmdKeysVolDown.Text = "Down"
        '
        'cmdKeysVolUp
        '
        Me.cmdKeysVolUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysVolUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysVolUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysVolUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysVolUp.Location = New System.Drawing.Point(8, 232)
        Me.cmdKeysVolUp.Name = "cmdKeysVolUp"
        Me.cmdKeysVolUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysVolUp.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysVolUp.TabIndex = 33
        Me.cmdKeysVolUp.Text = "Up"
        '
        'cmdKeysJoyLeft
        '
        Me.cmdKeysJoyLeft.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJoyLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJoyLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJoyLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJoyLeft.Location = New System.Drawing.Point(64, 376)
        Me.cmdKeysJoyLeft.Name = "cmdKeysJoyLeft"
        Me.cmdKeysJoyLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJoyLeft.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysJoyLeft.TabIndex = 29
        Me.cmdKeysJoyLeft.Text = "Left"
        '
        'cmdKeysJoyUp
        '
        Me.cmdKeysJoyUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysJoyUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysJoyUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysJoyUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysJoyUp.Location = New System.Drawing.Point(104, 352)
        Me.cmdKeysJoyUp.Name = "cmdKeysJoyUp"
        Me.cmdKeysJoyUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysJoyUp.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysJoyUp.TabIndex = 27
        Me.cmdKeysJoyUp.Text = "Up"
        '
        'cmdKeysVAVR
        '
        Me.cmdKeysVAVR.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysVAVR.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysVAVR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysVAVR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysVAVR.Location = New System.Drawing.Point(136, 232)
        Me.cmdKeysVAVR.Name = "cmdKeysVAVR"
        Me.cmdKeysVAVR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysVAVR.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysVAVR.TabIndex = 26
        Me.cmdKeysVAVR.Text = "VAVR"
        '
        'cmdKeysSoftkeyCenterRight
        '
        Me.cmdKeysSoftkeyCenterRight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysSoftkeyCenterRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysSoftkeyCenterRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysSoftkeyCenterRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysSoftkeyCenterRight.Location = New System.Drawing.Point(56, 152)
        Me.cmdKeysSoftkeyCenterRight.Name = "cmdKeysSoftkeyCenterRight"
        Me.cmdKeysSoftkeyCenterRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysSoftkeyCenterRight.Size = New System.Drawing.Size(73, 25)
        Me.cmdKeysSoftkeyCenterRight.TabIndex = 25
        Me.cmdKeysSoftkeyCenterRight.Text = "Center/Right"
        '
        'cmdKeysScrollDown
        '
        Me.cmdKeysScrollDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysScrollDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysScrollDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysScrollDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysScrollDown.Location = New System.Drawing.Point(8, 400)
        Me.cmdKeysScrollDown.Name = "cmdKeysScrollDown"
        Me.cmdKeysScrollDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysScrollDown.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysScrollDown.TabIndex = 19
        Me.cmdKeysScrollDown.Text = "Down"
        '
        'cmdKeysScrollUp
        '
        Me.cmdKeysScrollUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysScrollUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysScrollUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysScrollUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysScrollUp.Location = New System.Drawing.Point(8, 376)
        Me.cmdKeysScrollUp.Name = "cmdKeysScrollUp"
        Me.cmdKeysScrollUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysScrollUp.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysScrollUp.TabIndex = 18
        Me.cmdKeysScrollUp.Text = "Up"
        '
        'cmdKeysMenu
        '
        Me.cmdKeysMenu.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysMenu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysMenu.Location = New System.Drawing.Point(72, 184)
        Me.cmdKeysMenu.Name = "cmdKeysMenu"
        Me.cmdKeysMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysMenu.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysMenu.TabIndex = 17
        Me.cmdKeysMenu.Text = "Menu"
        '
        'cmdKeysSoftkeyRight
        '
        Me.cmdKeysSoftkeyRight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysSoftkeyRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysSoftkeyRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysSoftkeyRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysSoftkeyRight.Location = New System.Drawing.Point(136, 152)
        Me.cmdKeysSoftkeyRight.Name = "cmdKeysSoftkeyRight"
        Me.cmdKeysSoftkeyRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysSoftkeyRight.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysSoftkeyRight.TabIndex = 16
        Me.cmdKeysSoftkeyRight.Text = "Right"
        '
        'cmdKeysSoftkeyLeft
        '
        Me.cmdKeysSoftkeyLeft.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysSoftkeyLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysSoftkeyLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysSoftkeyLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysSoftkeyLeft.Location = New System.Drawing.Point(8, 152)
        Me.cmdKeysSoftkeyLeft.Name = "cmdKeysSoftkeyLeft"
        Me.cmdKeysSoftkeyLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysSoftkeyLeft.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysSoftkeyLeft.TabIndex = 15
        Me.cmdKeysSoftkeyLeft.Text = "Left"
        '
        'cmdKeysEnd
        '
        Me.cmdKeysEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysEnd.Location = New System.Drawing.Point(8, 184)
        Me.cmdKeysEnd.Name = "cmdKeysEnd"
        Me.cmdKeysEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysEnd.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysEnd.TabIndex = 2
        Me.cmdKeysEnd.Text = "End"
        '
        'cmdKeysSend
        '
        Me.cmdKeysSend.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKeysSend.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKeysSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeysSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKeysSend.Location = New System.Drawing.Point(136, 184)
        Me.cmdKeysSend.Name = "cmdKeysSend"
        Me.cmdKeysSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKeysSend.Size = New System.Drawing.Size(41, 25)
        Me.cmdKeysSend.TabIndex = 1
        Me.cmdKeysSend.Text = "Send"
        '
        'lblKeysNote
        '
        Me.lblKeysNote.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysNote.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysNote.Location = New System.Drawing.Point(8, 48)
        Me.lblKeysNote.Name = "lblKeysNote"
        Me.lblKeysNote.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysNote.Size = New System.Drawing.Size(180, 43)
        Me.lblKeysNote.TabIndex = 44
        Me.lblKeysNote.Text = "Note: All Keys listed are not supported on all phones and modes."
        Me.lblKeysNote.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKeysMisc
        '
        Me.lblKeysMisc.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysMisc.Location = New System.Drawing.Point(40, 432)
        Me.lblKeysMisc.Name = "lblKeysMisc"
        Me.lblKeysMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysMisc.Size = New System.Drawing.Size(49, 17)
        Me.lblKeysMisc.TabIndex = 43
        Me.lblKeysMisc.Text = "Misc"
        Me.lblKeysMisc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKeysHeadset
        '
        Me.lblKeysHeadset.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysHeadset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysHeadset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysHeadset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysHeadset.Location = New System.Drawing.Point(136, 432)
        Me.lblKeysHeadset.Name = "lblKeysHeadset"
        Me.lblKeysHeadset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysHeadset.Size = New System.Drawing.Size(52, 17)
        Me.lblKeysHeadset.TabIndex = 42
        Me.lblKeysHeadset.Text = "Headset"
        Me.lblKeysHeadset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKeysVolume
        '
        Me.lblKeysVolume.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysVolume.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysVolume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysVolume.Location = New System.Drawing.Point(8, 216)
        Me.lblKeysVolume.Name = "lblKeysVolume"
        Me.lblKeysVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysVolume.Size = New System.Drawing.Size(44, 17)
        Me.lblKeysVolume.TabIndex = 35
        Me.lblKeysVolume.Text = "Volume"
        Me.lblKeysVolume.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKeysScroll
        '
        Me.lblKeysScroll.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysScroll.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysScroll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysScroll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysScroll.Location = New System.Drawing.Point(8, 360)
        Me.lblKeysScroll.Name = "lblKeysScroll"
        Me.lblKeysScroll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysScroll.Size = New System.Drawing.Size(36, 17)
        Me.lblKeysScroll.TabIndex = 32
        Me.lblKeysScroll.Text = "Scroll"
        Me.lblKeysScroll.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKeysJoystick
        '
        Me.lblKeysJoystick.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeysJoystick.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKeysJoystick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeysJoystick.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKeysJoystick.Location = New System.Drawing.Point(104, 336)
        Me.lblKeysJoystick.Name = "lblKeysJoystick"
        Me.lblKeysJoystick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeysJoystick.Size = New System.Drawing.Size(49, 17)
        Me.lblKeysJoystick.TabIndex = 31
        Me.lblKeysJoystick.Text = "Joystick"
        Me.lblKeysJoystick.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'RadioButtonKEYTEST3GSM
        '
        Me.RadioButtonKEYTEST3GSM.Location = New System.Drawing.Point(8, 50)
        Me.RadioButtonKEYTEST3GSM.Name = "RadioButtonKEYTEST3GSM"
        Me.RadioButtonKEYTEST3GSM.Size = New System.Drawing.Size(92, 17)
        Me.RadioButtonKEYTEST3GSM.TabIndex = 100
        Me.RadioButtonKEYTEST3GSM.Text = "3GSM"
        '
        'RadioButtonKEYTEST3G
        '
        Me.RadioButtonKEYTEST3G.Location = New System.Drawing.Point(104, 50)
        Me.RadioButtonKEYTEST3G.Name = "RadioButtonKEYTEST3G"
        Me.RadioButtonKEYTEST3G.Size = New System.Drawing.Size(92, 17)
        Me.RadioButtonKEYTEST3G.TabIndex = 101
        Me.RadioButtonKEYTEST3G.Text = "3G"
        '
        'RadioButtonKEYTESTAllOthers
        '
        Me.RadioButtonKEYTESTAllOthers.Location = New System.Drawing.Point(200, 50)
        Me.RadioButtonKEYTESTAllOthers.Name = "RadioButtonKEYTESTAllOthers"
        Me.RadioButtonKEYTESTAllOthers.Size = New System.Drawing.Size(92, 17)
        Me.RadioButtonKEYTESTAllOthers.TabIndex = 102
        Me.RadioButtonKEYTESTAllOthers.Text = "All Others"
        Me.RadioButtonKEYTESTAllOthers.Checked = True
        '
        'frmFlip
        '
        Me.frmFlip.Location = New System.Drawing.Point(191, 152)
        Me.frmFlip.Controls.Add(Me.ButtonFLIPOpen)
        Me.frmFlip.Controls.Add(Me.ButtonFLIPClosed)
        Me.frmFlip.Controls.Add(Me.cmdGetFlipState)
        Me.frmFlip.Name = "frmFlip"
        Me.frmFlip.Size = New System.Drawing.Size(305, 56)
        Me.frmFlip.TabIndex = 103
        Me.frmFlip.Text = "FLIP"
        '
        'ButtonFLIPOpen
        '
        Me.ButtonFLIPOpen.Location = New System.Drawing.Point(8, 20)
        Me.ButtonFLIPOpen.Name = "ButtonFLIPOpen"
        Me.ButtonFLIPOpen.Size = New System.Drawing.Size(73, 25)
        Me.ButtonFLIPOpen.TabIndex = 104
        Me.ButtonFLIPOpen.Text = "Open"
        '
        'ButtonFLIPClosed
        '
        Me.ButtonFLIPClosed.Location = New System.Drawing.Point(88, 20)
        Me.ButtonFLIPClosed.Name = "ButtonFLIPClosed"
        Me.ButtonFLIPClosed.Size = New System.Drawing.Size(73, 25)
        Me.ButtonFLIPClosed.TabIndex = 105
        Me.ButtonFLIPClosed.Text = "Closed"
        '
        'cmdGetFlipState
        '
        Me.cmdGetFlipState.Location = New System.Drawing.Point(168, 20)
        Me.cmdGetFlipState.Name = "cmdGetFlipState"
        Me.cmdGetFlipState.Size = New System.Drawing.Size(89, 25)
        Me.cmdGetFlipState.TabIndex = 106
        Me.cmdGetFlipState.Text = "Get State"
        '
        'ButtonBrowser
        '
        Me.ButtonBrowser.Location = New System.Drawing.Point(8, 472)
        Me.ButtonBrowser.Name = "ButtonBrowser"
        Me.ButtonBrowser.Size = New System.Drawing.Size(57, 25)
        Me.ButtonBrowser.TabIndex = 107
        Me.ButtonBrowser.Text = "Browser"
        '
        'ButtonDiagMode
        '
        Me.ButtonDiagMode.Location = New System.Drawing.Point(120, 566)
        Me.ButtonDiagMode.Name = "ButtonDiagMode"
        Me.ButtonDiagMode.Size = New System.Drawing.Size(65, 25)
        Me.ButtonDiagMode.TabIndex = 108
        Me.ButtonDiagMode.Text = "Diag Mode"
        '
        'GroupBoxKeys3GSM
        '
        Me.GroupBoxKeys3GSM.Location = New System.Drawing.Point(191, 216)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Label3GSMKeypad)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMLeft)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMOK)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMMenu)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMCancel)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMRight)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMSend)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMNavUp)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMEnd)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMClear)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMHome)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMNavLeft)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMNavCenter)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMNavRight)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMHangup)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMMessaging)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMCarrier)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMNavDown)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMCamera)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMVAVR)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMActivate)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM1)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM2)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM3)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM4)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM5)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM6)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM7)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM8)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM9)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSM0)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMStar)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMPound)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Label3GSMMisc)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMSideUp)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMSideSelect)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMSideDown)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMPTT)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Label3GSMJogRocker)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMJogRockerUp)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMJogRockerCenter)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMJogRockerDown)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.TextBox3GSMKeyCode)
        Me.GroupBoxKeys3GSM.Controls.Add(Me.Button3GSMKeyCode)
        Me.GroupBoxKeys3GSM.Name = "GroupBoxKeys3GSM"
        Me.GroupBoxKeys3GSM.Size = New System.Drawing.Size(305, 368)
        Me.GroupBoxKeys3GSM.TabIndex = 109
        Me.GroupBoxKeys3GSM.Text = "KEYS 3G/GSM"
        '
        'Label3GSMKeypad
        '
        Me.Label3GSMKeypad.Location = New System.Drawing.Point(8, 14)
        Me.Label3GSMKeypad.Name = "Label3GSMKeypad"
        Me.Label3GSMKeypad.Size = New System.Drawing.Size(100, 16)
        Me.Label3GSMKeypad.TabIndex = 110
        Me.Label3GSMKeypad.Text = "Keypad"
        '
        'Button3GSMLeft
        '
        Me.Button3GSMLeft.Location = New System.Drawing.Point(8, 32)
        Me.Button3GSMLeft.Name = "Button3GSMLeft"
        Me.Button3GSMLeft.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMLeft.TabIndex = 111
        Me.Button3GSMLeft.Text = "Left"
        '
        'Button3GSMOK
        '
        Me.Button3GSMOK.Location = New System.Drawing.Point(66, 32)
        Me.Button3GSMOK.Name = "Button3GSMOK"
        Me.Button3GSMOK.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMOK.TabIndex = 112
        Me.Button3GSMOK.Text = "OK"
        '
        'Button3GSMMenu
        '
        Me.Button3GSMMenu.Location = New System.Drawing.Point(124, 32)
        Me.Button3GSMMenu.Name = "Button3GSMMenu"
        Me.Button3GSMMenu.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMMenu.TabIndex = 113
        Me.Button3GSMMenu.Text = "Menu"
        '
        'Button3GSMCancel
        '
        Me.Button3GSMCancel.Location = New System.Drawing.Point(182, 32)
        Me.Button3GSMCancel.Name = "Button3GSMCancel"
        Me.Button3GSMCancel.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMCancel.TabIndex = 114
        Me.Button3GSMCancel.Text = "Cancel"
        '
        'Button3GSMRight
        '
        Me.Button3GSMRight.Location = New System.Drawing.Point(240, 32)
        Me.Button3GSMRight.Name = "Button3GSMRight"
        Me.Button3GSMRight.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMRight.TabIndex = 115
        Me.Button3GSMRight.Text = "Right"
        '
        'Button3GSMSend
        '
        Me.Button3GSMSend.Location = New System.Drawing.Point(8, 60)
        Me.Button3GSMSend.Name = "Button3GSMSend"
        Me.Button3GSMSend.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMSend.TabIndex = 116
        Me.Button3GSMSend.Text = "Send"
        '
        'Button3GSMNavUp
        '
        Me.Button3GSMNavUp.Location = New System.Drawing.Point(66, 60)
        Me.Button3GSMNavUp.Name = "Button3GSMNavUp"
        Me.Button3GSMNavUp.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMNavUp.TabIndex = 117
        Me.Button3GSMNavUp.Text = "Nav Up"
        '
        'Button3GSMEnd
        '
        Me.Button3GSMEnd.Location = New System.Drawing.Point(124, 60)
        Me.Button3GSMEnd.Name = "Button3GSMEnd"
        Me.Button3GSMEnd.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMEnd.TabIndex = 118
        Me.Button3GSMEnd.Text = "End"
        '
        'Button3GSMClear
        '
        Me.Button3GSMClear.Location = New System.Drawing.Point(182, 60)
        Me.Button3GSMClear.Name = "Button3GSMClear"
        Me.Button3GSMClear.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMClear.TabIndex = 119
        Me.Button3GSMClear.Text = "Clear"
        '
        'Button3GSMHome
        '
        Me.Button3GSMHome.Location = New System.Drawing.Point(240, 60)
        Me.Button3GSMHome.Name = "Button3GSMHome"
        Me.Button3GSMHome.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMHome.TabIndex = 120
        Me.Button3GSMHome.Text = "Home"
        '
        'Button3GSMNavLeft
        '
        Me.Button3GSMNavLeft.Location = New System.Drawing.Point(8, 88)
        Me.Button3GSMNavLeft.Name = "Button3GSMNavLeft"
        Me.Button3GSMNavLeft.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMNavLeft.TabIndex = 121
        Me.Button3GSMNavLeft.Text = "Nav Left"
        '
        'Button3GSMNavCenter
        '
        Me.Button3GSMNavCenter.Location = New System.Drawing.Point(66, 88)
        Me.Button3GSMNavCenter.Name = "Button3GSMNavCenter"
        Me.Button3GSMNavCenter.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMNavCenter.TabIndex = 122
        Me.Button3GSMNavCenter.Text = "Nav Ctr"
        '
        'Button3GSMNavRight
        '
        Me.Button3GSMNavRight.Location = New System.Drawing.Point(124, 88)
        Me.Button3GSMNavRight.Name = "Button3GSMNavRight"
        Me.Button3GSMNavRight.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMNavRight.TabIndex = 123
        Me.Button3GSMNavRight.Text = "Nav Right"
        '
        'Button3GSMHangup
        '
        Me.Button3GSMHangup.Location = New System.Drawing.Point(182, 88)
        Me.Button3GSMHangup.Name = "Button3GSMHangup"
        Me.Button3GSMHangup.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMHangup.TabIndex = 124
        Me.Button3GSMHangup.Text = "Hangup"
        '
        'Button3GSMMessaging
        '
        Me.Button3GSMMessaging.Location = New System.Drawing.Point(240, 88)
        Me.Button3GSMMessaging.Name = "Button3GSMMessaging"
        Me.Button3GSMMessaging.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMMessaging.TabIndex = 125
        Me.Button3GSMMessaging.Text = "Msg"
        '
        'Button3GSMCarrier
        '
        Me.Button3GSMCarrier.Location = New System.Drawing.Point(8, 116)
        Me.Button3GSMCarrier.Name = "Button3GSMCarrier"
        Me.Button3GSMCarrier.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMCarrier.TabIndex = 126
        Me.Button3GSMCarrier.Text = "Carrier"
        '
        'Button3GSMNavDown
        '
        Me.Button3GSMNavDown.Location = New System.Drawing.Point(66, 116)
        Me.Button3GSMNavDown.Name = "Button3GSMNavDown"
        Me.Button3GSMNavDown.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMNavDown.TabIndex = 127
        Me.Button3GSMNavDown.Text = "Nav Down"
        '
        'Button3GSMCamera
        '
        Me.Button3GSMCamera.Location = New System.Drawing.Point(124, 116)
        Me.Button3GSMCamera.Name = "Button3GSMCamera"
        Me.Button3GSMCamera.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMCamera.TabIndex = 128
        Me.Button3GSMCamera.Text = "Camera"
        '
        'Button3GSMVAVR
        '
        Me.Button3GSMVAVR.Location = New System.Drawing.Point(182, 116)
        Me.Button3GSMVAVR.Name = "Button3GSMVAVR"
        Me.Button3GSMVAVR.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMVAVR.TabIndex = 129
        Me.Button3GSMVAVR.Text = "VAVR"
        '
        'Button3GSMActivate
        '
        Me.Button3GSMActivate.Location = New System.Drawing.Point(240, 116)
        Me.Button3GSMActivate.Name = "Button3GSMActivate"
        Me.Button3GSMActivate.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMActivate.TabIndex = 130
        Me.Button3GSMActivate.Text = "Activate"
        '
        'Button3GSM1
        '
        Me.Button3GSM1.Location = New System.Drawing.Point(8, 144)
        Me.Button3GSM1.Name = "Button3GSM1"
        Me.Button3GSM1.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM1.TabIndex = 131
        Me.Button3GSM1.Text = "1"
        '
        'Button3GSM2
        '
        Me.Button3GSM2.Location = New System.Drawing.Point(66, 144)
        Me.Button3GSM2.Name = "Button3GSM2"
        Me.Button3GSM2.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM2.TabIndex = 132
        Me.Button3GSM2.Text = "2"
        '
        'Button3GSM3
        '
        Me.Button3GSM3.Location = New System.Drawing.Point(124, 144)
        Me.Button3GSM3.Name = "Button3GSM3"
        Me.Button3GSM3.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM3.TabIndex = 133
        Me.Button3GSM3.Text = "3"
        '
        'Button3GSM4
        '
        Me.Button3GSM4.Location = New System.Drawing.Point(182, 144)
        Me.Button3GSM4.Name = "Button3GSM4"
        Me.Button3GSM4.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM4.TabIndex = 134
        Me.Button3GSM4.Text = "4"
        '
        'Button3GSM5
        '
        Me.Button3GSM5.Location = New System.Drawing.Point(240, 144)
        Me.Button3GSM5.Name = "Button3GSM5"
        Me.Button3GSM5.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM5.TabIndex = 135
        Me.Button3GSM5.Text = "5"
        '
        'Button3GSM6
        '
        Me.Button3GSM6.Location = New System.Drawing.Point(8, 172)
        Me.Button3GSM6.Name = "Button3GSM6"
        Me.Button3GSM6.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM6.TabIndex = 136
        Me.Button3GSM6.Text = "6"
        '
        'Button3GSM7
        '
        Me.Button3GSM7.Location = New System.Drawing.Point(66, 172)
        Me.Button3GSM7.Name = "Button3GSM7"
        Me.Button3GSM7.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM7.TabIndex = 137
        Me.Button3GSM7.Text = "7"
        '
        'Button3GSM8
        '
        Me.Button3GSM8.Location = New System.Drawing.Point(124, 172)
        Me.Button3GSM8.Name = "Button3GSM8"
        Me.Button3GSM8.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM8.TabIndex = 138
        Me.Button3GSM8.Text = "8"
        '
        'Button3GSM9
        '
        Me.Button3GSM9.Location = New System.Drawing.Point(182, 172)
        Me.Button3GSM9.Name = "Button3GSM9"
        Me.Button3GSM9.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM9.TabIndex = 139
        Me.Button3GSM9.Text = "9"
        '
        'Button3GSM0
        '
        Me.Button3GSM0.Location = New System.Drawing.Point(240, 172)
        Me.Button3GSM0.Name = "Button3GSM0"
        Me.Button3GSM0.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSM0.TabIndex = 140
        Me.Button3GSM0.Text = "0"
        '
        'Button3GSMStar
        '
        Me.Button3GSMStar.Location = New System.Drawing.Point(8, 200)
        Me.Button3GSMStar.Name = "Button3GSMStar"
        Me.Button3GSMStar.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMStar.TabIndex = 141
        Me.Button3GSMStar.Text = "*"
        '
        'Button3GSMPound
        '
        Me.Button3GSMPound.Location = New System.Drawing.Point(66, 200)
        Me.Button3GSMPound.Name = "Button3GSMPound"
        Me.Button3GSMPound.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMPound.TabIndex = 142
        Me.Button3GSMPound.Text = "#"
        '
        'Label3GSMMisc
        '
        Me.Label3GSMMisc.Location = New System.Drawing.Point(8, 232)
        Me.Label3GSMMisc.Name = "Label3GSMMisc"
        Me.Label3GSMMisc.Size = New System.Drawing.Size(100, 16)
        Me.Label3GSMMisc.TabIndex = 143
        Me.Label3GSMMisc.Text = "Misc"
        '
        'Button3GSMSideUp
        '
        Me.Button3GSMSideUp.Location = New System.Drawing.Point(8, 250)
        Me.Button3GSMSideUp.Name = "Button3GSMSideUp"
        Me.Button3GSMSideUp.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMSideUp.TabIndex = 144
        Me.Button3GSMSideUp.Text = "Side Up"
        '
        'Button3GSMSideSelect
        '
        Me.Button3GSMSideSelect.Location = New System.Drawing.Point(66, 250)
        Me.Button3GSMSideSelect.Name = "Button3GSMSideSelect"
        Me.Button3GSMSideSelect.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMSideSelect.TabIndex = 145
        Me.Button3GSMSideSelect.Text = "Side Sel"
        '
        'Button3GSMSideDown
        '
        Me.Button3GSMSideDown.Location = New System.Drawing.Point(124, 250)
        Me.Button3GSMSideDown.Name = "Button3GSMSideDown"
        Me.Button3GSMSideDown.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMSideDown.TabIndex = 146
        Me.Button3GSMSideDown.Text = "Side Down"
        '
        'Button3GSMPTT
        '
        Me.Button3GSMPTT.Location = New System.Drawing.Point(182, 250)
        Me.Button3GSMPTT.Name = "Button3GSMPTT"
        Me.Button3GSMPTT.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMPTT.TabIndex = 147
        Me.Button3GSMPTT.Text = "PTT"
        '
        'Label3GSMJogRocker
        '
        Me.Label3GSMJogRocker.Location = New System.Drawing.Point(8, 284)
        Me.Label3GSMJogRocker.Name = "Label3GSMJogRocker"
        Me.Label3GSMJogRocker.Size = New System.Drawing.Size(100, 16)
        Me.Label3GSMJogRocker.TabIndex = 148
        Me.Label3GSMJogRocker.Text = "Jog Rocker"
        '
        'Button3GSMJogRockerUp
        '
        Me.Button3GSMJogRockerUp.Location = New System.Drawing.Point(8, 302)
        Me.Button3GSMJogRockerUp.Name = "Button3GSMJogRockerUp"
        Me.Button3GSMJogRockerUp.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMJogRockerUp.TabIndex = 149
        Me.Button3GSMJogRockerUp.Text = "Up"
        '
        'Button3GSMJogRockerCenter
        '
        Me.Button3GSMJogRockerCenter.Location = New System.Drawing.Point(66, 302)
        Me.Button3GSMJogRockerCenter.Name = "Button3GSMJogRockerCenter"
        Me.Button3GSMJogRockerCenter.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMJogRockerCenter.TabIndex = 150
        Me.Button3GSMJogRockerCenter.Text = "Center"
        '
        'Button3GSMJogRockerDown
        '
        Me.Button3GSMJogRockerDown.Location = New System.Drawing.Point(124, 302)
        Me.Button3GSMJogRockerDown.Name = "Button3GSMJogRockerDown"
        Me.Button3GSMJogRockerDown.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMJogRockerDown.TabIndex = 151
        Me.Button3GSMJogRockerDown.Text = "Down"
        '
        'TextBox3GSMKeyCode
        '
        Me.TextBox3GSMKeyCode.Location = New System.Drawing.Point(8, 336)
        Me.TextBox3GSMKeyCode.Name = "TextBox3GSMKeyCode"
        Me.TextBox3GSMKeyCode.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3GSMKeyCode.TabIndex = 152
        Me.TextBox3GSMKeyCode.Text = ""
        '
        'Button3GSMKeyCode
        '
        Me.Button3GSMKeyCode.Location = New System.Drawing.Point(66, 334)
        Me.Button3GSMKeyCode.Name = "Button3GSMKeyCode"
        Me.Button3GSMKeyCode.Size = New System.Drawing.Size(56, 25)
        Me.Button3GSMKeyCode.TabIndex = 153
        Me.Button3GSMKeyCode.Text = "Key Code"
        '
        'RadioButtonKEYS3G
        '
        Me.RadioButtonKEYS3G.Location = New System.Drawing.Point(8, 612)
        Me.RadioButtonKEYS3G.Name = "RadioButtonKEYS3G"
        Me.RadioButtonKEYS3G.Size = New System.Drawing.Size(90, 17)
        Me.RadioButtonKEYS3G.TabIndex = 154
        Me.RadioButtonKEYS3G.Text = "3G Keys"
        '
        'RadioButtonKEYSAllOthers
        '
        Me.RadioButtonKEYSAllOthers.Location = New System.Drawing.Point(104, 612)
        Me.RadioButtonKEYSAllOthers.Name = "RadioButtonKEYSAllOthers"
        Me.RadioButtonKEYSAllOthers.Size = New System.Drawing.Size(110, 17)
        Me.RadioButtonKEYSAllOthers.TabIndex = 155
        Me.RadioButtonKEYSAllOthers.Text = "All Other Keys"
        Me.RadioButtonKEYSAllOthers.Checked = True
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(240, 610)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 156
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(264, 612)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(100, 17)
        Me.lblRadioConnection.TabIndex = 157
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(0, 636)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(498, 96)
        Me.txtStatus.TabIndex = 158
        Me.txtStatus.Text = ""
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FormKeys
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(498, 736)
        Me.Controls.Add(Me.frmKEY_TEST)
        Me.Controls.Add(Me.GroupBoxKeysAllOthers)
        Me.Controls.Add(Me.frmFlip)
        Me.Controls.Add(Me.GroupBoxKeys3GSM)
        Me.Controls.Add(Me.RadioButtonKEYS3G)
        Me.Controls.Add(Me.RadioButtonKEYSAllOthers)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.txtStatus)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Menu = Me.MainMenu1
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Keys"
        Me.frmKEY_TEST.ResumeLayout(False)
        Me.GroupBoxKeysAllOthers.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.frmFlip.ResumeLayout(False)
        Me.GroupBoxKeys3GSM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
