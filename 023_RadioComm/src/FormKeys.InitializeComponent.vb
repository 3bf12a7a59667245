Option Strict Off
Option Explicit On
Partial Friend Class FormKeys
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmKEY_TEST = New System.Windows.Forms.GroupBox
        Me.CmdKeyTestStop = New System.Windows.Forms.Button
        Me.cmdKeyTestStart = New System.Windows.Forms.Button
        Me.txtKEY_TEST = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.frmKeys = New System.Windows.Forms.GroupBox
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
        Me.frmKEY_TEST.SuspendLayout()
        Me.frmKeys.SuspendLayout()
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
        'frmKeys
        '
        Me.frmKeys.BackColor = System.Drawing.SystemColors.Control
        Me.frmKeys.Controls.Add(Me.cmdKeysJogdialRight)
        Me.frmKeys.Controls.Add(Me.cmdKeysJogdialLeft)
        Me.frmKeys.Controls.Add(Me.lblKeysJogdial)
        Me.frmKeys.Controls.Add(Me.txtKeyCode)
        Me.frmKeys.Controls.Add(Me.cmdKeyCode)
        Me.frmKeys.Controls.Add(Me.cmdKEYSSprkPhne)
        Me.frmKeys.Controls.Add(Me.GroupBox1)
        Me.frmKeys.Controls.Add(Me.cmdKeysCarrier2)
        Me.frmKeys.Controls.Add(Me.cmdKeysCarrier1)
        Me.frmKeys.Controls.Add(Me.cmdKeysHeadsetDP)
        Me.frmKeys.Controls.Add(Me.cmdKeysJoyRight)
        Me.frmKeys.Controls.Add(Me.cmdKeysJoyDown)
        Me.frmKeys.Controls.Add(Me.optQCCommands)
        Me.frmKeys.Controls.Add(Me.optMotorolaCommands)
        Me.frmKeys.Controls.Add(Me.cmdKeysClear)
        Me.frmKeys.Controls.Add(Me.cmdKeysHeadsetSP)
        Me.frmKeys.Controls.Add(Me.cmdKeysMessages)
        Me.frmKeys.Controls.Add(Me.cmdKeysJoyOK)
        Me.frmKeys.Controls.Add(Me.cmdKeysPound)
        Me.frmKeys.Controls.Add(Me.cmdKeys0)
        Me.frmKeys.Controls.Add(Me.cmdKeysAsterik)
        Me.frmKeys.Controls.Add(Me.cmdKeys9)
        Me.frmKeys.Controls.Add(Me.cmdKeys8)
        Me.frmKeys.Controls.Add(Me.cmdKeys7)
        Me.frmKeys.Controls.Add(Me.cmdKeys6)
        Me.frmKeys.Controls.Add(Me.cmdKeys5)
        Me.frmKeys.Controls.Add(Me.cmdKeys4)
        Me.frmKeys.Controls.Add(Me.cmdKeys3)
        Me.frmKeys.Controls.Add(Me.cmdKeys2)
        Me.frmKeys.Controls.Add(Me.cmdKeys1)
        Me.frmKeys.Controls.Add(Me.cmdKeysSmart)
        Me.frmKeys.Controls.Add(Me.cmdKeysVolDown)
        Me.frmKeys.Controls.Add(Me.cmdKeysVolUp)
        Me.frmKeys.Controls.Add(Me.cmdKeysJoyLeft)
        Me.frmKeys.Controls.Add(Me.cmdKeysJoyUp)
        Me.frmKeys.Controls.Add(Me.cmdKeysVAVR)
        Me.frmKeys.Controls.Add(Me.cmdKeysSoftkeyCenterRight)
        Me.frmKeys.Controls.Add(Me.cmdKeysScrollDown)
        Me.frmKeys.Controls.Add(Me.cmdKeysScrollUp)
        Me.frmKeys.Controls.Add(Me.cmdKeysMenu)
        Me.frmKeys.Controls.Add(Me.cmdKeysSoftkeyRight)
        Me.frmKeys.Controls.Add(Me.cmdKeysSoftkeyLeft)
        Me.frmKeys.Controls.Add(Me.cmdKeysEnd)
        Me.frmKeys.Controls.Add(Me.cmdKeysSend)
        Me.frmKeys.Controls.Add(Me.lblKeysNote)
        Me.frmKeys.Controls.Add(Me.lblKeysMisc)
        Me.frmKeys.Controls.Add(Me.lblKeysHeadset)
        Me.frmKeys.Controls.Add(Me.lblKeysVolume)
        Me.frmKeys.Controls.Add(Me.lblKeysScroll)
        Me.frmKeys.Controls.Add(Me.lblKeysJoystick)
        Me.frmKeys.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmKeys.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmKeys.Location = New System.Drawing.Point(0, 8)
        Me.frmKeys.Name = "frmKeys"
        Me.frmKeys.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmKeys.Size = New System.Drawing.Size(193, 600)
        Me.frmKeys.TabIndex = 0
        Me.frmKeys.TabStop = False
        Me.frmKeys.Text = "KEYS"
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
        'FormKeys
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(498, 607)
        Me.Controls.Add(Me.frmKEY_TEST)
        Me.Controls.Add(Me.frmKeys)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "FormKeys"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Keys"
        Me.frmKEY_TEST.ResumeLayout(False)
        Me.frmKeys.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
