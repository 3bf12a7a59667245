<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM11
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents ButtonStartGSMMode As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonSelectSpecificBCCH As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSelectSpecificBCCH As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxSelectSpecificBCCHChannel As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStartGSMIdleMode As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigLoopbackType As System.Windows.Forms.ComboBox
    Public WithEvents ButtonConfigLoopbackType As System.Windows.Forms.Button
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxChannelAssignMode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChannelAssignSlot As System.Windows.Forms.ComboBox
    Public WithEvents ButtonChannelAssign As System.Windows.Forms.Button
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonChannelRelease As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStopGSMMode As System.Windows.Forms.Button
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxChannelReconfigurePowerLevel As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TextBoxChannelReconfigureTSC As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChannelReconfigureBand As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxChannelReconfigureChannel As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChannelReconfigureMode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChannelReconfigureSlot As System.Windows.Forms.ComboBox
    Public WithEvents ButtonChannelReconfigure As System.Windows.Forms.Button
    Public WithEvents GroupBoxLoadRfNv As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxLoadRfNv = New System.Windows.Forms.GroupBox
        Me.ButtonStartGSMMode = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxSelectSpecificBCCH = New System.Windows.Forms.ComboBox
        Me.TextBoxSelectSpecificBCCHChannel = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonSelectSpecificBCCH = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonStartGSMIdleMode = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBoxConfigLoopbackType = New System.Windows.Forms.ComboBox
        Me.ButtonConfigLoopbackType = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBoxChannelAssignMode = New System.Windows.Forms.ComboBox
        Me.ComboBoxChannelAssignSlot = New System.Windows.Forms.ComboBox
        Me.ButtonChannelAssign = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonChannelRelease = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ButtonStopGSMMode = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBoxChannelReconfigurePowerLevel = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxChannelReconfigureTSC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxChannelReconfigureBand = New System.Windows.Forms.ComboBox
        Me.TextBoxChannelReconfigureChannel = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxChannelReconfigureMode = New System.Windows.Forms.ComboBox
        Me.ComboBoxChannelReconfigureSlot = New System.Windows.Forms.ComboBox
        Me.ButtonChannelReconfigure = New System.Windows.Forms.Button
        Me.GroupBoxLoadRfNv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLoadRfNv
        '
        Me.GroupBoxLoadRfNv.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLoadRfNv.Controls.Add(Me.ButtonStartGSMMode)
        Me.GroupBoxLoadRfNv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLoadRfNv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLoadRfNv.Location = New System.Drawing.Point(2, 26)
        Me.GroupBoxLoadRfNv.Name = "GroupBoxLoadRfNv"
        Me.GroupBoxLoadRfNv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLoadRfNv.Size = New System.Drawing.Size(103, 42)
        Me.GroupBoxLoadRfNv.TabIndex = 165
        Me.GroupBoxLoadRfNv.TabStop = False
        Me.GroupBoxLoadRfNv.Text = "Start GSM Mode"
        '
        'ButtonStartGSMMode
        '
        Me.ButtonStartGSMMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStartGSMMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStartGSMMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartGSMMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStartGSMMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStartGSMMode.Name = "ButtonStartGSMMode"
        Me.ButtonStartGSMMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStartGSMMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStartGSMMode.TabIndex = 19
        Me.ButtonStartGSMMode.Text = "Execute"
        Me.ButtonStartGSMMode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "GSM BER Commands"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ComboBoxSelectSpecificBCCH)
        Me.GroupBox1.Controls.Add(Me.TextBoxSelectSpecificBCCHChannel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ButtonSelectSpecificBCCH)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(127, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(135, 96)
        Me.GroupBox1.TabIndex = 167
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Specific BCCH"
        '
        'ComboBoxSelectSpecificBCCH
        '
        Me.ComboBoxSelectSpecificBCCH.FormattingEnabled = True
        Me.ComboBoxSelectSpecificBCCH.Items.AddRange(New Object() {"00 - PGSM 900", "01 - EGSM 900", "02 - PCS 1900", "03 - DCS 1800", "04 - CELL 850"})
        Me.ComboBoxSelectSpecificBCCH.Location = New System.Drawing.Point(9, 40)
        Me.ComboBoxSelectSpecificBCCH.Name = "ComboBoxSelectSpecificBCCH"
        Me.ComboBoxSelectSpecificBCCH.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxSelectSpecificBCCH.TabIndex = 38
        Me.ComboBoxSelectSpecificBCCH.Text = "Select Band"
        '
        'TextBoxSelectSpecificBCCHChannel
        '
        Me.TextBoxSelectSpecificBCCHChannel.AcceptsReturn = True
        Me.TextBoxSelectSpecificBCCHChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSelectSpecificBCCHChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSelectSpecificBCCHChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSelectSpecificBCCHChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSelectSpecificBCCHChannel.Location = New System.Drawing.Point(79, 17)
        Me.TextBoxSelectSpecificBCCHChannel.MaxLength = 0
        Me.TextBoxSelectSpecificBCCHChannel.Name = "TextBoxSelectSpecificBCCHChannel"
        Me.TextBoxSelectSpecificBCCHChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSelectSpecificBCCHChannel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxSelectSpecificBCCHChannel.TabIndex = 36
        Me.TextBoxSelectSpecificBCCHChannel.Text = "0"
        Me.TextBoxSelectSpecificBCCHChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(25, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Channel:"
        '
        'ButtonSelectSpecificBCCH
        '
        Me.ButtonSelectSpecificBCCH.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSelectSpecificBCCH.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSelectSpecificBCCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectSpecificBCCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSelectSpecificBCCH.Location = New System.Drawing.Point(39, 67)
        Me.ButtonSelectSpecificBCCH.Name = "ButtonSelectSpecificBCCH"
        Me.ButtonSelectSpecificBCCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSelectSpecificBCCH.Size = New System.Drawing.Size(64, 19)
        Me.ButtonSelectSpecificBCCH.TabIndex = 19
        Me.ButtonSelectSpecificBCCH.Text = "Execute"
        Me.ButtonSelectSpecificBCCH.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonStartGSMIdleMode)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(2, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(123, 42)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Start GSM Idle Mode"
        '
        'ButtonStartGSMIdleMode
        '
        Me.ButtonStartGSMIdleMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStartGSMIdleMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStartGSMIdleMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartGSMIdleMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStartGSMIdleMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStartGSMIdleMode.Name = "ButtonStartGSMIdleMode"
        Me.ButtonStartGSMIdleMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStartGSMIdleMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStartGSMIdleMode.TabIndex = 19
        Me.ButtonStartGSMIdleMode.Text = "Execute"
        Me.ButtonStartGSMIdleMode.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ComboBoxConfigLoopbackType)
        Me.GroupBox3.Controls.Add(Me.ButtonConfigLoopbackType)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(268, 26)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(135, 73)
        Me.GroupBox3.TabIndex = 169
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Config Loopback Type"
        '
        'ComboBoxConfigLoopbackType
        '
        Me.ComboBoxConfigLoopbackType.FormattingEnabled = True
        Me.ComboBoxConfigLoopbackType.Items.AddRange(New Object() {"00 - Disable", "01 - Type A", "02 - Type B", "03 - Type C"})
        Me.ComboBoxConfigLoopbackType.Location = New System.Drawing.Point(9, 18)
        Me.ComboBoxConfigLoopbackType.Name = "ComboBoxConfigLoopbackType"
        Me.ComboBoxConfigLoopbackType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxConfigLoopbackType.TabIndex = 38
        Me.ComboBoxConfigLoopbackType.Text = "Select Loopback Type"
        '
        'ButtonConfigLoopbackType
        '
        Me.ButtonConfigLoopbackType.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonConfigLoopbackType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonConfigLoopbackType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonConfigLoopbackType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonConfigLoopbackType.Location = New System.Drawing.Point(39, 45)
        Me.ButtonConfigLoopbackType.Name = "ButtonConfigLoopbackType"
        Me.ButtonConfigLoopbackType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonConfigLoopbackType.Size = New System.Drawing.Size(64, 19)
        Me.ButtonConfigLoopbackType.TabIndex = 19
        Me.ButtonConfigLoopbackType.Text = "Execute"
        Me.ButtonConfigLoopbackType.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ComboBoxChannelAssignMode)
        Me.GroupBox4.Controls.Add(Me.ComboBoxChannelAssignSlot)
        Me.GroupBox4.Controls.Add(Me.ButtonChannelAssign)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(268, 105)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(135, 100)
        Me.GroupBox4.TabIndex = 170
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Channel Assign"
        '
        'ComboBoxChannelAssignMode
        '
        Me.ComboBoxChannelAssignMode.FormattingEnabled = True
        Me.ComboBoxChannelAssignMode.Items.AddRange(New Object() {"00 - Speech Full Rate", "01 - Speech Half Rate", "02 - Speech EH Full Rate", "03 - AMR Full Rate", "04 - AMR Half Rate", "05 - Data 14.4k Full", "06 - Data 9.6k Full"})
        Me.ComboBoxChannelAssignMode.Location = New System.Drawing.Point(9, 45)
        Me.ComboBoxChannelAssignMode.Name = "ComboBoxChannelAssignMode"
        Me.ComboBoxChannelAssignMode.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxChannelAssignMode.TabIndex = 39
        Me.ComboBoxChannelAssignMode.Text = "Select Mode"
        '
        'ComboBoxChannelAssignSlot
        '
        Me.ComboBoxChannelAssignSlot.FormattingEnabled = True
        Me.ComboBoxChannelAssignSlot.Items.AddRange(New Object() {"00 - Slot 0", "01 - Slot 1", "02 - Slot 2", "03 - Slot 3", "04 - Slot 4", "05 - Slot 5", "06 - Slot 6", "07 - Slot 7"})
        Me.ComboBoxChannelAssignSlot.Location = New System.Drawing.Point(9, 18)
        Me.ComboBoxChannelAssignSlot.Name = "ComboBoxChannelAssignSlot"
        Me.ComboBoxChannelAssignSlot.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxChannelAssignSlot.TabIndex = 38
        Me.ComboBoxChannelAssignSlot.Text = "Select Slot"
        '
        'ButtonChannelAssign
        '
        Me.ButtonChannelAssign.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonChannelAssign.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonChannelAssign.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChannelAssign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonChannelAssign.Location = New System.Drawing.Point(39, 72)
        Me.ButtonChannelAssign.Name = "ButtonChannelAssign"
        Me.ButtonChannelAssign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonChannelAssign.Size = New System.Drawing.Size(64, 19)
        Me.ButtonChannelAssign.TabIndex = 19
        Me.ButtonChannelAssign.Text = "Execute"
        Me.ButtonChannelAssign.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ButtonChannelRelease)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(268, 211)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(103, 42)
        Me.GroupBox5.TabIndex = 171
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Channel Release"
        '
        'ButtonChannelRelease
        '
        Me.ButtonChannelRelease.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonChannelRelease.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonChannelRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChannelRelease.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonChannelRelease.Location = New System.Drawing.Point(20, 17)
        Me.ButtonChannelRelease.Name = "ButtonChannelRelease"
        Me.ButtonChannelRelease.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonChannelRelease.Size = New System.Drawing.Size(64, 19)
        Me.ButtonChannelRelease.TabIndex = 19
        Me.ButtonChannelRelease.Text = "Execute"
        Me.ButtonChannelRelease.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ButtonStopGSMMode)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(2, 118)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(103, 42)
        Me.GroupBox6.TabIndex = 172
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Stop GSM Mode"
        '
        'ButtonStopGSMMode
        '
        Me.ButtonStopGSMMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStopGSMMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStopGSMMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStopGSMMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStopGSMMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStopGSMMode.Name = "ButtonStopGSMMode"
        Me.ButtonStopGSMMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStopGSMMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStopGSMMode.TabIndex = 19
        Me.ButtonStopGSMMode.Text = "Execute"
        Me.ButtonStopGSMMode.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.TextBoxChannelReconfigurePowerLevel)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.TextBoxChannelReconfigureTSC)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.ComboBoxChannelReconfigureBand)
        Me.GroupBox7.Controls.Add(Me.TextBoxChannelReconfigureChannel)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.ComboBoxChannelReconfigureMode)
        Me.GroupBox7.Controls.Add(Me.ComboBoxChannelReconfigureSlot)
        Me.GroupBox7.Controls.Add(Me.ButtonChannelReconfigure)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(268, 259)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(135, 205)
        Me.GroupBox7.TabIndex = 173
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Channel Reconfigure"
        '
        'TextBoxChannelReconfigurePowerLevel
        '
        Me.TextBoxChannelReconfigurePowerLevel.AcceptsReturn = True
        Me.TextBoxChannelReconfigurePowerLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxChannelReconfigurePowerLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxChannelReconfigurePowerLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChannelReconfigurePowerLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxChannelReconfigurePowerLevel.Location = New System.Drawing.Point(78, 148)
        Me.TextBoxChannelReconfigurePowerLevel.MaxLength = 0
        Me.TextBoxChannelReconfigurePowerLevel.Name = "TextBoxChannelReconfigurePowerLevel"
        Me.TextBoxChannelReconfigurePowerLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxChannelReconfigurePowerLevel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxChannelReconfigurePowerLevel.TabIndex = 46
        Me.TextBoxChannelReconfigurePowerLevel.Text = "0"
        Me.TextBoxChannelReconfigurePowerLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(78, 17)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Power Level:"
        '
        'TextBoxChannelReconfigureTSC
        '
        Me.TextBoxChannelReconfigureTSC.AcceptsReturn = True
        Me.TextBoxChannelReconfigureTSC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxChannelReconfigureTSC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxChannelReconfigureTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChannelReconfigureTSC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxChannelReconfigureTSC.Location = New System.Drawing.Point(78, 67)
        Me.TextBoxChannelReconfigureTSC.MaxLength = 0
        Me.TextBoxChannelReconfigureTSC.Name = "TextBoxChannelReconfigureTSC"
        Me.TextBoxChannelReconfigureTSC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxChannelReconfigureTSC.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxChannelReconfigureTSC.TabIndex = 44
        Me.TextBoxChannelReconfigureTSC.Text = "0"
        Me.TextBoxChannelReconfigureTSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(43, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(30, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "TSC:"
        '
        'ComboBoxChannelReconfigureBand
        '
        Me.ComboBoxChannelReconfigureBand.FormattingEnabled = True
        Me.ComboBoxChannelReconfigureBand.Items.AddRange(New Object() {"00 - PGSM 900", "01 - EGSM 900", "02 - PCS 1900", "03 - DCS 1800", "04 - CELL 850"})
        Me.ComboBoxChannelReconfigureBand.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxChannelReconfigureBand.Name = "ComboBoxChannelReconfigureBand"
        Me.ComboBoxChannelReconfigureBand.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxChannelReconfigureBand.TabIndex = 43
        Me.ComboBoxChannelReconfigureBand.Text = "Select Band"
        '
        'TextBoxChannelReconfigureChannel
        '
        Me.TextBoxChannelReconfigureChannel.AcceptsReturn = True
        Me.TextBoxChannelReconfigureChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxChannelReconfigureChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxChannelReconfigureChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChannelReconfigureChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxChannelReconfigureChannel.Location = New System.Drawing.Point(78, 17)
        Me.TextBoxChannelReconfigureChannel.MaxLength = 0
        Me.TextBoxChannelReconfigureChannel.Name = "TextBoxChannelReconfigureChannel"
        Me.TextBoxChannelReconfigureChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxChannelReconfigureChannel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxChannelReconfigureChannel.TabIndex = 41
        Me.TextBoxChannelReconfigureChannel.Text = "0"
        Me.TextBoxChannelReconfigureChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Channel:"
        '
        'ComboBoxChannelReconfigureMode
        '
        Me.ComboBoxChannelReconfigureMode.FormattingEnabled = True
        Me.ComboBoxChannelReconfigureMode.Items.AddRange(New Object() {"00 - Speech Full Rate", "01 - Speech Half Rate", "02 - Speech EH Full Rate", "03 - AMR Full Rate", "04 - AMR Half Rate", "05 - Data 14.4k Full", "06 - Data 9.6k Full"})
        Me.ComboBoxChannelReconfigureMode.Location = New System.Drawing.Point(9, 121)
        Me.ComboBoxChannelReconfigureMode.Name = "ComboBoxChannelReconfigureMode"
        Me.ComboBoxChannelReconfigureMode.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxChannelReconfigureMode.TabIndex = 39
        Me.ComboBoxChannelReconfigureMode.Text = "Select Mode"
        '
        'ComboBoxChannelReconfigureSlot
        '
        Me.ComboBoxChannelReconfigureSlot.FormattingEnabled = True
        Me.ComboBoxChannelReconfigureSlot.Items.AddRange(New Object() {"00 - Slot 0", "01 - Slot 1", "02 - Slot 2", "03 - Slot 3", "04 - Slot 4", "05 - Slot 5", "06 - Slot 6", "07 - Slot 7"})
        Me.ComboBoxChannelReconfigureSlot.Location = New System.Drawing.Point(9, 94)
        Me.ComboBoxChannelReconfigureSlot.Name = "ComboBoxChannelReconfigureSlot"
        Me.ComboBoxChannelReconfigureSlot.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxChannelReconfigureSlot.TabIndex = 38
        Me.ComboBoxChannelReconfigureSlot.Text = "Select Slot"
        '
        'ButtonChannelReconfigure
        '
        Me.ButtonChannelReconfigure.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonChannelReconfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonChannelReconfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChannelReconfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonChannelReconfigure.Location = New System.Drawing.Point(39, 180)
        Me.ButtonChannelReconfigure.Name = "ButtonChannelReconfigure"
        Me.ButtonChannelReconfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonChannelReconfigure.Size = New System.Drawing.Size(64, 19)
        Me.ButtonChannelReconfigure.TabIndex = 19
        Me.ButtonChannelReconfigure.Text = "Execute"
        Me.ButtonChannelReconfigure.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM11
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBoxLoadRfNv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM11"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM11"
        Me.GroupBoxLoadRfNv.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
