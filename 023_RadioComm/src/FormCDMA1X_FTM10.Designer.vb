<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM10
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

    Public WithEvents ButtonLoadRFNV As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTxRxFreqCalSweep As System.Windows.Forms.Button
    Friend WithEvents RadioButtonTxRxFreqCalSweepDiversity As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTxRxFreqCalSweepPrimary As System.Windows.Forms.RadioButton
    Friend WithEvents LabelTxRxFreqCalSweepChannelList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepChanList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepExpectedAGCList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepExpectedAGCList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepTxPDMList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepTxPDMList As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownTxRxFreqCalSweepStepLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTxRxFreqCalSweepStepLength As System.Windows.Forms.Label
    Friend WithEvents LabelTxRxFreqCalSweepRxLPMList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepRxLPMList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepRxActionList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepRxActionList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepReadHDETList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepReadHDETList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepPARangeList As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRxFreqCalSweepPARangeList As System.Windows.Forms.TextBox
    Friend WithEvents LabelTxRxFreqCalSweepResults As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxTxRxFreqCalSweepResults As System.Windows.Forms.RichTextBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDoInternalDeviceCal As System.Windows.Forms.Button
    Public WithEvents GroupBoxLoadRfNv As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBoxLoadRfNv = New System.Windows.Forms.GroupBox
        Me.ButtonLoadRFNV = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelTxRxFreqCalSweepResults = New System.Windows.Forms.Label
        Me.RichTextBoxTxRxFreqCalSweepResults = New System.Windows.Forms.RichTextBox
        Me.LabelTxRxFreqCalSweepRxLPMList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepRxLPMList = New System.Windows.Forms.TextBox
        Me.LabelTxRxFreqCalSweepRxActionList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepRxActionList = New System.Windows.Forms.TextBox
        Me.LabelTxRxFreqCalSweepReadHDETList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepReadHDETList = New System.Windows.Forms.TextBox
        Me.LabelTxRxFreqCalSweepPARangeList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepPARangeList = New System.Windows.Forms.TextBox
        Me.NumericUpDownTxRxFreqCalSweepStepLength = New System.Windows.Forms.NumericUpDown
        Me.LabelTxRxFreqCalSweepStepLength = New System.Windows.Forms.Label
        Me.LabelTxRxFreqCalSweepExpectedAGCList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList = New System.Windows.Forms.TextBox
        Me.LabelTxRxFreqCalSweepTxPDMList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepTxPDMList = New System.Windows.Forms.TextBox
        Me.LabelTxRxFreqCalSweepChannelList = New System.Windows.Forms.Label
        Me.TextBoxTxRxFreqCalSweepChanList = New System.Windows.Forms.TextBox
        Me.RadioButtonTxRxFreqCalSweepDiversity = New System.Windows.Forms.RadioButton
        Me.RadioButtonTxRxFreqCalSweepPrimary = New System.Windows.Forms.RadioButton
        Me.ButtonTxRxFreqCalSweep = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonDoInternalDeviceCal = New System.Windows.Forms.Button
        Me.GroupBoxLoadRfNv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownTxRxFreqCalSweepStepLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLoadRfNv
        '
        Me.GroupBoxLoadRfNv.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLoadRfNv.Controls.Add(Me.ButtonLoadRFNV)
        Me.GroupBoxLoadRfNv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLoadRfNv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLoadRfNv.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxLoadRfNv.Name = "GroupBoxLoadRfNv"
        Me.GroupBoxLoadRfNv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLoadRfNv.Size = New System.Drawing.Size(84, 42)
        Me.GroupBoxLoadRfNv.TabIndex = 165
        Me.GroupBoxLoadRfNv.TabStop = False
        Me.GroupBoxLoadRfNv.Text = "Load RF NV"
        '
        'ButtonLoadRFNV
        '
        Me.ButtonLoadRFNV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonLoadRFNV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonLoadRFNV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadRFNV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonLoadRFNV.Location = New System.Drawing.Point(8, 16)
        Me.ButtonLoadRFNV.Name = "ButtonLoadRFNV"
        Me.ButtonLoadRFNV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonLoadRFNV.Size = New System.Drawing.Size(64, 19)
        Me.ButtonLoadRFNV.TabIndex = 19
        Me.ButtonLoadRFNV.Text = "Execute"
        Me.ButtonLoadRFNV.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepResults)
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTxRxFreqCalSweepResults)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepRxLPMList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepRxLPMList)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepRxActionList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepRxActionList)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepReadHDETList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepReadHDETList)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepPARangeList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepPARangeList)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTxRxFreqCalSweepStepLength)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepStepLength)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepExpectedAGCList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepExpectedAGCList)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepTxPDMList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepTxPDMList)
        Me.GroupBox1.Controls.Add(Me.LabelTxRxFreqCalSweepChannelList)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxRxFreqCalSweepChanList)
        Me.GroupBox1.Controls.Add(Me.RadioButtonTxRxFreqCalSweepDiversity)
        Me.GroupBox1.Controls.Add(Me.RadioButtonTxRxFreqCalSweepPrimary)
        Me.GroupBox1.Controls.Add(Me.ButtonTxRxFreqCalSweep)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(8, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(759, 363)
        Me.GroupBox1.TabIndex = 167
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tx Rx Freq Cal Sweep"
        '
        'LabelTxRxFreqCalSweepResults
        '
        Me.LabelTxRxFreqCalSweepResults.AutoSize = True
        Me.LabelTxRxFreqCalSweepResults.Location = New System.Drawing.Point(428, 31)
        Me.LabelTxRxFreqCalSweepResults.Name = "LabelTxRxFreqCalSweepResults"
        Me.LabelTxRxFreqCalSweepResults.Size = New System.Drawing.Size(44, 13)
        Me.LabelTxRxFreqCalSweepResults.TabIndex = 153
        Me.LabelTxRxFreqCalSweepResults.Text = "Results:"
        '
        'RichTextBoxTxRxFreqCalSweepResults
        '
        Me.RichTextBoxTxRxFreqCalSweepResults.Location = New System.Drawing.Point(423, 45)
        Me.RichTextBoxTxRxFreqCalSweepResults.Name = "RichTextBoxTxRxFreqCalSweepResults"
        Me.RichTextBoxTxRxFreqCalSweepResults.Size = New System.Drawing.Size(330, 312)
        Me.RichTextBoxTxRxFreqCalSweepResults.TabIndex = 152
        Me.RichTextBoxTxRxFreqCalSweepResults.Text = ""
        '
        'LabelTxRxFreqCalSweepRxLPMList
        '
        Me.LabelTxRxFreqCalSweepRxLPMList.AutoSize = True
        Me.LabelTxRxFreqCalSweepRxLPMList.Location = New System.Drawing.Point(5, 313)
        Me.LabelTxRxFreqCalSweepRxLPMList.Name = "LabelTxRxFreqCalSweepRxLPMList"
        Me.LabelTxRxFreqCalSweepRxLPMList.Size = New System.Drawing.Size(149, 13)
        Me.LabelTxRxFreqCalSweepRxLPMList.TabIndex = 151
        Me.LabelTxRxFreqCalSweepRxLPMList.Text = "Rx LPM List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepRxLPMList
        '
        Me.TextBoxTxRxFreqCalSweepRxLPMList.Location = New System.Drawing.Point(8, 329)
        Me.TextBoxTxRxFreqCalSweepRxLPMList.Name = "TextBoxTxRxFreqCalSweepRxLPMList"
        Me.TextBoxTxRxFreqCalSweepRxLPMList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepRxLPMList.TabIndex = 150
        Me.TextBoxTxRxFreqCalSweepRxLPMList.Text = "0,0,0,0,0"
        '
        'LabelTxRxFreqCalSweepRxActionList
        '
        Me.LabelTxRxFreqCalSweepRxActionList.AutoSize = True
        Me.LabelTxRxFreqCalSweepRxActionList.Location = New System.Drawing.Point(5, 276)
        Me.LabelTxRxFreqCalSweepRxActionList.Name = "LabelTxRxFreqCalSweepRxActionList"
        Me.LabelTxRxFreqCalSweepRxActionList.Size = New System.Drawing.Size(156, 13)
        Me.LabelTxRxFreqCalSweepRxActionList.TabIndex = 149
        Me.LabelTxRxFreqCalSweepRxActionList.Text = "Rx Action List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepRxActionList
        '
        Me.TextBoxTxRxFreqCalSweepRxActionList.Location = New System.Drawing.Point(8, 292)
        Me.TextBoxTxRxFreqCalSweepRxActionList.Name = "TextBoxTxRxFreqCalSweepRxActionList"
        Me.TextBoxTxRxFreqCalSweepRxActionList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepRxActionList.TabIndex = 148
        Me.TextBoxTxRxFreqCalSweepRxActionList.Text = "100,0,1,2,255"
        '
        'LabelTxRxFreqCalSweepReadHDETList
        '
        Me.LabelTxRxFreqCalSweepReadHDETList.AutoSize = True
        Me.LabelTxRxFreqCalSweepReadHDETList.Location = New System.Drawing.Point(5, 237)
        Me.LabelTxRxFreqCalSweepReadHDETList.Name = "LabelTxRxFreqCalSweepReadHDETList"
        Me.LabelTxRxFreqCalSweepReadHDETList.Size = New System.Drawing.Size(167, 13)
        Me.LabelTxRxFreqCalSweepReadHDETList.TabIndex = 147
        Me.LabelTxRxFreqCalSweepReadHDETList.Text = "Read HDET List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepReadHDETList
        '
        Me.TextBoxTxRxFreqCalSweepReadHDETList.Location = New System.Drawing.Point(8, 253)
        Me.TextBoxTxRxFreqCalSweepReadHDETList.Name = "TextBoxTxRxFreqCalSweepReadHDETList"
        Me.TextBoxTxRxFreqCalSweepReadHDETList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepReadHDETList.TabIndex = 146
        Me.TextBoxTxRxFreqCalSweepReadHDETList.Text = "1,1,1,1,0"
        '
        'LabelTxRxFreqCalSweepPARangeList
        '
        Me.LabelTxRxFreqCalSweepPARangeList.AutoSize = True
        Me.LabelTxRxFreqCalSweepPARangeList.Location = New System.Drawing.Point(5, 198)
        Me.LabelTxRxFreqCalSweepPARangeList.Name = "LabelTxRxFreqCalSweepPARangeList"
        Me.LabelTxRxFreqCalSweepPARangeList.Size = New System.Drawing.Size(160, 13)
        Me.LabelTxRxFreqCalSweepPARangeList.TabIndex = 145
        Me.LabelTxRxFreqCalSweepPARangeList.Text = "PA Range List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepPARangeList
        '
        Me.TextBoxTxRxFreqCalSweepPARangeList.Location = New System.Drawing.Point(8, 214)
        Me.TextBoxTxRxFreqCalSweepPARangeList.Name = "TextBoxTxRxFreqCalSweepPARangeList"
        Me.TextBoxTxRxFreqCalSweepPARangeList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepPARangeList.TabIndex = 144
        Me.TextBoxTxRxFreqCalSweepPARangeList.Text = "1,1,1,1,255"
        '
        'NumericUpDownTxRxFreqCalSweepStepLength
        '
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Location = New System.Drawing.Point(118, 61)
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Minimum = New Decimal(New Integer() {655, 0, 0, 0})
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Name = "NumericUpDownTxRxFreqCalSweepStepLength"
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Size = New System.Drawing.Size(57, 18)
        Me.NumericUpDownTxRxFreqCalSweepStepLength.TabIndex = 143
        Me.NumericUpDownTxRxFreqCalSweepStepLength.Value = New Decimal(New Integer() {655, 0, 0, 0})
        '
        'LabelTxRxFreqCalSweepStepLength
        '
        Me.LabelTxRxFreqCalSweepStepLength.AutoSize = True
        Me.LabelTxRxFreqCalSweepStepLength.Location = New System.Drawing.Point(115, 45)
        Me.LabelTxRxFreqCalSweepStepLength.Name = "LabelTxRxFreqCalSweepStepLength"
        Me.LabelTxRxFreqCalSweepStepLength.Size = New System.Drawing.Size(65, 13)
        Me.LabelTxRxFreqCalSweepStepLength.TabIndex = 142
        Me.LabelTxRxFreqCalSweepStepLength.Text = "Step Length"
        '
        'LabelTxRxFreqCalSweepExpectedAGCList
        '
        Me.LabelTxRxFreqCalSweepExpectedAGCList.AutoSize = True
        Me.LabelTxRxFreqCalSweepExpectedAGCList.Location = New System.Drawing.Point(5, 159)
        Me.LabelTxRxFreqCalSweepExpectedAGCList.Name = "LabelTxRxFreqCalSweepExpectedAGCList"
        Me.LabelTxRxFreqCalSweepExpectedAGCList.Size = New System.Drawing.Size(211, 13)
        Me.LabelTxRxFreqCalSweepExpectedAGCList.TabIndex = 140
        Me.LabelTxRxFreqCalSweepExpectedAGCList.Text = "Expected AGC Value List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepExpectedAGCList
        '
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList.Location = New System.Drawing.Point(8, 175)
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList.Name = "TextBoxTxRxFreqCalSweepExpectedAGCList"
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList.TabIndex = 139
        Me.TextBoxTxRxFreqCalSweepExpectedAGCList.Text = "0,64,251,405,0"
        '
        'LabelTxRxFreqCalSweepTxPDMList
        '
        Me.LabelTxRxFreqCalSweepTxPDMList.AutoSize = True
        Me.LabelTxRxFreqCalSweepTxPDMList.Location = New System.Drawing.Point(5, 121)
        Me.LabelTxRxFreqCalSweepTxPDMList.Name = "LabelTxRxFreqCalSweepTxPDMList"
        Me.LabelTxRxFreqCalSweepTxPDMList.Size = New System.Drawing.Size(149, 13)
        Me.LabelTxRxFreqCalSweepTxPDMList.TabIndex = 138
        Me.LabelTxRxFreqCalSweepTxPDMList.Text = "Tx PDM List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepTxPDMList
        '
        Me.TextBoxTxRxFreqCalSweepTxPDMList.Location = New System.Drawing.Point(8, 137)
        Me.TextBoxTxRxFreqCalSweepTxPDMList.Name = "TextBoxTxRxFreqCalSweepTxPDMList"
        Me.TextBoxTxRxFreqCalSweepTxPDMList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepTxPDMList.TabIndex = 137
        Me.TextBoxTxRxFreqCalSweepTxPDMList.Text = "60,70,80,90,511"
        '
        'LabelTxRxFreqCalSweepChannelList
        '
        Me.LabelTxRxFreqCalSweepChannelList.AutoSize = True
        Me.LabelTxRxFreqCalSweepChannelList.Location = New System.Drawing.Point(5, 80)
        Me.LabelTxRxFreqCalSweepChannelList.Name = "LabelTxRxFreqCalSweepChannelList"
        Me.LabelTxRxFreqCalSweepChannelList.Size = New System.Drawing.Size(151, 13)
        Me.LabelTxRxFreqCalSweepChannelList.TabIndex = 136
        Me.LabelTxRxFreqCalSweepChannelList.Text = "Channel List (comma delimited)"
        '
        'TextBoxTxRxFreqCalSweepChanList
        '
        Me.TextBoxTxRxFreqCalSweepChanList.Location = New System.Drawing.Point(8, 96)
        Me.TextBoxTxRxFreqCalSweepChanList.Name = "TextBoxTxRxFreqCalSweepChanList"
        Me.TextBoxTxRxFreqCalSweepChanList.Size = New System.Drawing.Size(398, 18)
        Me.TextBoxTxRxFreqCalSweepChanList.TabIndex = 135
        Me.TextBoxTxRxFreqCalSweepChanList.Text = "1018,46,98,152,202,254,306,358,410,462,514,566,618,670,722,774"
        '
        'RadioButtonTxRxFreqCalSweepDiversity
        '
        Me.RadioButtonTxRxFreqCalSweepDiversity.Location = New System.Drawing.Point(8, 61)
        Me.RadioButtonTxRxFreqCalSweepDiversity.Name = "RadioButtonTxRxFreqCalSweepDiversity"
        Me.RadioButtonTxRxFreqCalSweepDiversity.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonTxRxFreqCalSweepDiversity.TabIndex = 134
        Me.RadioButtonTxRxFreqCalSweepDiversity.Text = "Diversity Path"
        '
        'RadioButtonTxRxFreqCalSweepPrimary
        '
        Me.RadioButtonTxRxFreqCalSweepPrimary.Checked = True
        Me.RadioButtonTxRxFreqCalSweepPrimary.Location = New System.Drawing.Point(8, 45)
        Me.RadioButtonTxRxFreqCalSweepPrimary.Name = "RadioButtonTxRxFreqCalSweepPrimary"
        Me.RadioButtonTxRxFreqCalSweepPrimary.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonTxRxFreqCalSweepPrimary.TabIndex = 133
        Me.RadioButtonTxRxFreqCalSweepPrimary.TabStop = True
        Me.RadioButtonTxRxFreqCalSweepPrimary.Text = "Primary Path"
        '
        'ButtonTxRxFreqCalSweep
        '
        Me.ButtonTxRxFreqCalSweep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTxRxFreqCalSweep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTxRxFreqCalSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTxRxFreqCalSweep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTxRxFreqCalSweep.Location = New System.Drawing.Point(8, 16)
        Me.ButtonTxRxFreqCalSweep.Name = "ButtonTxRxFreqCalSweep"
        Me.ButtonTxRxFreqCalSweep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTxRxFreqCalSweep.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTxRxFreqCalSweep.TabIndex = 19
        Me.ButtonTxRxFreqCalSweep.Text = "Execute"
        Me.ButtonTxRxFreqCalSweep.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonDoInternalDeviceCal)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(104, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(131, 42)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Do Internal Device Cal"
        '
        'ButtonDoInternalDeviceCal
        '
        Me.ButtonDoInternalDeviceCal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDoInternalDeviceCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDoInternalDeviceCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDoInternalDeviceCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDoInternalDeviceCal.Location = New System.Drawing.Point(33, 16)
        Me.ButtonDoInternalDeviceCal.Name = "ButtonDoInternalDeviceCal"
        Me.ButtonDoInternalDeviceCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDoInternalDeviceCal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonDoInternalDeviceCal.TabIndex = 19
        Me.ButtonDoInternalDeviceCal.Text = "Execute"
        Me.ButtonDoInternalDeviceCal.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxLoadRfNv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM10"
        Me.GroupBoxLoadRfNv.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownTxRxFreqCalSweepStepLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
