<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM21
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxGSMSetLinearRGIIndex As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMSetLinearRGISlot As System.Windows.Forms.TextBox
    Public WithEvents ButtonGSMSetLinearRGI As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGSMSetLinearRGI As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxGSMTxKVCalHi As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMTxKVCalLow As System.Windows.Forms.TextBox
    Public WithEvents ButtonGSMTxKVCal As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGSMSetLinearPARangePARange As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxGSMSetLinearPARangeSlot As System.Windows.Forms.TextBox
    Public WithEvents ButtonGSMSetLinearPARange As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxGSMTXCFG2AMAMRFGain As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMTXCFG2AMAMStepDur1 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMTXCFG2AMAMStepDur0 As System.Windows.Forms.TextBox
    Public WithEvents ButtonGSMTXCFG2AMAMSweep As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGSMTXENVDCCSSWEEP As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxGSMTXENVDCAMAMSWEEP As System.Windows.Forms.RichTextBox
    Public WithEvents ButtonGSMTXENVDCCSSWEEPClear As System.Windows.Forms.Button
    Public WithEvents ButtonGSMTXENVDCCSSWEEPAdd As System.Windows.Forms.Button
    Public WithEvents TextBoxGSMTXENVDCCSSWEEPENVDCValue As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMTXENVDCCSSWEEPStepDuration As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGSMTXGAINSWEEPAdd As System.Windows.Forms.Button
    Public WithEvents TextBoxGSMTXGAINSWEEPGain As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMTXGAINSWEEPStepDur As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents ButtonGSMTXGAINSWEEPClear As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxGSMTXGAINSWEEP As System.Windows.Forms.RichTextBox
    Public WithEvents ButtonGSMTXGAINSWEEP As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGSMTXGAINSWEEPModType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGSMTXGAINSWEEPPARange As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxGSMRXSWEEPCAL As System.Windows.Forms.RichTextBox
    Public WithEvents ButtonGSMRXSWEEPCAL As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxGSMSetLinearRGI = New System.Windows.Forms.ComboBox()
        Me.TextBoxGSMSetLinearRGIIndex = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxGSMSetLinearRGISlot = New System.Windows.Forms.TextBox()
        Me.ButtonGSMSetLinearRGI = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxGSMTxKVCalHi = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxGSMTxKVCalLow = New System.Windows.Forms.TextBox()
        Me.ButtonGSMTxKVCal = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxGSMSetLinearPARangePARange = New System.Windows.Forms.ComboBox()
        Me.TextBoxGSMSetLinearPARangeSlot = New System.Windows.Forms.TextBox()
        Me.ButtonGSMSetLinearPARange = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBoxGSMTXCFG2AMAMRFGain = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxGSMTXCFG2AMAMStepDur1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxGSMTXCFG2AMAMStepDur0 = New System.Windows.Forms.TextBox()
        Me.ButtonGSMTXCFG2AMAMSweep = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ButtonGSMTXENVDCCSSWEEPAdd = New System.Windows.Forms.Button()
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonGSMTXENVDCCSSWEEPClear = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP = New System.Windows.Forms.RichTextBox()
        Me.ButtonGSMTXENVDCCSSWEEP = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxGSMTXGAINSWEEPPARange = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGSMTXGAINSWEEPModType = New System.Windows.Forms.ComboBox()
        Me.ButtonGSMTXGAINSWEEPAdd = New System.Windows.Forms.Button()
        Me.TextBoxGSMTXGAINSWEEPGain = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxGSMTXGAINSWEEPStepDur = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonGSMTXGAINSWEEPClear = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RichTextBoxGSMTXGAINSWEEP = New System.Windows.Forms.RichTextBox()
        Me.ButtonGSMTXGAINSWEEP = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RichTextBoxGSMRXSWEEPCAL = New System.Windows.Forms.RichTextBox()
        Me.ButtonGSMRXSWEEPCAL = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(34, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 13)
        Me.Label13.TabIndex = 167
        Me.Label13.Text = "GSM Commands"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ComboBoxGSMSetLinearRGI)
        Me.GroupBox3.Controls.Add(Me.TextBoxGSMSetLinearRGIIndex)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBoxGSMSetLinearRGISlot)
        Me.GroupBox3.Controls.Add(Me.ButtonGSMSetLinearRGI)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(3, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(149, 114)
        Me.GroupBox3.TabIndex = 168
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GSM_SET_LINEAR_RGI"
        '
        'ComboBoxGSMSetLinearRGI
        '
        Me.ComboBoxGSMSetLinearRGI.FormattingEnabled = True
        Me.ComboBoxGSMSetLinearRGI.Items.AddRange(New Object() {"01 - GMSK", "00 - 8PSK"})
        Me.ComboBoxGSMSetLinearRGI.Location = New System.Drawing.Point(14, 85)
        Me.ComboBoxGSMSetLinearRGI.Name = "ComboBoxGSMSetLinearRGI"
        Me.ComboBoxGSMSetLinearRGI.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxGSMSetLinearRGI.TabIndex = 169
        Me.ComboBoxGSMSetLinearRGI.Text = "Modulation Type"
        '
        'TextBoxGSMSetLinearRGIIndex
        '
        Me.TextBoxGSMSetLinearRGIIndex.AcceptsReturn = True
        Me.TextBoxGSMSetLinearRGIIndex.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMSetLinearRGIIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMSetLinearRGIIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMSetLinearRGIIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMSetLinearRGIIndex.Location = New System.Drawing.Point(84, 62)
        Me.TextBoxGSMSetLinearRGIIndex.MaxLength = 0
        Me.TextBoxGSMSetLinearRGIIndex.Name = "TextBoxGSMSetLinearRGIIndex"
        Me.TextBoxGSMSetLinearRGIIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMSetLinearRGIIndex.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMSetLinearRGIIndex.TabIndex = 30
        Me.TextBoxGSMSetLinearRGIIndex.Text = "0"
        Me.TextBoxGSMSetLinearRGIIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(62, 17)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "RGI Index:"
        '
        'TextBoxGSMSetLinearRGISlot
        '
        Me.TextBoxGSMSetLinearRGISlot.AcceptsReturn = True
        Me.TextBoxGSMSetLinearRGISlot.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMSetLinearRGISlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMSetLinearRGISlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMSetLinearRGISlot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMSetLinearRGISlot.Location = New System.Drawing.Point(84, 38)
        Me.TextBoxGSMSetLinearRGISlot.MaxLength = 0
        Me.TextBoxGSMSetLinearRGISlot.Name = "TextBoxGSMSetLinearRGISlot"
        Me.TextBoxGSMSetLinearRGISlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMSetLinearRGISlot.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMSetLinearRGISlot.TabIndex = 28
        Me.TextBoxGSMSetLinearRGISlot.Text = "0"
        Me.TextBoxGSMSetLinearRGISlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGSMSetLinearRGI
        '
        Me.ButtonGSMSetLinearRGI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMSetLinearRGI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMSetLinearRGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMSetLinearRGI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMSetLinearRGI.Location = New System.Drawing.Point(45, 16)
        Me.ButtonGSMSetLinearRGI.Name = "ButtonGSMSetLinearRGI"
        Me.ButtonGSMSetLinearRGI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMSetLinearRGI.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMSetLinearRGI.TabIndex = 27
        Me.ButtonGSMSetLinearRGI.Text = "Set"
        Me.ButtonGSMSetLinearRGI.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(62, 17)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Slot Num:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBoxGSMTxKVCalHi)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxGSMTxKVCalLow)
        Me.GroupBox1.Controls.Add(Me.ButtonGSMTxKVCal)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(158, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(149, 92)
        Me.GroupBox1.TabIndex = 169
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GSM_TX_KV_CAL"
        '
        'TextBoxGSMTxKVCalHi
        '
        Me.TextBoxGSMTxKVCalHi.AcceptsReturn = True
        Me.TextBoxGSMTxKVCalHi.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTxKVCalHi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTxKVCalHi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTxKVCalHi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTxKVCalHi.Location = New System.Drawing.Point(93, 62)
        Me.TextBoxGSMTxKVCalHi.MaxLength = 0
        Me.TextBoxGSMTxKVCalHi.Name = "TextBoxGSMTxKVCalHi"
        Me.TextBoxGSMTxKVCalHi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTxKVCalHi.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMTxKVCalHi.TabIndex = 30
        Me.TextBoxGSMTxKVCalHi.Text = "0"
        Me.TextBoxGSMTxKVCalHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(84, 17)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Hi Band Chan:"
        '
        'TextBoxGSMTxKVCalLow
        '
        Me.TextBoxGSMTxKVCalLow.AcceptsReturn = True
        Me.TextBoxGSMTxKVCalLow.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTxKVCalLow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTxKVCalLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTxKVCalLow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTxKVCalLow.Location = New System.Drawing.Point(93, 38)
        Me.TextBoxGSMTxKVCalLow.MaxLength = 0
        Me.TextBoxGSMTxKVCalLow.Name = "TextBoxGSMTxKVCalLow"
        Me.TextBoxGSMTxKVCalLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTxKVCalLow.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMTxKVCalLow.TabIndex = 28
        Me.TextBoxGSMTxKVCalLow.Text = "0"
        Me.TextBoxGSMTxKVCalLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGSMTxKVCal
        '
        Me.ButtonGSMTxKVCal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTxKVCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTxKVCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTxKVCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTxKVCal.Location = New System.Drawing.Point(45, 16)
        Me.ButtonGSMTxKVCal.Name = "ButtonGSMTxKVCal"
        Me.ButtonGSMTxKVCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTxKVCal.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMTxKVCal.TabIndex = 27
        Me.ButtonGSMTxKVCal.Text = "Set"
        Me.ButtonGSMTxKVCal.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Low Band Chan:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ComboBoxGSMSetLinearPARangePARange)
        Me.GroupBox2.Controls.Add(Me.TextBoxGSMSetLinearPARangeSlot)
        Me.GroupBox2.Controls.Add(Me.ButtonGSMSetLinearPARange)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(3, 142)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(178, 93)
        Me.GroupBox2.TabIndex = 170
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GSM_SET_LINEAR_PA_RANGE"
        '
        'ComboBoxGSMSetLinearPARangePARange
        '
        Me.ComboBoxGSMSetLinearPARangePARange.FormattingEnabled = True
        Me.ComboBoxGSMSetLinearPARangePARange.Items.AddRange(New Object() {"00 - PA Range 0", "01 - PA Range 1", "02 - PA Range 2", "03 - PA Range 3"})
        Me.ComboBoxGSMSetLinearPARangePARange.Location = New System.Drawing.Point(19, 64)
        Me.ComboBoxGSMSetLinearPARangePARange.Name = "ComboBoxGSMSetLinearPARangePARange"
        Me.ComboBoxGSMSetLinearPARangePARange.Size = New System.Drawing.Size(143, 21)
        Me.ComboBoxGSMSetLinearPARangePARange.TabIndex = 169
        Me.ComboBoxGSMSetLinearPARangePARange.Text = "PA Range"
        '
        'TextBoxGSMSetLinearPARangeSlot
        '
        Me.TextBoxGSMSetLinearPARangeSlot.AcceptsReturn = True
        Me.TextBoxGSMSetLinearPARangeSlot.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMSetLinearPARangeSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMSetLinearPARangeSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMSetLinearPARangeSlot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMSetLinearPARangeSlot.Location = New System.Drawing.Point(84, 38)
        Me.TextBoxGSMSetLinearPARangeSlot.MaxLength = 0
        Me.TextBoxGSMSetLinearPARangeSlot.Name = "TextBoxGSMSetLinearPARangeSlot"
        Me.TextBoxGSMSetLinearPARangeSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMSetLinearPARangeSlot.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMSetLinearPARangeSlot.TabIndex = 28
        Me.TextBoxGSMSetLinearPARangeSlot.Text = "0"
        Me.TextBoxGSMSetLinearPARangeSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGSMSetLinearPARange
        '
        Me.ButtonGSMSetLinearPARange.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMSetLinearPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMSetLinearPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMSetLinearPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMSetLinearPARange.Location = New System.Drawing.Point(45, 16)
        Me.ButtonGSMSetLinearPARange.Name = "ButtonGSMSetLinearPARange"
        Me.ButtonGSMSetLinearPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMSetLinearPARange.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMSetLinearPARange.TabIndex = 27
        Me.ButtonGSMSetLinearPARange.Text = "Set"
        Me.ButtonGSMSetLinearPARange.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(62, 17)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Slot Num:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.TextBoxGSMTXCFG2AMAMRFGain)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBoxGSMTXCFG2AMAMStepDur1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.TextBoxGSMTXCFG2AMAMStepDur0)
        Me.GroupBox4.Controls.Add(Me.ButtonGSMTXCFG2AMAMSweep)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(187, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(178, 115)
        Me.GroupBox4.TabIndex = 170
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GSM_TX_CFG2_AMAM_SWEEP"
        '
        'TextBoxGSMTXCFG2AMAMRFGain
        '
        Me.TextBoxGSMTXCFG2AMAMRFGain.AcceptsReturn = True
        Me.TextBoxGSMTXCFG2AMAMRFGain.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXCFG2AMAMRFGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXCFG2AMAMRFGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXCFG2AMAMRFGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXCFG2AMAMRFGain.Location = New System.Drawing.Point(77, 85)
        Me.TextBoxGSMTXCFG2AMAMRFGain.MaxLength = 0
        Me.TextBoxGSMTXCFG2AMAMRFGain.Name = "TextBoxGSMTXCFG2AMAMRFGain"
        Me.TextBoxGSMTXCFG2AMAMRFGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXCFG2AMAMRFGain.Size = New System.Drawing.Size(67, 20)
        Me.TextBoxGSMTXCFG2AMAMRFGain.TabIndex = 32
        Me.TextBoxGSMTXCFG2AMAMRFGain.Text = "0"
        Me.TextBoxGSMTXCFG2AMAMRFGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(9, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(84, 17)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "RF Gain:"
        '
        'TextBoxGSMTXCFG2AMAMStepDur1
        '
        Me.TextBoxGSMTXCFG2AMAMStepDur1.AcceptsReturn = True
        Me.TextBoxGSMTXCFG2AMAMStepDur1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXCFG2AMAMStepDur1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Location = New System.Drawing.Point(77, 62)
        Me.TextBoxGSMTXCFG2AMAMStepDur1.MaxLength = 0
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Name = "TextBoxGSMTXCFG2AMAMStepDur1"
        Me.TextBoxGSMTXCFG2AMAMStepDur1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Size = New System.Drawing.Size(67, 20)
        Me.TextBoxGSMTXCFG2AMAMStepDur1.TabIndex = 30
        Me.TextBoxGSMTXCFG2AMAMStepDur1.Text = "0"
        Me.TextBoxGSMTXCFG2AMAMStepDur1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(84, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Step Dur 1:"
        '
        'TextBoxGSMTXCFG2AMAMStepDur0
        '
        Me.TextBoxGSMTXCFG2AMAMStepDur0.AcceptsReturn = True
        Me.TextBoxGSMTXCFG2AMAMStepDur0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXCFG2AMAMStepDur0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Location = New System.Drawing.Point(77, 38)
        Me.TextBoxGSMTXCFG2AMAMStepDur0.MaxLength = 0
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Name = "TextBoxGSMTXCFG2AMAMStepDur0"
        Me.TextBoxGSMTXCFG2AMAMStepDur0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Size = New System.Drawing.Size(67, 20)
        Me.TextBoxGSMTXCFG2AMAMStepDur0.TabIndex = 28
        Me.TextBoxGSMTXCFG2AMAMStepDur0.Text = "0"
        Me.TextBoxGSMTXCFG2AMAMStepDur0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGSMTXCFG2AMAMSweep
        '
        Me.ButtonGSMTXCFG2AMAMSweep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXCFG2AMAMSweep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXCFG2AMAMSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXCFG2AMAMSweep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXCFG2AMAMSweep.Location = New System.Drawing.Point(45, 16)
        Me.ButtonGSMTXCFG2AMAMSweep.Name = "ButtonGSMTXCFG2AMAMSweep"
        Me.ButtonGSMTXCFG2AMAMSweep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXCFG2AMAMSweep.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMTXCFG2AMAMSweep.TabIndex = 27
        Me.ButtonGSMTXCFG2AMAMSweep.Text = "Set"
        Me.ButtonGSMTXCFG2AMAMSweep.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Step Dur 0:"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ButtonGSMTXENVDCCSSWEEPAdd)
        Me.GroupBox5.Controls.Add(Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.TextBoxGSMTXENVDCCSSWEEPStepDuration)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.ButtonGSMTXENVDCCSSWEEPClear)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.RichTextBoxGSMTXENVDCAMAMSWEEP)
        Me.GroupBox5.Controls.Add(Me.ButtonGSMTXENVDCCSSWEEP)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(371, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(302, 268)
        Me.GroupBox5.TabIndex = 171
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GSM_TX_ENVDC_CS_SWEEP"
        '
        'ButtonGSMTXENVDCCSSWEEPAdd
        '
        Me.ButtonGSMTXENVDCCSSWEEPAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXENVDCCSSWEEPAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Location = New System.Drawing.Point(132, 86)
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Name = "ButtonGSMTXENVDCCSSWEEPAdd"
        Me.ButtonGSMTXENVDCCSSWEEPAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Size = New System.Drawing.Size(130, 27)
        Me.ButtonGSMTXENVDCCSSWEEPAdd.TabIndex = 36
        Me.ButtonGSMTXENVDCCSSWEEPAdd.Text = "Add Step to Input Data"
        Me.ButtonGSMTXENVDCCSSWEEPAdd.UseVisualStyleBackColor = False
        '
        'TextBoxGSMTXENVDCCSSWEEPENVDCValue
        '
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.AcceptsReturn = True
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Location = New System.Drawing.Point(227, 52)
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.MaxLength = 0
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Name = "TextBoxGSMTXENVDCCSSWEEPENVDCValue"
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.TabIndex = 34
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.Text = "0"
        Me.TextBoxGSMTXENVDCCSSWEEPENVDCValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(129, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(95, 31)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Env DC Value:"
        '
        'TextBoxGSMTXENVDCCSSWEEPStepDuration
        '
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.AcceptsReturn = True
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Location = New System.Drawing.Point(227, 26)
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.MaxLength = 0
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Name = "TextBoxGSMTXENVDCCSSWEEPStepDuration"
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.TabIndex = 32
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.Text = "0"
        Me.TextBoxGSMTXENVDCCSSWEEPStepDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(129, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(95, 39)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Step Duration (symbols per step):"
        '
        'ButtonGSMTXENVDCCSSWEEPClear
        '
        Me.ButtonGSMTXENVDCCSSWEEPClear.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXENVDCCSSWEEPClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXENVDCCSSWEEPClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXENVDCCSSWEEPClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXENVDCCSSWEEPClear.Location = New System.Drawing.Point(18, 86)
        Me.ButtonGSMTXENVDCCSSWEEPClear.Name = "ButtonGSMTXENVDCCSSWEEPClear"
        Me.ButtonGSMTXENVDCCSSWEEPClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXENVDCCSSWEEPClear.Size = New System.Drawing.Size(96, 27)
        Me.ButtonGSMTXENVDCCSSWEEPClear.TabIndex = 30
        Me.ButtonGSMTXENVDCCSSWEEPClear.Text = "Clear Input Data"
        Me.ButtonGSMTXENVDCCSSWEEPClear.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(290, 40)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Simply enter the duration and dc value and press the add step to input data butto" & _
            "n for each step you want to use.  Or enter the preformatted hex data in the box " & _
            "below."
        '
        'RichTextBoxGSMTXENVDCAMAMSWEEP
        '
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP.Location = New System.Drawing.Point(6, 164)
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP.Name = "RichTextBoxGSMTXENVDCAMAMSWEEP"
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP.Size = New System.Drawing.Size(290, 96)
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP.TabIndex = 28
        Me.RichTextBoxGSMTXENVDCAMAMSWEEP.Text = ""
        '
        'ButtonGSMTXENVDCCSSWEEP
        '
        Me.ButtonGSMTXENVDCCSSWEEP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXENVDCCSSWEEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXENVDCCSSWEEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXENVDCCSSWEEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXENVDCCSSWEEP.Location = New System.Drawing.Point(41, 27)
        Me.ButtonGSMTXENVDCCSSWEEP.Name = "ButtonGSMTXENVDCCSSWEEP"
        Me.ButtonGSMTXENVDCCSSWEEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXENVDCCSSWEEP.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMTXENVDCCSSWEEP.TabIndex = 27
        Me.ButtonGSMTXENVDCCSSWEEP.Text = "Set"
        Me.ButtonGSMTXENVDCCSSWEEP.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ComboBoxGSMTXGAINSWEEPPARange)
        Me.GroupBox6.Controls.Add(Me.ComboBoxGSMTXGAINSWEEPModType)
        Me.GroupBox6.Controls.Add(Me.ButtonGSMTXGAINSWEEPAdd)
        Me.GroupBox6.Controls.Add(Me.TextBoxGSMTXGAINSWEEPGain)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBoxGSMTXGAINSWEEPStepDur)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.ButtonGSMTXGAINSWEEPClear)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.RichTextBoxGSMTXGAINSWEEP)
        Me.GroupBox6.Controls.Add(Me.ButtonGSMTXGAINSWEEP)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(4, 237)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(366, 268)
        Me.GroupBox6.TabIndex = 172
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GSM_TX_GAIN_SWEEP"
        '
        'ComboBoxGSMTXGAINSWEEPPARange
        '
        Me.ComboBoxGSMTXGAINSWEEPPARange.FormattingEnabled = True
        Me.ComboBoxGSMTXGAINSWEEPPARange.Items.AddRange(New Object() {"00 - PA Range 0", "01 - PA Range 1", "02 - PA Range 2", "03 - PA Range 3"})
        Me.ComboBoxGSMTXGAINSWEEPPARange.Location = New System.Drawing.Point(277, 53)
        Me.ComboBoxGSMTXGAINSWEEPPARange.Name = "ComboBoxGSMTXGAINSWEEPPARange"
        Me.ComboBoxGSMTXGAINSWEEPPARange.Size = New System.Drawing.Size(82, 21)
        Me.ComboBoxGSMTXGAINSWEEPPARange.TabIndex = 171
        Me.ComboBoxGSMTXGAINSWEEPPARange.Text = "PA Range"
        '
        'ComboBoxGSMTXGAINSWEEPModType
        '
        Me.ComboBoxGSMTXGAINSWEEPModType.FormattingEnabled = True
        Me.ComboBoxGSMTXGAINSWEEPModType.Items.AddRange(New Object() {"01 - GMSK", "00 - 8PSK"})
        Me.ComboBoxGSMTXGAINSWEEPModType.Location = New System.Drawing.Point(277, 26)
        Me.ComboBoxGSMTXGAINSWEEPModType.Name = "ComboBoxGSMTXGAINSWEEPModType"
        Me.ComboBoxGSMTXGAINSWEEPModType.Size = New System.Drawing.Size(83, 21)
        Me.ComboBoxGSMTXGAINSWEEPModType.TabIndex = 170
        Me.ComboBoxGSMTXGAINSWEEPModType.Text = "Mod Type"
        '
        'ButtonGSMTXGAINSWEEPAdd
        '
        Me.ButtonGSMTXGAINSWEEPAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXGAINSWEEPAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXGAINSWEEPAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXGAINSWEEPAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXGAINSWEEPAdd.Location = New System.Drawing.Point(183, 86)
        Me.ButtonGSMTXGAINSWEEPAdd.Name = "ButtonGSMTXGAINSWEEPAdd"
        Me.ButtonGSMTXGAINSWEEPAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXGAINSWEEPAdd.Size = New System.Drawing.Size(130, 27)
        Me.ButtonGSMTXGAINSWEEPAdd.TabIndex = 36
        Me.ButtonGSMTXGAINSWEEPAdd.Text = "Add Step to Input Data"
        Me.ButtonGSMTXGAINSWEEPAdd.UseVisualStyleBackColor = False
        '
        'TextBoxGSMTXGAINSWEEPGain
        '
        Me.TextBoxGSMTXGAINSWEEPGain.AcceptsReturn = True
        Me.TextBoxGSMTXGAINSWEEPGain.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXGAINSWEEPGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXGAINSWEEPGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXGAINSWEEPGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXGAINSWEEPGain.Location = New System.Drawing.Point(226, 52)
        Me.TextBoxGSMTXGAINSWEEPGain.MaxLength = 0
        Me.TextBoxGSMTXGAINSWEEPGain.Name = "TextBoxGSMTXGAINSWEEPGain"
        Me.TextBoxGSMTXGAINSWEEPGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXGAINSWEEPGain.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxGSMTXGAINSWEEPGain.TabIndex = 34
        Me.TextBoxGSMTXGAINSWEEPGain.Text = "0"
        Me.TextBoxGSMTXGAINSWEEPGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(129, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(95, 31)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "TX Gain Setting:"
        '
        'TextBoxGSMTXGAINSWEEPStepDur
        '
        Me.TextBoxGSMTXGAINSWEEPStepDur.AcceptsReturn = True
        Me.TextBoxGSMTXGAINSWEEPStepDur.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMTXGAINSWEEPStepDur.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMTXGAINSWEEPStepDur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMTXGAINSWEEPStepDur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMTXGAINSWEEPStepDur.Location = New System.Drawing.Point(227, 26)
        Me.TextBoxGSMTXGAINSWEEPStepDur.MaxLength = 0
        Me.TextBoxGSMTXGAINSWEEPStepDur.Name = "TextBoxGSMTXGAINSWEEPStepDur"
        Me.TextBoxGSMTXGAINSWEEPStepDur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMTXGAINSWEEPStepDur.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxGSMTXGAINSWEEPStepDur.TabIndex = 32
        Me.TextBoxGSMTXGAINSWEEPStepDur.Text = "0"
        Me.TextBoxGSMTXGAINSWEEPStepDur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(129, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(95, 39)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Step Duration (quarter symbols):"
        '
        'ButtonGSMTXGAINSWEEPClear
        '
        Me.ButtonGSMTXGAINSWEEPClear.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXGAINSWEEPClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXGAINSWEEPClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXGAINSWEEPClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXGAINSWEEPClear.Location = New System.Drawing.Point(18, 86)
        Me.ButtonGSMTXGAINSWEEPClear.Name = "ButtonGSMTXGAINSWEEPClear"
        Me.ButtonGSMTXGAINSWEEPClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXGAINSWEEPClear.Size = New System.Drawing.Size(96, 27)
        Me.ButtonGSMTXGAINSWEEPClear.TabIndex = 30
        Me.ButtonGSMTXGAINSWEEPClear.Text = "Clear Input Data"
        Me.ButtonGSMTXGAINSWEEPClear.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(290, 40)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Simply enter the duration and dc value and press the add step to input data butto" & _
            "n for each step you want to use.  Or enter the preformatted hex data in the box " & _
            "below."
        '
        'RichTextBoxGSMTXGAINSWEEP
        '
        Me.RichTextBoxGSMTXGAINSWEEP.Location = New System.Drawing.Point(6, 164)
        Me.RichTextBoxGSMTXGAINSWEEP.Name = "RichTextBoxGSMTXGAINSWEEP"
        Me.RichTextBoxGSMTXGAINSWEEP.Size = New System.Drawing.Size(290, 96)
        Me.RichTextBoxGSMTXGAINSWEEP.TabIndex = 28
        Me.RichTextBoxGSMTXGAINSWEEP.Text = ""
        '
        'ButtonGSMTXGAINSWEEP
        '
        Me.ButtonGSMTXGAINSWEEP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMTXGAINSWEEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMTXGAINSWEEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMTXGAINSWEEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMTXGAINSWEEP.Location = New System.Drawing.Point(41, 27)
        Me.ButtonGSMTXGAINSWEEP.Name = "ButtonGSMTXGAINSWEEP"
        Me.ButtonGSMTXGAINSWEEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMTXGAINSWEEP.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMTXGAINSWEEP.TabIndex = 27
        Me.ButtonGSMTXGAINSWEEP.Text = "Set"
        Me.ButtonGSMTXGAINSWEEP.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.RichTextBoxGSMRXSWEEPCAL)
        Me.GroupBox7.Controls.Add(Me.ButtonGSMRXSWEEPCAL)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(377, 290)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(302, 182)
        Me.GroupBox7.TabIndex = 173
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GSM_RX_SWEEP_CAL"
        '
        'RichTextBoxGSMRXSWEEPCAL
        '
        Me.RichTextBoxGSMRXSWEEPCAL.Location = New System.Drawing.Point(5, 52)
        Me.RichTextBoxGSMRXSWEEPCAL.Name = "RichTextBoxGSMRXSWEEPCAL"
        Me.RichTextBoxGSMRXSWEEPCAL.Size = New System.Drawing.Size(290, 124)
        Me.RichTextBoxGSMRXSWEEPCAL.TabIndex = 28
        Me.RichTextBoxGSMRXSWEEPCAL.Text = ""
        '
        'ButtonGSMRXSWEEPCAL
        '
        Me.ButtonGSMRXSWEEPCAL.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMRXSWEEPCAL.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMRXSWEEPCAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMRXSWEEPCAL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMRXSWEEPCAL.Location = New System.Drawing.Point(41, 27)
        Me.ButtonGSMRXSWEEPCAL.Name = "ButtonGSMRXSWEEPCAL"
        Me.ButtonGSMRXSWEEPCAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMRXSWEEPCAL.Size = New System.Drawing.Size(33, 19)
        Me.ButtonGSMRXSWEEPCAL.TabIndex = 27
        Me.ButtonGSMRXSWEEPCAL.Text = "Set"
        Me.ButtonGSMRXSWEEPCAL.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM21
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label13)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_FTM21"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
