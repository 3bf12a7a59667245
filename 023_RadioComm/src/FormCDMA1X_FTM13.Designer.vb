<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM13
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxLoadRfNv = New System.Windows.Forms.GroupBox()
        Me.ButtonStartWCDMAMode = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonStartWCDMAIdleMode = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonStopWCDMAMode = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAcquisitionARFCN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonAcquisition = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBoxRMCChanSetupChanCode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanSetupPriCPICH = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanSetupPowerLevel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanSetupScramCode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxRMCChanSetupRMCType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRMCChanSetupStepSize = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRMCChanSetupPCA = New System.Windows.Forms.ComboBox()
        Me.ButtonRMCChanSetup = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxConfigULDLTFCS = New System.Windows.Forms.ComboBox()
        Me.TextBoxConfigULDLTFCS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonConfigULDLTFCS = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxRMCChanReconfigChanCode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigPriCPICH = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigPowerLevel = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigScramCode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxRMCChanReconfigRMCType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRMCChanReconfigStepSize = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRMCChanReconfigPCA = New System.Windows.Forms.ComboBox()
        Me.ButtonRMCChanReconfig = New System.Windows.Forms.Button()
        Me.TextBoxRMCChanReconfigBetaC = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigBetaD = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigPowerOffset = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigN312 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBoxRMCChanReconfigN313 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRMCChanReconfigN315 = New System.Windows.Forms.ComboBox()
        Me.TextBoxRMCChanReconfigT312 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigT313 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxRMCChanReconfigARFCN = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBoxLoadRfNv.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLoadRfNv
        '
        Me.GroupBoxLoadRfNv.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLoadRfNv.Controls.Add(Me.ButtonStartWCDMAMode)
        Me.GroupBoxLoadRfNv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLoadRfNv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLoadRfNv.Location = New System.Drawing.Point(2, 26)
        Me.GroupBoxLoadRfNv.Name = "GroupBoxLoadRfNv"
        Me.GroupBoxLoadRfNv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLoadRfNv.Size = New System.Drawing.Size(119, 42)
        Me.GroupBoxLoadRfNv.TabIndex = 165
        Me.GroupBoxLoadRfNv.TabStop = False
        Me.GroupBoxLoadRfNv.Text = "Start WCDMA Mode"
        '
        'ButtonStartWCDMAMode
        '
        Me.ButtonStartWCDMAMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStartWCDMAMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStartWCDMAMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartWCDMAMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStartWCDMAMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStartWCDMAMode.Name = "ButtonStartWCDMAMode"
        Me.ButtonStartWCDMAMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStartWCDMAMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStartWCDMAMode.TabIndex = 19
        Me.ButtonStartWCDMAMode.Text = "Execute"
        Me.ButtonStartWCDMAMode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 13)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "WCDMA BER Commands"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonStartWCDMAIdleMode)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(2, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(144, 42)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Start WCDMA Idle Mode"
        '
        'ButtonStartWCDMAIdleMode
        '
        Me.ButtonStartWCDMAIdleMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStartWCDMAIdleMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStartWCDMAIdleMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartWCDMAIdleMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStartWCDMAIdleMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStartWCDMAIdleMode.Name = "ButtonStartWCDMAIdleMode"
        Me.ButtonStartWCDMAIdleMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStartWCDMAIdleMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStartWCDMAIdleMode.TabIndex = 19
        Me.ButtonStartWCDMAIdleMode.Text = "Execute"
        Me.ButtonStartWCDMAIdleMode.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ButtonStopWCDMAMode)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(2, 118)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(119, 42)
        Me.GroupBox6.TabIndex = 172
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Stop WCDMA Mode"
        '
        'ButtonStopWCDMAMode
        '
        Me.ButtonStopWCDMAMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStopWCDMAMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStopWCDMAMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStopWCDMAMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStopWCDMAMode.Location = New System.Drawing.Point(20, 17)
        Me.ButtonStopWCDMAMode.Name = "ButtonStopWCDMAMode"
        Me.ButtonStopWCDMAMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStopWCDMAMode.Size = New System.Drawing.Size(64, 19)
        Me.ButtonStopWCDMAMode.TabIndex = 19
        Me.ButtonStopWCDMAMode.Text = "Execute"
        Me.ButtonStopWCDMAMode.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.TextBoxAcquisitionARFCN)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.ButtonAcquisition)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(2, 169)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(135, 66)
        Me.GroupBox8.TabIndex = 174
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Acquisition"
        '
        'TextBoxAcquisitionARFCN
        '
        Me.TextBoxAcquisitionARFCN.AcceptsReturn = True
        Me.TextBoxAcquisitionARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAcquisitionARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAcquisitionARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAcquisitionARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAcquisitionARFCN.Location = New System.Drawing.Point(68, 16)
        Me.TextBoxAcquisitionARFCN.MaxLength = 0
        Me.TextBoxAcquisitionARFCN.Name = "TextBoxAcquisitionARFCN"
        Me.TextBoxAcquisitionARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAcquisitionARFCN.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxAcquisitionARFCN.TabIndex = 41
        Me.TextBoxAcquisitionARFCN.Text = "0"
        Me.TextBoxAcquisitionARFCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(14, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "ARFCN:"
        '
        'ButtonAcquisition
        '
        Me.ButtonAcquisition.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAcquisition.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAcquisition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAcquisition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAcquisition.Location = New System.Drawing.Point(35, 42)
        Me.ButtonAcquisition.Name = "ButtonAcquisition"
        Me.ButtonAcquisition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAcquisition.Size = New System.Drawing.Size(64, 19)
        Me.ButtonAcquisition.TabIndex = 19
        Me.ButtonAcquisition.Text = "Execute"
        Me.ButtonAcquisition.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.TextBoxRMCChanSetupChanCode)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.TextBoxRMCChanSetupPriCPICH)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.TextBoxRMCChanSetupPowerLevel)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.TextBoxRMCChanSetupScramCode)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.ComboBoxRMCChanSetupRMCType)
        Me.GroupBox9.Controls.Add(Me.ComboBoxRMCChanSetupStepSize)
        Me.GroupBox9.Controls.Add(Me.ComboBoxRMCChanSetupPCA)
        Me.GroupBox9.Controls.Add(Me.ButtonRMCChanSetup)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(2, 241)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(135, 232)
        Me.GroupBox9.TabIndex = 175
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "RMC Chan Setup"
        '
        'TextBoxRMCChanSetupChanCode
        '
        Me.TextBoxRMCChanSetupChanCode.AcceptsReturn = True
        Me.TextBoxRMCChanSetupChanCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanSetupChanCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanSetupChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanSetupChanCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanSetupChanCode.Location = New System.Drawing.Point(79, 174)
        Me.TextBoxRMCChanSetupChanCode.MaxLength = 0
        Me.TextBoxRMCChanSetupChanCode.Name = "TextBoxRMCChanSetupChanCode"
        Me.TextBoxRMCChanSetupChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanSetupChanCode.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanSetupChanCode.TabIndex = 50
        Me.TextBoxRMCChanSetupChanCode.Text = "0"
        Me.TextBoxRMCChanSetupChanCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(7, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(67, 17)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Chan Code:"
        '
        'TextBoxRMCChanSetupPriCPICH
        '
        Me.TextBoxRMCChanSetupPriCPICH.AcceptsReturn = True
        Me.TextBoxRMCChanSetupPriCPICH.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanSetupPriCPICH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanSetupPriCPICH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanSetupPriCPICH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanSetupPriCPICH.Location = New System.Drawing.Point(79, 148)
        Me.TextBoxRMCChanSetupPriCPICH.MaxLength = 0
        Me.TextBoxRMCChanSetupPriCPICH.Name = "TextBoxRMCChanSetupPriCPICH"
        Me.TextBoxRMCChanSetupPriCPICH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanSetupPriCPICH.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanSetupPriCPICH.TabIndex = 48
        Me.TextBoxRMCChanSetupPriCPICH.Text = "0"
        Me.TextBoxRMCChanSetupPriCPICH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(7, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(67, 17)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Pri CPICH:"
        '
        'TextBoxRMCChanSetupPowerLevel
        '
        Me.TextBoxRMCChanSetupPowerLevel.AcceptsReturn = True
        Me.TextBoxRMCChanSetupPowerLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanSetupPowerLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanSetupPowerLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanSetupPowerLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanSetupPowerLevel.Location = New System.Drawing.Point(78, 43)
        Me.TextBoxRMCChanSetupPowerLevel.MaxLength = 0
        Me.TextBoxRMCChanSetupPowerLevel.Name = "TextBoxRMCChanSetupPowerLevel"
        Me.TextBoxRMCChanSetupPowerLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanSetupPowerLevel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanSetupPowerLevel.TabIndex = 46
        Me.TextBoxRMCChanSetupPowerLevel.Text = "0"
        Me.TextBoxRMCChanSetupPowerLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Power Level:"
        '
        'TextBoxRMCChanSetupScramCode
        '
        Me.TextBoxRMCChanSetupScramCode.AcceptsReturn = True
        Me.TextBoxRMCChanSetupScramCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanSetupScramCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanSetupScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanSetupScramCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanSetupScramCode.Location = New System.Drawing.Point(78, 67)
        Me.TextBoxRMCChanSetupScramCode.MaxLength = 0
        Me.TextBoxRMCChanSetupScramCode.Name = "TextBoxRMCChanSetupScramCode"
        Me.TextBoxRMCChanSetupScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanSetupScramCode.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanSetupScramCode.TabIndex = 44
        Me.TextBoxRMCChanSetupScramCode.Text = "0"
        Me.TextBoxRMCChanSetupScramCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(67, 17)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Scram Code:"
        '
        'ComboBoxRMCChanSetupRMCType
        '
        Me.ComboBoxRMCChanSetupRMCType.FormattingEnabled = True
        Me.ComboBoxRMCChanSetupRMCType.Items.AddRange(New Object() {"00 - 12.2 kBPS", "01 - 64 kBPS", "03 - 12.2 kBPS Sym", "04 - 64 kBPS Sym"})
        Me.ComboBoxRMCChanSetupRMCType.Location = New System.Drawing.Point(6, 18)
        Me.ComboBoxRMCChanSetupRMCType.Name = "ComboBoxRMCChanSetupRMCType"
        Me.ComboBoxRMCChanSetupRMCType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanSetupRMCType.TabIndex = 43
        Me.ComboBoxRMCChanSetupRMCType.Text = "Select RMC Type"
        '
        'ComboBoxRMCChanSetupStepSize
        '
        Me.ComboBoxRMCChanSetupStepSize.FormattingEnabled = True
        Me.ComboBoxRMCChanSetupStepSize.Items.AddRange(New Object() {"00 - 1dB", "01 - 2dB"})
        Me.ComboBoxRMCChanSetupStepSize.Location = New System.Drawing.Point(9, 121)
        Me.ComboBoxRMCChanSetupStepSize.Name = "ComboBoxRMCChanSetupStepSize"
        Me.ComboBoxRMCChanSetupStepSize.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanSetupStepSize.TabIndex = 39
        Me.ComboBoxRMCChanSetupStepSize.Text = "Select Step Size"
        '
        'ComboBoxRMCChanSetupPCA
        '
        Me.ComboBoxRMCChanSetupPCA.FormattingEnabled = True
        Me.ComboBoxRMCChanSetupPCA.Items.AddRange(New Object() {"00 - Algorithm 1", "01 - Algorithm 2"})
        Me.ComboBoxRMCChanSetupPCA.Location = New System.Drawing.Point(9, 94)
        Me.ComboBoxRMCChanSetupPCA.Name = "ComboBoxRMCChanSetupPCA"
        Me.ComboBoxRMCChanSetupPCA.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanSetupPCA.TabIndex = 38
        Me.ComboBoxRMCChanSetupPCA.Text = "Select PCA"
        '
        'ButtonRMCChanSetup
        '
        Me.ButtonRMCChanSetup.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRMCChanSetup.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRMCChanSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRMCChanSetup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRMCChanSetup.Location = New System.Drawing.Point(35, 204)
        Me.ButtonRMCChanSetup.Name = "ButtonRMCChanSetup"
        Me.ButtonRMCChanSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRMCChanSetup.Size = New System.Drawing.Size(64, 19)
        Me.ButtonRMCChanSetup.TabIndex = 19
        Me.ButtonRMCChanSetup.Text = "Execute"
        Me.ButtonRMCChanSetup.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ComboBoxConfigULDLTFCS)
        Me.GroupBox1.Controls.Add(Me.TextBoxConfigULDLTFCS)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ButtonConfigULDLTFCS)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(171, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(135, 99)
        Me.GroupBox1.TabIndex = 176
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Config UL DL TFCS"
        '
        'ComboBoxConfigULDLTFCS
        '
        Me.ComboBoxConfigULDLTFCS.FormattingEnabled = True
        Me.ComboBoxConfigULDLTFCS.Items.AddRange(New Object() {"00 - UL Config", "01 - DL Config"})
        Me.ComboBoxConfigULDLTFCS.Location = New System.Drawing.Point(8, 15)
        Me.ComboBoxConfigULDLTFCS.Name = "ComboBoxConfigULDLTFCS"
        Me.ComboBoxConfigULDLTFCS.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxConfigULDLTFCS.TabIndex = 44
        Me.ComboBoxConfigULDLTFCS.Text = "Select TFCS"
        '
        'TextBoxConfigULDLTFCS
        '
        Me.TextBoxConfigULDLTFCS.AcceptsReturn = True
        Me.TextBoxConfigULDLTFCS.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxConfigULDLTFCS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxConfigULDLTFCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxConfigULDLTFCS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxConfigULDLTFCS.Location = New System.Drawing.Point(53, 42)
        Me.TextBoxConfigULDLTFCS.MaxLength = 0
        Me.TextBoxConfigULDLTFCS.Name = "TextBoxConfigULDLTFCS"
        Me.TextBoxConfigULDLTFCS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxConfigULDLTFCS.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxConfigULDLTFCS.TabIndex = 41
        Me.TextBoxConfigULDLTFCS.Text = "00000000"
        Me.TextBoxConfigULDLTFCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Config:"
        '
        'ButtonConfigULDLTFCS
        '
        Me.ButtonConfigULDLTFCS.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonConfigULDLTFCS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonConfigULDLTFCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonConfigULDLTFCS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonConfigULDLTFCS.Location = New System.Drawing.Point(35, 68)
        Me.ButtonConfigULDLTFCS.Name = "ButtonConfigULDLTFCS"
        Me.ButtonConfigULDLTFCS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonConfigULDLTFCS.Size = New System.Drawing.Size(64, 19)
        Me.ButtonConfigULDLTFCS.TabIndex = 19
        Me.ButtonConfigULDLTFCS.Text = "Execute"
        Me.ButtonConfigULDLTFCS.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigARFCN)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigT313)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigT312)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRMCChanReconfigN315)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRMCChanReconfigN313)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigN312)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigPowerOffset)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigBetaD)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigBetaC)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigChanCode)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigPriCPICH)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigPowerLevel)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBoxRMCChanReconfigScramCode)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRMCChanReconfigRMCType)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRMCChanReconfigStepSize)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRMCChanReconfigPCA)
        Me.GroupBox3.Controls.Add(Me.ButtonRMCChanReconfig)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(324, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(135, 452)
        Me.GroupBox3.TabIndex = 177
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RMC Chan Reconfig"
        '
        'TextBoxRMCChanReconfigChanCode
        '
        Me.TextBoxRMCChanReconfigChanCode.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigChanCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigChanCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigChanCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigChanCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigChanCode.Location = New System.Drawing.Point(79, 174)
        Me.TextBoxRMCChanReconfigChanCode.MaxLength = 0
        Me.TextBoxRMCChanReconfigChanCode.Name = "TextBoxRMCChanReconfigChanCode"
        Me.TextBoxRMCChanReconfigChanCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigChanCode.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigChanCode.TabIndex = 50
        Me.TextBoxRMCChanReconfigChanCode.Text = "0"
        Me.TextBoxRMCChanReconfigChanCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(7, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(67, 17)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Chan Code:"
        '
        'TextBoxRMCChanReconfigPriCPICH
        '
        Me.TextBoxRMCChanReconfigPriCPICH.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigPriCPICH.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigPriCPICH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigPriCPICH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigPriCPICH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigPriCPICH.Location = New System.Drawing.Point(79, 148)
        Me.TextBoxRMCChanReconfigPriCPICH.MaxLength = 0
        Me.TextBoxRMCChanReconfigPriCPICH.Name = "TextBoxRMCChanReconfigPriCPICH"
        Me.TextBoxRMCChanReconfigPriCPICH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigPriCPICH.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigPriCPICH.TabIndex = 48
        Me.TextBoxRMCChanReconfigPriCPICH.Text = "0"
        Me.TextBoxRMCChanReconfigPriCPICH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(7, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(67, 17)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Pri CPICH:"
        '
        'TextBoxRMCChanReconfigPowerLevel
        '
        Me.TextBoxRMCChanReconfigPowerLevel.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigPowerLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigPowerLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigPowerLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigPowerLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigPowerLevel.Location = New System.Drawing.Point(78, 43)
        Me.TextBoxRMCChanReconfigPowerLevel.MaxLength = 0
        Me.TextBoxRMCChanReconfigPowerLevel.Name = "TextBoxRMCChanReconfigPowerLevel"
        Me.TextBoxRMCChanReconfigPowerLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigPowerLevel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigPowerLevel.TabIndex = 46
        Me.TextBoxRMCChanReconfigPowerLevel.Text = "0"
        Me.TextBoxRMCChanReconfigPowerLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(78, 17)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Power Level:"
        '
        'TextBoxRMCChanReconfigScramCode
        '
        Me.TextBoxRMCChanReconfigScramCode.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigScramCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigScramCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigScramCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigScramCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigScramCode.Location = New System.Drawing.Point(78, 67)
        Me.TextBoxRMCChanReconfigScramCode.MaxLength = 0
        Me.TextBoxRMCChanReconfigScramCode.Name = "TextBoxRMCChanReconfigScramCode"
        Me.TextBoxRMCChanReconfigScramCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigScramCode.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigScramCode.TabIndex = 44
        Me.TextBoxRMCChanReconfigScramCode.Text = "0"
        Me.TextBoxRMCChanReconfigScramCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(67, 17)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Scram Code:"
        '
        'ComboBoxRMCChanReconfigRMCType
        '
        Me.ComboBoxRMCChanReconfigRMCType.FormattingEnabled = True
        Me.ComboBoxRMCChanReconfigRMCType.Items.AddRange(New Object() {"00 - 12.2 kBPS", "01 - 64 kBPS", "03 - 12.2 kBPS Sym", "04 - 64 kBPS Sym"})
        Me.ComboBoxRMCChanReconfigRMCType.Location = New System.Drawing.Point(6, 18)
        Me.ComboBoxRMCChanReconfigRMCType.Name = "ComboBoxRMCChanReconfigRMCType"
        Me.ComboBoxRMCChanReconfigRMCType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanReconfigRMCType.TabIndex = 43
        Me.ComboBoxRMCChanReconfigRMCType.Text = "Select RMC Type"
        '
        'ComboBoxRMCChanReconfigStepSize
        '
        Me.ComboBoxRMCChanReconfigStepSize.FormattingEnabled = True
        Me.ComboBoxRMCChanReconfigStepSize.Items.AddRange(New Object() {"00 - 1dB", "01 - 2dB"})
        Me.ComboBoxRMCChanReconfigStepSize.Location = New System.Drawing.Point(9, 121)
        Me.ComboBoxRMCChanReconfigStepSize.Name = "ComboBoxRMCChanReconfigStepSize"
        Me.ComboBoxRMCChanReconfigStepSize.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanReconfigStepSize.TabIndex = 39
        Me.ComboBoxRMCChanReconfigStepSize.Text = "Select Step Size"
        '
        'ComboBoxRMCChanReconfigPCA
        '
        Me.ComboBoxRMCChanReconfigPCA.FormattingEnabled = True
        Me.ComboBoxRMCChanReconfigPCA.Items.AddRange(New Object() {"00 - Algorithm 1", "01 - Algorithm 2"})
        Me.ComboBoxRMCChanReconfigPCA.Location = New System.Drawing.Point(9, 94)
        Me.ComboBoxRMCChanReconfigPCA.Name = "ComboBoxRMCChanReconfigPCA"
        Me.ComboBoxRMCChanReconfigPCA.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanReconfigPCA.TabIndex = 38
        Me.ComboBoxRMCChanReconfigPCA.Text = "Select PCA"
        '
        'ButtonRMCChanReconfig
        '
        Me.ButtonRMCChanReconfig.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRMCChanReconfig.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRMCChanReconfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRMCChanReconfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRMCChanReconfig.Location = New System.Drawing.Point(38, 427)
        Me.ButtonRMCChanReconfig.Name = "ButtonRMCChanReconfig"
        Me.ButtonRMCChanReconfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRMCChanReconfig.Size = New System.Drawing.Size(64, 19)
        Me.ButtonRMCChanReconfig.TabIndex = 19
        Me.ButtonRMCChanReconfig.Text = "Execute"
        Me.ButtonRMCChanReconfig.UseVisualStyleBackColor = False
        '
        'TextBoxRMCChanReconfigBetaC
        '
        Me.TextBoxRMCChanReconfigBetaC.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigBetaC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigBetaC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigBetaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigBetaC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigBetaC.Location = New System.Drawing.Point(78, 200)
        Me.TextBoxRMCChanReconfigBetaC.MaxLength = 0
        Me.TextBoxRMCChanReconfigBetaC.Name = "TextBoxRMCChanReconfigBetaC"
        Me.TextBoxRMCChanReconfigBetaC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigBetaC.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigBetaC.TabIndex = 52
        Me.TextBoxRMCChanReconfigBetaC.Text = "0"
        Me.TextBoxRMCChanReconfigBetaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 203)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(67, 17)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Beta C:"
        '
        'TextBoxRMCChanReconfigBetaD
        '
        Me.TextBoxRMCChanReconfigBetaD.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigBetaD.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigBetaD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigBetaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigBetaD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigBetaD.Location = New System.Drawing.Point(78, 226)
        Me.TextBoxRMCChanReconfigBetaD.MaxLength = 0
        Me.TextBoxRMCChanReconfigBetaD.Name = "TextBoxRMCChanReconfigBetaD"
        Me.TextBoxRMCChanReconfigBetaD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigBetaD.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigBetaD.TabIndex = 54
        Me.TextBoxRMCChanReconfigBetaD.Text = "0"
        Me.TextBoxRMCChanReconfigBetaD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 229)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(67, 17)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Beta D:"
        '
        'TextBoxRMCChanReconfigPowerOffset
        '
        Me.TextBoxRMCChanReconfigPowerOffset.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigPowerOffset.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigPowerOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigPowerOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigPowerOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigPowerOffset.Location = New System.Drawing.Point(78, 252)
        Me.TextBoxRMCChanReconfigPowerOffset.MaxLength = 0
        Me.TextBoxRMCChanReconfigPowerOffset.Name = "TextBoxRMCChanReconfigPowerOffset"
        Me.TextBoxRMCChanReconfigPowerOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigPowerOffset.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigPowerOffset.TabIndex = 56
        Me.TextBoxRMCChanReconfigPowerOffset.Text = "0"
        Me.TextBoxRMCChanReconfigPowerOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 255)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(78, 17)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "Power Offset:"
        '
        'TextBoxRMCChanReconfigN312
        '
        Me.TextBoxRMCChanReconfigN312.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigN312.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigN312.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigN312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigN312.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigN312.Location = New System.Drawing.Point(78, 275)
        Me.TextBoxRMCChanReconfigN312.MaxLength = 0
        Me.TextBoxRMCChanReconfigN312.Name = "TextBoxRMCChanReconfigN312"
        Me.TextBoxRMCChanReconfigN312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigN312.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigN312.TabIndex = 58
        Me.TextBoxRMCChanReconfigN312.Text = "0"
        Me.TextBoxRMCChanReconfigN312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 278)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(78, 17)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "N312:"
        '
        'ComboBoxRMCChanReconfigN313
        '
        Me.ComboBoxRMCChanReconfigN313.FormattingEnabled = True
        Me.ComboBoxRMCChanReconfigN313.Items.AddRange(New Object() {"00 - s1", "01 - s2", "02 - s4", "03 - s10", "04 - s20", "05 - s50", "06 - s100", "07 - s200"})
        Me.ComboBoxRMCChanReconfigN313.Location = New System.Drawing.Point(8, 301)
        Me.ComboBoxRMCChanReconfigN313.Name = "ComboBoxRMCChanReconfigN313"
        Me.ComboBoxRMCChanReconfigN313.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanReconfigN313.TabIndex = 60
        Me.ComboBoxRMCChanReconfigN313.Text = "Select N313"
        '
        'ComboBoxRMCChanReconfigN315
        '
        Me.ComboBoxRMCChanReconfigN315.FormattingEnabled = True
        Me.ComboBoxRMCChanReconfigN315.Items.AddRange(New Object() {"00 - s1", "01 - s50", "02 - s100", "03 - s200", "04 - s400", "05 - s600", "06 - s800", "07 - s1000"})
        Me.ComboBoxRMCChanReconfigN315.Location = New System.Drawing.Point(8, 328)
        Me.ComboBoxRMCChanReconfigN315.Name = "ComboBoxRMCChanReconfigN315"
        Me.ComboBoxRMCChanReconfigN315.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRMCChanReconfigN315.TabIndex = 61
        Me.ComboBoxRMCChanReconfigN315.Text = "Select N315"
        '
        'TextBoxRMCChanReconfigT312
        '
        Me.TextBoxRMCChanReconfigT312.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigT312.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigT312.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigT312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigT312.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigT312.Location = New System.Drawing.Point(76, 355)
        Me.TextBoxRMCChanReconfigT312.MaxLength = 0
        Me.TextBoxRMCChanReconfigT312.Name = "TextBoxRMCChanReconfigT312"
        Me.TextBoxRMCChanReconfigT312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigT312.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigT312.TabIndex = 62
        Me.TextBoxRMCChanReconfigT312.Text = "0"
        Me.TextBoxRMCChanReconfigT312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(4, 358)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(78, 17)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "T312:"
        '
        'TextBoxRMCChanReconfigT313
        '
        Me.TextBoxRMCChanReconfigT313.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigT313.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigT313.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigT313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigT313.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigT313.Location = New System.Drawing.Point(76, 378)
        Me.TextBoxRMCChanReconfigT313.MaxLength = 0
        Me.TextBoxRMCChanReconfigT313.Name = "TextBoxRMCChanReconfigT313"
        Me.TextBoxRMCChanReconfigT313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigT313.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigT313.TabIndex = 64
        Me.TextBoxRMCChanReconfigT313.Text = "0"
        Me.TextBoxRMCChanReconfigT313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(4, 381)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(78, 17)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "T313:"
        '
        'TextBoxRMCChanReconfigARFCN
        '
        Me.TextBoxRMCChanReconfigARFCN.AcceptsReturn = True
        Me.TextBoxRMCChanReconfigARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRMCChanReconfigARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRMCChanReconfigARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRMCChanReconfigARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRMCChanReconfigARFCN.Location = New System.Drawing.Point(76, 401)
        Me.TextBoxRMCChanReconfigARFCN.MaxLength = 0
        Me.TextBoxRMCChanReconfigARFCN.Name = "TextBoxRMCChanReconfigARFCN"
        Me.TextBoxRMCChanReconfigARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRMCChanReconfigARFCN.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxRMCChanReconfigARFCN.TabIndex = 66
        Me.TextBoxRMCChanReconfigARFCN.Text = "0"
        Me.TextBoxRMCChanReconfigARFCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(7, 403)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(49, 17)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "ARFCN:"
        '
        'FormCDMA1X_FTM13
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBoxLoadRfNv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM13"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM13"
        Me.GroupBoxLoadRfNv.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ButtonStartWCDMAMode As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStartWCDMAIdleMode As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStopWCDMAMode As System.Windows.Forms.Button
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxAcquisitionARFCN As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents ButtonAcquisition As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRMCChanSetupPowerLevel As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanSetupScramCode As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRMCChanSetupRMCType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRMCChanSetupStepSize As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRMCChanSetupPCA As System.Windows.Forms.ComboBox
    Public WithEvents ButtonRMCChanSetup As System.Windows.Forms.Button
    Public WithEvents TextBoxRMCChanSetupPriCPICH As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanSetupChanCode As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxConfigULDLTFCS As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxConfigULDLTFCS As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents ButtonConfigULDLTFCS As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRMCChanReconfigChanCode As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigPriCPICH As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigPowerLevel As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigScramCode As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRMCChanReconfigRMCType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRMCChanReconfigStepSize As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRMCChanReconfigPCA As System.Windows.Forms.ComboBox
    Public WithEvents ButtonRMCChanReconfig As System.Windows.Forms.Button
    Public WithEvents TextBoxRMCChanReconfigBetaD As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigBetaC As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigPowerOffset As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigN312 As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRMCChanReconfigN313 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRMCChanReconfigN315 As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxRMCChanReconfigT312 As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigT313 As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents TextBoxRMCChanReconfigARFCN As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents GroupBoxLoadRfNv As System.Windows.Forms.GroupBox
End Class
