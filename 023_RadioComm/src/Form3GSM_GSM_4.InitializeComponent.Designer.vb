Partial Public Class Form3GSM_GSM_4
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.GroupBoxDefaultFileCreator = New System.Windows.Forms.GroupBox
		Me.LabelDefaultFileCreator = New System.Windows.Forms.Label
		Me.TextBoxDefaultFileItem12Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem11Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem10Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem9Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem8Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem7Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem12 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem11 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem10 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem9 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem8 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem7 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem12End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem12Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem11End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem11Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem10End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem10Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem9End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem9Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem8End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem8Start = New System.Windows.Forms.TextBox
		Me.CheckBoxDefaultFileItem12 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem11 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem10 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem9 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem8 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem7 = New System.Windows.Forms.CheckBox
		Me.TextBoxDefaultFileItem7End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem7Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem6Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem5Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem4Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem3Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem2Status = New System.Windows.Forms.TextBox
		Me.LabelDefaultFileItemStatus = New System.Windows.Forms.Label
		Me.TextBoxDefaultFileItem1Status = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem6 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem5 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem4 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem3 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem2 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem1 = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem6End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem6Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem5End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem5Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem4End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem4Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem3End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem3Start = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem2End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem2Start = New System.Windows.Forms.TextBox
		Me.CheckBoxDefaultFileItem6 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem5 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem4 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem3 = New System.Windows.Forms.CheckBox
		Me.LabelDefaultFileStopRecord = New System.Windows.Forms.Label
		Me.LabelDefaultFileStartRecord = New System.Windows.Forms.Label
		Me.CheckBoxDefaultFileItem2 = New System.Windows.Forms.CheckBox
		Me.CheckBoxDefaultFileItem1 = New System.Windows.Forms.CheckBox
		Me.ButtonDefaultFileReadandSave = New System.Windows.Forms.Button
		Me.TextBoxDefaultFileItem1End = New System.Windows.Forms.TextBox
		Me.TextBoxDefaultFileItem1Start = New System.Windows.Forms.TextBox
		Me.GroupBoxLONG_STAT = New System.Windows.Forms.GroupBox
		Me.TextBoxLONG_STATBin7 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin6 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin5 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin4 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin3 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin2 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin1 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATBin0 = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATSignallingMode = New System.Windows.Forms.TextBox
		Me.TextBoxLONG_STATData = New System.Windows.Forms.TextBox
		Me.ButtonLONG_STAT = New System.Windows.Forms.Button
		Me.ButtonLONG_STATClear = New System.Windows.Forms.Button
		Me.ComboBoxLONG_STAT = New System.Windows.Forms.ComboBox
		Me.LabelLONG_STATSignallingMode = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte7 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte0 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte1 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte2 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte3 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte4 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte5 = New System.Windows.Forms.Label
		Me.LabelLONG_STATByte6 = New System.Windows.Forms.Label
		Me.LabelLONG_STATData = New System.Windows.Forms.Label
		Me.LabelLONG_STATSABit = New System.Windows.Forms.Label
		Me.LabelLONG_STATTrafficChanBit = New System.Windows.Forms.Label
		Me.LabelLONG_STATInitComplete = New System.Windows.Forms.Label
		Me.LabelLONG_STATFrequencyHopping = New System.Windows.Forms.Label
		Me.LabelLONG_STATChannel = New System.Windows.Forms.Label
		Me.LabelLONG_STATSDBit = New System.Windows.Forms.Label
		Me.LabelLONG_STATBCBit = New System.Windows.Forms.Label
		Me.LabelLONG_STATIdleMode = New System.Windows.Forms.Label
		Me.LabelLONG_STATScanMode = New System.Windows.Forms.Label
		Me.LabelLONG_STATCampStatus = New System.Windows.Forms.Label
		Me.LabelLONG_STATIR3 = New System.Windows.Forms.Label
		Me.LabelLONG_STATIR2 = New System.Windows.Forms.Label
		Me.LabelLONG_STATIR1 = New System.Windows.Forms.Label
		Me.LabelLONG_STATIR0 = New System.Windows.Forms.Label
		Me.LabelLONG_STATTestMode = New System.Windows.Forms.Label
		Me.LabelLONG_STATCallStatus = New System.Windows.Forms.Label
		Me.LabelLONG_STATBT0 = New System.Windows.Forms.Label
		Me.LabelLONG_STATHeadset = New System.Windows.Forms.Label
		Me.LabelLONG_STATTBFStatus = New System.Windows.Forms.Label
		Me.GroupBoxBatch = New System.Windows.Forms.GroupBox
		Me.LabelBatchInputData = New System.Windows.Forms.Label
		Me.TextBoxBatchInputData = New System.Windows.Forms.TextBox
		Me.LabelBatchReturnData = New System.Windows.Forms.Label
		Me.TextBoxBatchReturnData = New System.Windows.Forms.TextBox
		Me.ButtonBatch = New System.Windows.Forms.Button
		Me.LabelBatchRepeatCount = New System.Windows.Forms.Label
		Me.TextBoxBatchRepeatCount = New System.Windows.Forms.TextBox
		Me.LabelBatchData = New System.Windows.Forms.Label
		Me.ComboBoxBatchLogging = New System.Windows.Forms.ComboBox
		Me.TextBoxBatchData = New System.Windows.Forms.TextBox
		Me.ComboBoxBatchAction = New System.Windows.Forms.ComboBox
		Me.GroupBoxDefaultFileCreator.SuspendLayout()
		Me.GroupBoxLONG_STAT.SuspendLayout()
		Me.GroupBoxBatch.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBoxDefaultFileCreator
		'
		Me.GroupBoxDefaultFileCreator.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileCreator)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem12)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem11)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem10)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem9)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem8)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem7)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileItemStatus)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1Status)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2Start)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem6)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem5)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem4)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem3)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileStopRecord)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileStartRecord)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem2)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem1)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.ButtonDefaultFileReadandSave)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1End)
		Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1Start)
		Me.GroupBoxDefaultFileCreator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxDefaultFileCreator.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxDefaultFileCreator.Location = New System.Drawing.Point(352, 8)
		Me.GroupBoxDefaultFileCreator.Name = "GroupBoxDefaultFileCreator"
		Me.GroupBoxDefaultFileCreator.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxDefaultFileCreator.Size = New System.Drawing.Size(552, 368)
		Me.GroupBoxDefaultFileCreator.TabIndex = 68
		Me.GroupBoxDefaultFileCreator.TabStop = False
		Me.GroupBoxDefaultFileCreator.Text = "Default File Creator"
		'
		'LabelDefaultFileCreator
		'
		Me.LabelDefaultFileCreator.Location = New System.Drawing.Point(24, 16)
		Me.LabelDefaultFileCreator.Name = "LabelDefaultFileCreator"
		Me.LabelDefaultFileCreator.Size = New System.Drawing.Size(520, 32)
		Me.LabelDefaultFileCreator.TabIndex = 207
		Me.LabelDefaultFileCreator.Text = "This allows a user to read the current data in a phone and create a default file " & _
			"(hs format) that will be given to the factory to use for a given product."
		'
		'TextBoxDefaultFileItem12Status
		'
		Me.TextBoxDefaultFileItem12Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem12Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem12Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem12Status.Enabled = False
		Me.TextBoxDefaultFileItem12Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem12Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem12Status.Location = New System.Drawing.Point(392, 344)
		Me.TextBoxDefaultFileItem12Status.MaxLength = 0
		Me.TextBoxDefaultFileItem12Status.Name = "TextBoxDefaultFileItem12Status"
		Me.TextBoxDefaultFileItem12Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem12Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem12Status.TabIndex = 206
		'
		'TextBoxDefaultFileItem11Status
		'
		Me.TextBoxDefaultFileItem11Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem11Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem11Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem11Status.Enabled = False
		Me.TextBoxDefaultFileItem11Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem11Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem11Status.Location = New System.Drawing.Point(392, 320)
		Me.TextBoxDefaultFileItem11Status.MaxLength = 0
		Me.TextBoxDefaultFileItem11Status.Name = "TextBoxDefaultFileItem11Status"
		Me.TextBoxDefaultFileItem11Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem11Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem11Status.TabIndex = 205
		'
		'TextBoxDefaultFileItem10Status
		'
		Me.TextBoxDefaultFileItem10Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem10Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem10Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem10Status.Enabled = False
		Me.TextBoxDefaultFileItem10Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem10Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem10Status.Location = New System.Drawing.Point(392, 296)
		Me.TextBoxDefaultFileItem10Status.MaxLength = 0
		Me.TextBoxDefaultFileItem10Status.Name = "TextBoxDefaultFileItem10Status"
		Me.TextBoxDefaultFileItem10Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem10Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem10Status.TabIndex = 204
		'
		'TextBoxDefaultFileItem9Status
		'
		Me.TextBoxDefaultFileItem9Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem9Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem9Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem9Status.Enabled = False
		Me.TextBoxDefaultFileItem9Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem9Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem9Status.Location = New System.Drawing.Point(392, 272)
		Me.TextBoxDefaultFileItem9Status.MaxLength = 0
		Me.TextBoxDefaultFileItem9Status.Name = "TextBoxDefaultFileItem9Status"
		Me.TextBoxDefaultFileItem9Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem9Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem9Status.TabIndex = 203
		'
		'TextBoxDefaultFileItem8Status
		'
		Me.TextBoxDefaultFileItem8Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem8Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem8Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem8Status.Enabled = False
		Me.TextBoxDefaultFileItem8Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem8Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem8Status.Location = New System.Drawing.Point(392, 248)
		Me.TextBoxDefaultFileItem8Status.MaxLength = 0
		Me.TextBoxDefaultFileItem8Status.Name = "TextBoxDefaultFileItem8Status"
		Me.TextBoxDefaultFileItem8Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem8Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem8Status.TabIndex = 202
		'
		'TextBoxDefaultFileItem7Status
		'
		Me.TextBoxDefaultFileItem7Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem7Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem7Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem7Status.Enabled = False
		Me.TextBoxDefaultFileItem7Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem7Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem7Status.Location = New System.Drawing.Point(392, 224)
		Me.TextBoxDefaultFileItem7Status.MaxLength = 0
		Me.TextBoxDefaultFileItem7Status.Name = "TextBoxDefaultFileItem7Status"
		Me.TextBoxDefaultFileItem7Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem7Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem7Status.TabIndex = 201
		'
		'TextBoxDefaultFileItem12
		'
		Me.TextBoxDefaultFileItem12.AcceptsReturn = True
		Me.TextBoxDefaultFileItem12.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem12.Location = New System.Drawing.Point(48, 344)
		Me.TextBoxDefaultFileItem12.MaxLength = 0
		Me.TextBoxDefaultFileItem12.Name = "TextBoxDefaultFileItem12"
		Me.TextBoxDefaultFileItem12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem12.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem12.TabIndex = 200
		Me.TextBoxDefaultFileItem12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem11
		'
		Me.TextBoxDefaultFileItem11.AcceptsReturn = True
		Me.TextBoxDefaultFileItem11.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem11.Location = New System.Drawing.Point(48, 320)
		Me.TextBoxDefaultFileItem11.MaxLength = 0
		Me.TextBoxDefaultFileItem11.Name = "TextBoxDefaultFileItem11"
		Me.TextBoxDefaultFileItem11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem11.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem11.TabIndex = 199
		Me.TextBoxDefaultFileItem11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem10
		'
		Me.TextBoxDefaultFileItem10.AcceptsReturn = True
		Me.TextBoxDefaultFileItem10.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem10.Location = New System.Drawing.Point(48, 296)
		Me.TextBoxDefaultFileItem10.MaxLength = 0
		Me.TextBoxDefaultFileItem10.Name = "TextBoxDefaultFileItem10"
		Me.TextBoxDefaultFileItem10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem10.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem10.TabIndex = 198
		Me.TextBoxDefaultFileItem10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem9
		'
		Me.TextBoxDefaultFileItem9.AcceptsReturn = True
		Me.TextBoxDefaultFileItem9.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem9.Location = New System.Drawing.Point(48, 272)
		Me.TextBoxDefaultFileItem9.MaxLength = 0
		Me.TextBoxDefaultFileItem9.Name = "TextBoxDefaultFileItem9"
		Me.TextBoxDefaultFileItem9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem9.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem9.TabIndex = 197
		Me.TextBoxDefaultFileItem9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem8
		'
		Me.TextBoxDefaultFileItem8.AcceptsReturn = True
		Me.TextBoxDefaultFileItem8.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem8.Location = New System.Drawing.Point(48, 248)
		Me.TextBoxDefaultFileItem8.MaxLength = 0
		Me.TextBoxDefaultFileItem8.Name = "TextBoxDefaultFileItem8"
		Me.TextBoxDefaultFileItem8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem8.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem8.TabIndex = 196
		Me.TextBoxDefaultFileItem8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem7
		'
		Me.TextBoxDefaultFileItem7.AcceptsReturn = True
		Me.TextBoxDefaultFileItem7.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem7.Location = New System.Drawing.Point(48, 224)
		Me.TextBoxDefaultFileItem7.MaxLength = 0
		Me.TextBoxDefaultFileItem7.Name = "TextBoxDefaultFileItem7"
		Me.TextBoxDefaultFileItem7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem7.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem7.TabIndex = 195
		Me.TextBoxDefaultFileItem7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem12End
		'
		Me.TextBoxDefaultFileItem12End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem12End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem12End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem12End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem12End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem12End.Location = New System.Drawing.Point(344, 344)
		Me.TextBoxDefaultFileItem12End.MaxLength = 0
		Me.TextBoxDefaultFileItem12End.Name = "TextBoxDefaultFileItem12End"
		Me.TextBoxDefaultFileItem12End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem12End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem12End.TabIndex = 194
		Me.TextBoxDefaultFileItem12End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem12Start
		'
		Me.TextBoxDefaultFileItem12Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem12Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem12Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem12Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem12Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem12Start.Location = New System.Drawing.Point(304, 344)
		Me.TextBoxDefaultFileItem12Start.MaxLength = 0
		Me.TextBoxDefaultFileItem12Start.Name = "TextBoxDefaultFileItem12Start"
		Me.TextBoxDefaultFileItem12Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem12Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem12Start.TabIndex = 193
		Me.TextBoxDefaultFileItem12Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem11End
		'
		Me.TextBoxDefaultFileItem11End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem11End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem11End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem11End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem11End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem11End.Location = New System.Drawing.Point(344, 320)
		Me.TextBoxDefaultFileItem11End.MaxLength = 0
		Me.TextBoxDefaultFileItem11End.Name = "TextBoxDefaultFileItem11End"
		Me.TextBoxDefaultFileItem11End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem11End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem11End.TabIndex = 192
		Me.TextBoxDefaultFileItem11End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem11Start
		'
		Me.TextBoxDefaultFileItem11Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem11Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem11Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem11Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem11Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem11Start.Location = New System.Drawing.Point(304, 320)
		Me.TextBoxDefaultFileItem11Start.MaxLength = 0
		Me.TextBoxDefaultFileItem11Start.Name = "TextBoxDefaultFileItem11Start"
		Me.TextBoxDefaultFileItem11Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem11Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem11Start.TabIndex = 191
		Me.TextBoxDefaultFileItem11Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem10End
		'
		Me.TextBoxDefaultFileItem10End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem10End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem10End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem10End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem10End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem10End.Location = New System.Drawing.Point(344, 296)
		Me.TextBoxDefaultFileItem10End.MaxLength = 0
		Me.TextBoxDefaultFileItem10End.Name = "TextBoxDefaultFileItem10End"
		Me.TextBoxDefaultFileItem10End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem10End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem10End.TabIndex = 190
		Me.TextBoxDefaultFileItem10End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem10Start
		'
		Me.TextBoxDefaultFileItem10Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem10Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem10Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem10Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem10Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem10Start.Location = New System.Drawing.Point(304, 296)
		Me.TextBoxDefaultFileItem10Start.MaxLength = 0
		Me.TextBoxDefaultFileItem10Start.Name = "TextBoxDefaultFileItem10Start"
		Me.TextBoxDefaultFileItem10Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem10Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem10Start.TabIndex = 189
		Me.TextBoxDefaultFileItem10Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem9End
		'
		Me.TextBoxDefaultFileItem9End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem9End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem9End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem9End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem9End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem9End.Location = New System.Drawing.Point(344, 272)
		Me.TextBoxDefaultFileItem9End.MaxLength = 0
		Me.TextBoxDefaultFileItem9End.Name = "TextBoxDefaultFileItem9End"
		Me.TextBoxDefaultFileItem9End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem9End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem9End.TabIndex = 188
		Me.TextBoxDefaultFileItem9End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem9Start
		'
		Me.TextBoxDefaultFileItem9Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem9Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem9Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem9Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem9Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem9Start.Location = New System.Drawing.Point(304, 272)
		Me.TextBoxDefaultFileItem9Start.MaxLength = 0
		Me.TextBoxDefaultFileItem9Start.Name = "TextBoxDefaultFileItem9Start"
		Me.TextBoxDefaultFileItem9Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem9Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem9Start.TabIndex = 187
		Me.TextBoxDefaultFileItem9Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem8End
		'
		Me.TextBoxDefaultFileItem8End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem8End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem8End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem8End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem8End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem8End.Location = New System.Drawing.Point(344, 248)
		Me.TextBoxDefaultFileItem8End.MaxLength = 0
		Me.TextBoxDefaultFileItem8End.Name = "TextBoxDefaultFileItem8End"
		Me.TextBoxDefaultFileItem8End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem8End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem8End.TabIndex = 186
		Me.TextBoxDefaultFileItem8End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem8Start
		'
		Me.TextBoxDefaultFileItem8Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem8Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem8Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem8Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem8Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem8Start.Location = New System.Drawing.Point(304, 248)
		Me.TextBoxDefaultFileItem8Start.MaxLength = 0
		Me.TextBoxDefaultFileItem8Start.Name = "TextBoxDefaultFileItem8Start"
		Me.TextBoxDefaultFileItem8Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem8Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem8Start.TabIndex = 185
		Me.TextBoxDefaultFileItem8Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CheckBoxDefaultFileItem12
		'
		Me.CheckBoxDefaultFileItem12.Location = New System.Drawing.Point(24, 344)
		Me.CheckBoxDefaultFileItem12.Name = "CheckBoxDefaultFileItem12"
		Me.CheckBoxDefaultFileItem12.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem12.TabIndex = 184
		'
		'CheckBoxDefaultFileItem11
		'
		Me.CheckBoxDefaultFileItem11.Location = New System.Drawing.Point(24, 320)
		Me.CheckBoxDefaultFileItem11.Name = "CheckBoxDefaultFileItem11"
		Me.CheckBoxDefaultFileItem11.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem11.TabIndex = 183
		'
		'CheckBoxDefaultFileItem10
		'
		Me.CheckBoxDefaultFileItem10.Location = New System.Drawing.Point(24, 296)
		Me.CheckBoxDefaultFileItem10.Name = "CheckBoxDefaultFileItem10"
		Me.CheckBoxDefaultFileItem10.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem10.TabIndex = 182
		'
		'CheckBoxDefaultFileItem9
		'
		Me.CheckBoxDefaultFileItem9.Location = New System.Drawing.Point(24, 272)
		Me.CheckBoxDefaultFileItem9.Name = "CheckBoxDefaultFileItem9"
		Me.CheckBoxDefaultFileItem9.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem9.TabIndex = 181
		'
		'CheckBoxDefaultFileItem8
		'
		Me.CheckBoxDefaultFileItem8.Location = New System.Drawing.Point(24, 248)
		Me.CheckBoxDefaultFileItem8.Name = "CheckBoxDefaultFileItem8"
		Me.CheckBoxDefaultFileItem8.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem8.TabIndex = 180
		'
		'CheckBoxDefaultFileItem7
		'
		Me.CheckBoxDefaultFileItem7.Location = New System.Drawing.Point(24, 224)
		Me.CheckBoxDefaultFileItem7.Name = "CheckBoxDefaultFileItem7"
		Me.CheckBoxDefaultFileItem7.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem7.TabIndex = 179
		'
		'TextBoxDefaultFileItem7End
		'
		Me.TextBoxDefaultFileItem7End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem7End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem7End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem7End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem7End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem7End.Location = New System.Drawing.Point(344, 224)
		Me.TextBoxDefaultFileItem7End.MaxLength = 0
		Me.TextBoxDefaultFileItem7End.Name = "TextBoxDefaultFileItem7End"
		Me.TextBoxDefaultFileItem7End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem7End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem7End.TabIndex = 178
		Me.TextBoxDefaultFileItem7End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem7Start
		'
		Me.TextBoxDefaultFileItem7Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem7Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem7Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem7Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem7Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem7Start.Location = New System.Drawing.Point(304, 224)
		Me.TextBoxDefaultFileItem7Start.MaxLength = 0
		Me.TextBoxDefaultFileItem7Start.Name = "TextBoxDefaultFileItem7Start"
		Me.TextBoxDefaultFileItem7Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem7Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem7Start.TabIndex = 177
		Me.TextBoxDefaultFileItem7Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem6Status
		'
		Me.TextBoxDefaultFileItem6Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem6Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem6Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem6Status.Enabled = False
		Me.TextBoxDefaultFileItem6Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem6Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem6Status.Location = New System.Drawing.Point(392, 200)
		Me.TextBoxDefaultFileItem6Status.MaxLength = 0
		Me.TextBoxDefaultFileItem6Status.Name = "TextBoxDefaultFileItem6Status"
		Me.TextBoxDefaultFileItem6Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem6Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem6Status.TabIndex = 176
		'
		'TextBoxDefaultFileItem5Status
		'
		Me.TextBoxDefaultFileItem5Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem5Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem5Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem5Status.Enabled = False
		Me.TextBoxDefaultFileItem5Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem5Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem5Status.Location = New System.Drawing.Point(392, 176)
		Me.TextBoxDefaultFileItem5Status.MaxLength = 0
		Me.TextBoxDefaultFileItem5Status.Name = "TextBoxDefaultFileItem5Status"
		Me.TextBoxDefaultFileItem5Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem5Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem5Status.TabIndex = 175
		'
		'TextBoxDefaultFileItem4Status
		'
		Me.TextBoxDefaultFileItem4Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem4Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem4Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem4Status.Enabled = False
		Me.TextBoxDefaultFileItem4Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem4Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem4Status.Location = New System.Drawing.Point(392, 152)
		Me.TextBoxDefaultFileItem4Status.MaxLength = 0
		Me.TextBoxDefaultFileItem4Status.Name = "TextBoxDefaultFileItem4Status"
		Me.TextBoxDefaultFileItem4Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem4Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem4Status.TabIndex = 174
		'
		'TextBoxDefaultFileItem3Status
		'
		Me.TextBoxDefaultFileItem3Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem3Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem3Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem3Status.Enabled = False
		Me.TextBoxDefaultFileItem3Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem3Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem3Status.Location = New System.Drawing.Point(392, 128)
		Me.TextBoxDefaultFileItem3Status.MaxLength = 0
		Me.TextBoxDefaultFileItem3Status.Name = "TextBoxDefaultFileItem3Status"
		Me.TextBoxDefaultFileItem3Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem3Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem3Status.TabIndex = 173
		'
		'TextBoxDefaultFileItem2Status
		'
		Me.TextBoxDefaultFileItem2Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem2Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem2Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem2Status.Enabled = False
		Me.TextBoxDefaultFileItem2Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem2Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem2Status.Location = New System.Drawing.Point(392, 104)
		Me.TextBoxDefaultFileItem2Status.MaxLength = 0
		Me.TextBoxDefaultFileItem2Status.Name = "TextBoxDefaultFileItem2Status"
		Me.TextBoxDefaultFileItem2Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem2Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem2Status.TabIndex = 172
		'
		'LabelDefaultFileItemStatus
		'
		Me.LabelDefaultFileItemStatus.Location = New System.Drawing.Point(432, 56)
		Me.LabelDefaultFileItemStatus.Name = "LabelDefaultFileItemStatus"
		Me.LabelDefaultFileItemStatus.Size = New System.Drawing.Size(40, 16)
		Me.LabelDefaultFileItemStatus.TabIndex = 171
		Me.LabelDefaultFileItemStatus.Text = "Status"
		'
		'TextBoxDefaultFileItem1Status
		'
		Me.TextBoxDefaultFileItem1Status.AcceptsReturn = True
		Me.TextBoxDefaultFileItem1Status.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem1Status.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem1Status.Enabled = False
		Me.TextBoxDefaultFileItem1Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem1Status.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem1Status.Location = New System.Drawing.Point(392, 80)
		Me.TextBoxDefaultFileItem1Status.MaxLength = 0
		Me.TextBoxDefaultFileItem1Status.Name = "TextBoxDefaultFileItem1Status"
		Me.TextBoxDefaultFileItem1Status.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem1Status.Size = New System.Drawing.Size(152, 21)
		Me.TextBoxDefaultFileItem1Status.TabIndex = 170
		'
		'TextBoxDefaultFileItem6
		'
		Me.TextBoxDefaultFileItem6.AcceptsReturn = True
		Me.TextBoxDefaultFileItem6.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem6.Location = New System.Drawing.Point(48, 200)
		Me.TextBoxDefaultFileItem6.MaxLength = 0
		Me.TextBoxDefaultFileItem6.Name = "TextBoxDefaultFileItem6"
		Me.TextBoxDefaultFileItem6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem6.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem6.TabIndex = 169
		Me.TextBoxDefaultFileItem6.Text = "SEEM_IQ_IMBALANCE (RDELEM-0022)"
		Me.TextBoxDefaultFileItem6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem5
		'
		Me.TextBoxDefaultFileItem5.AcceptsReturn = True
		Me.TextBoxDefaultFileItem5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem5.Location = New System.Drawing.Point(48, 176)
		Me.TextBoxDefaultFileItem5.MaxLength = 0
		Me.TextBoxDefaultFileItem5.Name = "TextBoxDefaultFileItem5"
		Me.TextBoxDefaultFileItem5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem5.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem5.TabIndex = 168
		Me.TextBoxDefaultFileItem5.Text = "SEEM_PA_EDGE (PHASE-007C)"
		Me.TextBoxDefaultFileItem5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem4
		'
		Me.TextBoxDefaultFileItem4.AcceptsReturn = True
		Me.TextBoxDefaultFileItem4.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem4.Location = New System.Drawing.Point(48, 152)
		Me.TextBoxDefaultFileItem4.MaxLength = 0
		Me.TextBoxDefaultFileItem4.Name = "TextBoxDefaultFileItem4"
		Me.TextBoxDefaultFileItem4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem4.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem4.TabIndex = 167
		Me.TextBoxDefaultFileItem4.Text = "SEEM_RF_DEFAULT_SPI (PHASE-0078)"
		Me.TextBoxDefaultFileItem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem3
		'
		Me.TextBoxDefaultFileItem3.AcceptsReturn = True
		Me.TextBoxDefaultFileItem3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem3.Location = New System.Drawing.Point(48, 128)
		Me.TextBoxDefaultFileItem3.MaxLength = 0
		Me.TextBoxDefaultFileItem3.Name = "TextBoxDefaultFileItem3"
		Me.TextBoxDefaultFileItem3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem3.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem3.TabIndex = 166
		Me.TextBoxDefaultFileItem3.Text = "SEEM_AFC_ADJUST (PHASE-0061)"
		Me.TextBoxDefaultFileItem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem2
		'
		Me.TextBoxDefaultFileItem2.AcceptsReturn = True
		Me.TextBoxDefaultFileItem2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem2.Location = New System.Drawing.Point(48, 104)
		Me.TextBoxDefaultFileItem2.MaxLength = 0
		Me.TextBoxDefaultFileItem2.Name = "TextBoxDefaultFileItem2"
		Me.TextBoxDefaultFileItem2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem2.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem2.TabIndex = 165
		Me.TextBoxDefaultFileItem2.Text = "SEEM_AGC_TABLE (PHASE-005E)"
		Me.TextBoxDefaultFileItem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem1
		'
		Me.TextBoxDefaultFileItem1.AcceptsReturn = True
		Me.TextBoxDefaultFileItem1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem1.Location = New System.Drawing.Point(48, 80)
		Me.TextBoxDefaultFileItem1.MaxLength = 0
		Me.TextBoxDefaultFileItem1.Name = "TextBoxDefaultFileItem1"
		Me.TextBoxDefaultFileItem1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem1.Size = New System.Drawing.Size(248, 21)
		Me.TextBoxDefaultFileItem1.TabIndex = 164
		Me.TextBoxDefaultFileItem1.Text = "SEEM_PA_CAL (PHASE-005B)"
		Me.TextBoxDefaultFileItem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem6End
		'
		Me.TextBoxDefaultFileItem6End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem6End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem6End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem6End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem6End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem6End.Location = New System.Drawing.Point(344, 200)
		Me.TextBoxDefaultFileItem6End.MaxLength = 0
		Me.TextBoxDefaultFileItem6End.Name = "TextBoxDefaultFileItem6End"
		Me.TextBoxDefaultFileItem6End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem6End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem6End.TabIndex = 163
		Me.TextBoxDefaultFileItem6End.Text = "8"
		Me.TextBoxDefaultFileItem6End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem6Start
		'
		Me.TextBoxDefaultFileItem6Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem6Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem6Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem6Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem6Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem6Start.Location = New System.Drawing.Point(304, 200)
		Me.TextBoxDefaultFileItem6Start.MaxLength = 8
		Me.TextBoxDefaultFileItem6Start.Name = "TextBoxDefaultFileItem6Start"
		Me.TextBoxDefaultFileItem6Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem6Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem6Start.TabIndex = 162
		Me.TextBoxDefaultFileItem6Start.Text = "1"
		Me.TextBoxDefaultFileItem6Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem5End
		'
		Me.TextBoxDefaultFileItem5End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem5End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem5End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem5End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem5End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem5End.Location = New System.Drawing.Point(344, 176)
		Me.TextBoxDefaultFileItem5End.MaxLength = 0
		Me.TextBoxDefaultFileItem5End.Name = "TextBoxDefaultFileItem5End"
		Me.TextBoxDefaultFileItem5End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem5End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem5End.TabIndex = 161
		Me.TextBoxDefaultFileItem5End.Text = "4"
		Me.TextBoxDefaultFileItem5End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem5Start
		'
		Me.TextBoxDefaultFileItem5Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem5Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem5Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem5Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem5Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem5Start.Location = New System.Drawing.Point(304, 176)
		Me.TextBoxDefaultFileItem5Start.MaxLength = 0
		Me.TextBoxDefaultFileItem5Start.Name = "TextBoxDefaultFileItem5Start"
		Me.TextBoxDefaultFileItem5Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem5Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem5Start.TabIndex = 160
		Me.TextBoxDefaultFileItem5Start.Text = "1"
		Me.TextBoxDefaultFileItem5Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem4End
		'
		Me.TextBoxDefaultFileItem4End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem4End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem4End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem4End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem4End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem4End.Location = New System.Drawing.Point(344, 152)
		Me.TextBoxDefaultFileItem4End.MaxLength = 0
		Me.TextBoxDefaultFileItem4End.Name = "TextBoxDefaultFileItem4End"
		Me.TextBoxDefaultFileItem4End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem4End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem4End.TabIndex = 159
		Me.TextBoxDefaultFileItem4End.Text = "8"
		Me.TextBoxDefaultFileItem4End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem4Start
		'
		Me.TextBoxDefaultFileItem4Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem4Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem4Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem4Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem4Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem4Start.Location = New System.Drawing.Point(304, 152)
		Me.TextBoxDefaultFileItem4Start.MaxLength = 0
		Me.TextBoxDefaultFileItem4Start.Name = "TextBoxDefaultFileItem4Start"
		Me.TextBoxDefaultFileItem4Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem4Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem4Start.TabIndex = 158
		Me.TextBoxDefaultFileItem4Start.Text = "1"
		Me.TextBoxDefaultFileItem4Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem3End
		'
		Me.TextBoxDefaultFileItem3End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem3End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem3End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem3End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem3End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem3End.Location = New System.Drawing.Point(344, 128)
		Me.TextBoxDefaultFileItem3End.MaxLength = 0
		Me.TextBoxDefaultFileItem3End.Name = "TextBoxDefaultFileItem3End"
		Me.TextBoxDefaultFileItem3End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem3End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem3End.TabIndex = 157
		Me.TextBoxDefaultFileItem3End.Text = "1"
		Me.TextBoxDefaultFileItem3End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem3Start
		'
		Me.TextBoxDefaultFileItem3Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem3Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem3Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem3Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem3Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem3Start.Location = New System.Drawing.Point(304, 128)
		Me.TextBoxDefaultFileItem3Start.MaxLength = 0
		Me.TextBoxDefaultFileItem3Start.Name = "TextBoxDefaultFileItem3Start"
		Me.TextBoxDefaultFileItem3Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem3Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem3Start.TabIndex = 156
		Me.TextBoxDefaultFileItem3Start.Text = "1"
		Me.TextBoxDefaultFileItem3Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem2End
		'
		Me.TextBoxDefaultFileItem2End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem2End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem2End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem2End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem2End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem2End.Location = New System.Drawing.Point(344, 104)
		Me.TextBoxDefaultFileItem2End.MaxLength = 0
		Me.TextBoxDefaultFileItem2End.Name = "TextBoxDefaultFileItem2End"
		Me.TextBoxDefaultFileItem2End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem2End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem2End.TabIndex = 155
		Me.TextBoxDefaultFileItem2End.Text = "4"
		Me.TextBoxDefaultFileItem2End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem2Start
		'
		Me.TextBoxDefaultFileItem2Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem2Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem2Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem2Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem2Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem2Start.Location = New System.Drawing.Point(304, 104)
		Me.TextBoxDefaultFileItem2Start.MaxLength = 0
		Me.TextBoxDefaultFileItem2Start.Name = "TextBoxDefaultFileItem2Start"
		Me.TextBoxDefaultFileItem2Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem2Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem2Start.TabIndex = 154
		Me.TextBoxDefaultFileItem2Start.Text = "1"
		Me.TextBoxDefaultFileItem2Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CheckBoxDefaultFileItem6
		'
		Me.CheckBoxDefaultFileItem6.Checked = True
		Me.CheckBoxDefaultFileItem6.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem6.Location = New System.Drawing.Point(24, 200)
		Me.CheckBoxDefaultFileItem6.Name = "CheckBoxDefaultFileItem6"
		Me.CheckBoxDefaultFileItem6.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem6.TabIndex = 152
		'
		'CheckBoxDefaultFileItem5
		'
		Me.CheckBoxDefaultFileItem5.Checked = True
		Me.CheckBoxDefaultFileItem5.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem5.Location = New System.Drawing.Point(24, 176)
		Me.CheckBoxDefaultFileItem5.Name = "CheckBoxDefaultFileItem5"
		Me.CheckBoxDefaultFileItem5.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem5.TabIndex = 150
		'
		'CheckBoxDefaultFileItem4
		'
		Me.CheckBoxDefaultFileItem4.Checked = True
		Me.CheckBoxDefaultFileItem4.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem4.Location = New System.Drawing.Point(24, 152)
		Me.CheckBoxDefaultFileItem4.Name = "CheckBoxDefaultFileItem4"
		Me.CheckBoxDefaultFileItem4.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem4.TabIndex = 148
		'
		'CheckBoxDefaultFileItem3
		'
		Me.CheckBoxDefaultFileItem3.Checked = True
		Me.CheckBoxDefaultFileItem3.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem3.Location = New System.Drawing.Point(24, 128)
		Me.CheckBoxDefaultFileItem3.Name = "CheckBoxDefaultFileItem3"
		Me.CheckBoxDefaultFileItem3.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem3.TabIndex = 146
		'
		'LabelDefaultFileStopRecord
		'
		Me.LabelDefaultFileStopRecord.Location = New System.Drawing.Point(344, 48)
		Me.LabelDefaultFileStopRecord.Name = "LabelDefaultFileStopRecord"
		Me.LabelDefaultFileStopRecord.Size = New System.Drawing.Size(40, 28)
		Me.LabelDefaultFileStopRecord.TabIndex = 144
		Me.LabelDefaultFileStopRecord.Text = "Stop Record"
		'
		'LabelDefaultFileStartRecord
		'
		Me.LabelDefaultFileStartRecord.Location = New System.Drawing.Point(304, 48)
		Me.LabelDefaultFileStartRecord.Name = "LabelDefaultFileStartRecord"
		Me.LabelDefaultFileStartRecord.Size = New System.Drawing.Size(40, 28)
		Me.LabelDefaultFileStartRecord.TabIndex = 143
		Me.LabelDefaultFileStartRecord.Text = "Start Record"
		'
		'CheckBoxDefaultFileItem2
		'
		Me.CheckBoxDefaultFileItem2.Checked = True
		Me.CheckBoxDefaultFileItem2.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem2.Location = New System.Drawing.Point(24, 104)
		Me.CheckBoxDefaultFileItem2.Name = "CheckBoxDefaultFileItem2"
		Me.CheckBoxDefaultFileItem2.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem2.TabIndex = 124
		'
		'CheckBoxDefaultFileItem1
		'
		Me.CheckBoxDefaultFileItem1.Checked = True
		Me.CheckBoxDefaultFileItem1.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDefaultFileItem1.Location = New System.Drawing.Point(24, 80)
		Me.CheckBoxDefaultFileItem1.Name = "CheckBoxDefaultFileItem1"
		Me.CheckBoxDefaultFileItem1.Size = New System.Drawing.Size(16, 16)
		Me.CheckBoxDefaultFileItem1.TabIndex = 122
		'
		'ButtonDefaultFileReadandSave
		'
		Me.ButtonDefaultFileReadandSave.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDefaultFileReadandSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDefaultFileReadandSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDefaultFileReadandSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDefaultFileReadandSave.Location = New System.Drawing.Point(32, 48)
		Me.ButtonDefaultFileReadandSave.Name = "ButtonDefaultFileReadandSave"
		Me.ButtonDefaultFileReadandSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDefaultFileReadandSave.Size = New System.Drawing.Size(208, 20)
		Me.ButtonDefaultFileReadandSave.TabIndex = 121
		Me.ButtonDefaultFileReadandSave.Text = "Read from Phone and create default file"
		Me.ButtonDefaultFileReadandSave.UseVisualStyleBackColor = False
		'
		'TextBoxDefaultFileItem1End
		'
		Me.TextBoxDefaultFileItem1End.AcceptsReturn = True
		Me.TextBoxDefaultFileItem1End.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem1End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem1End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem1End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem1End.Location = New System.Drawing.Point(344, 80)
		Me.TextBoxDefaultFileItem1End.MaxLength = 0
		Me.TextBoxDefaultFileItem1End.Name = "TextBoxDefaultFileItem1End"
		Me.TextBoxDefaultFileItem1End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem1End.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem1End.TabIndex = 100
		Me.TextBoxDefaultFileItem1End.Text = "8"
		Me.TextBoxDefaultFileItem1End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxDefaultFileItem1Start
		'
		Me.TextBoxDefaultFileItem1Start.AcceptsReturn = True
		Me.TextBoxDefaultFileItem1Start.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDefaultFileItem1Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDefaultFileItem1Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDefaultFileItem1Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDefaultFileItem1Start.Location = New System.Drawing.Point(304, 80)
		Me.TextBoxDefaultFileItem1Start.MaxLength = 0
		Me.TextBoxDefaultFileItem1Start.Name = "TextBoxDefaultFileItem1Start"
		Me.TextBoxDefaultFileItem1Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDefaultFileItem1Start.Size = New System.Drawing.Size(32, 21)
		Me.TextBoxDefaultFileItem1Start.TabIndex = 55
		Me.TextBoxDefaultFileItem1Start.Text = "1"
		Me.TextBoxDefaultFileItem1Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GroupBoxLONG_STAT
		'
		Me.GroupBoxLONG_STAT.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin7)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin6)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin5)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin4)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin3)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin2)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin1)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATBin0)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATSignallingMode)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.TextBoxLONG_STATData)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.ButtonLONG_STAT)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.ButtonLONG_STATClear)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.ComboBoxLONG_STAT)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATSignallingMode)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte7)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte0)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte1)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte2)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte3)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte4)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte5)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATByte6)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATData)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATSABit)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATTrafficChanBit)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATInitComplete)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATFrequencyHopping)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATChannel)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATSDBit)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATBCBit)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATIdleMode)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATScanMode)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATCampStatus)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATIR3)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATIR2)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATIR1)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATIR0)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATTestMode)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATCallStatus)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATBT0)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATHeadset)
		Me.GroupBoxLONG_STAT.Controls.Add(Me.LabelLONG_STATTBFStatus)
		Me.GroupBoxLONG_STAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxLONG_STAT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxLONG_STAT.Location = New System.Drawing.Point(0, 8)
		Me.GroupBoxLONG_STAT.Name = "GroupBoxLONG_STAT"
		Me.GroupBoxLONG_STAT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxLONG_STAT.Size = New System.Drawing.Size(353, 483)
		Me.GroupBoxLONG_STAT.TabIndex = 67
		Me.GroupBoxLONG_STAT.TabStop = False
		Me.GroupBoxLONG_STAT.Text = "LONG_STATUS"
		'
		'TextBoxLONG_STATBin7
		'
		Me.TextBoxLONG_STATBin7.AcceptsReturn = True
		Me.TextBoxLONG_STATBin7.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin7.Location = New System.Drawing.Point(96, 312)
		Me.TextBoxLONG_STATBin7.MaxLength = 0
		Me.TextBoxLONG_STATBin7.Name = "TextBoxLONG_STATBin7"
		Me.TextBoxLONG_STATBin7.ReadOnly = True
		Me.TextBoxLONG_STATBin7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin7.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin7.TabIndex = 79
		'
		'TextBoxLONG_STATBin6
		'
		Me.TextBoxLONG_STATBin6.AcceptsReturn = True
		Me.TextBoxLONG_STATBin6.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin6.Location = New System.Drawing.Point(96, 288)
		Me.TextBoxLONG_STATBin6.MaxLength = 0
		Me.TextBoxLONG_STATBin6.Name = "TextBoxLONG_STATBin6"
		Me.TextBoxLONG_STATBin6.ReadOnly = True
		Me.TextBoxLONG_STATBin6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin6.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin6.TabIndex = 78
		'
		'TextBoxLONG_STATBin5
		'
		Me.TextBoxLONG_STATBin5.AcceptsReturn = True
		Me.TextBoxLONG_STATBin5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin5.Location = New System.Drawing.Point(96, 264)
		Me.TextBoxLONG_STATBin5.MaxLength = 0
		Me.TextBoxLONG_STATBin5.Name = "TextBoxLONG_STATBin5"
		Me.TextBoxLONG_STATBin5.ReadOnly = True
		Me.TextBoxLONG_STATBin5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin5.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin5.TabIndex = 77
		'
		'TextBoxLONG_STATBin4
		'
		Me.TextBoxLONG_STATBin4.AcceptsReturn = True
		Me.TextBoxLONG_STATBin4.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin4.Location = New System.Drawing.Point(96, 240)
		Me.TextBoxLONG_STATBin4.MaxLength = 0
		Me.TextBoxLONG_STATBin4.Name = "TextBoxLONG_STATBin4"
		Me.TextBoxLONG_STATBin4.ReadOnly = True
		Me.TextBoxLONG_STATBin4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin4.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin4.TabIndex = 76
		'
		'TextBoxLONG_STATBin3
		'
		Me.TextBoxLONG_STATBin3.AcceptsReturn = True
		Me.TextBoxLONG_STATBin3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin3.Location = New System.Drawing.Point(96, 216)
		Me.TextBoxLONG_STATBin3.MaxLength = 0
		Me.TextBoxLONG_STATBin3.Name = "TextBoxLONG_STATBin3"
		Me.TextBoxLONG_STATBin3.ReadOnly = True
		Me.TextBoxLONG_STATBin3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin3.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin3.TabIndex = 75
		'
		'TextBoxLONG_STATBin2
		'
		Me.TextBoxLONG_STATBin2.AcceptsReturn = True
		Me.TextBoxLONG_STATBin2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin2.Location = New System.Drawing.Point(96, 192)
		Me.TextBoxLONG_STATBin2.MaxLength = 0
		Me.TextBoxLONG_STATBin2.Name = "TextBoxLONG_STATBin2"
		Me.TextBoxLONG_STATBin2.ReadOnly = True
		Me.TextBoxLONG_STATBin2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin2.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin2.TabIndex = 74
		'
		'TextBoxLONG_STATBin1
		'
		Me.TextBoxLONG_STATBin1.AcceptsReturn = True
		Me.TextBoxLONG_STATBin1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin1.Location = New System.Drawing.Point(96, 168)
		Me.TextBoxLONG_STATBin1.MaxLength = 0
		Me.TextBoxLONG_STATBin1.Name = "TextBoxLONG_STATBin1"
		Me.TextBoxLONG_STATBin1.ReadOnly = True
		Me.TextBoxLONG_STATBin1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin1.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin1.TabIndex = 73
		'
		'TextBoxLONG_STATBin0
		'
		Me.TextBoxLONG_STATBin0.AcceptsReturn = True
		Me.TextBoxLONG_STATBin0.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATBin0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATBin0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATBin0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATBin0.Location = New System.Drawing.Point(96, 144)
		Me.TextBoxLONG_STATBin0.MaxLength = 0
		Me.TextBoxLONG_STATBin0.Name = "TextBoxLONG_STATBin0"
		Me.TextBoxLONG_STATBin0.ReadOnly = True
		Me.TextBoxLONG_STATBin0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATBin0.Size = New System.Drawing.Size(89, 20)
		Me.TextBoxLONG_STATBin0.TabIndex = 72
		'
		'TextBoxLONG_STATSignallingMode
		'
		Me.TextBoxLONG_STATSignallingMode.AcceptsReturn = True
		Me.TextBoxLONG_STATSignallingMode.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATSignallingMode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATSignallingMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATSignallingMode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATSignallingMode.Location = New System.Drawing.Point(96, 120)
		Me.TextBoxLONG_STATSignallingMode.MaxLength = 0
		Me.TextBoxLONG_STATSignallingMode.Name = "TextBoxLONG_STATSignallingMode"
		Me.TextBoxLONG_STATSignallingMode.ReadOnly = True
		Me.TextBoxLONG_STATSignallingMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATSignallingMode.Size = New System.Drawing.Size(33, 20)
		Me.TextBoxLONG_STATSignallingMode.TabIndex = 71
		'
		'TextBoxLONG_STATData
		'
		Me.TextBoxLONG_STATData.AcceptsReturn = True
		Me.TextBoxLONG_STATData.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLONG_STATData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLONG_STATData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLONG_STATData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLONG_STATData.Location = New System.Drawing.Point(112, 88)
		Me.TextBoxLONG_STATData.MaxLength = 0
		Me.TextBoxLONG_STATData.Name = "TextBoxLONG_STATData"
		Me.TextBoxLONG_STATData.ReadOnly = True
		Me.TextBoxLONG_STATData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLONG_STATData.Size = New System.Drawing.Size(153, 20)
		Me.TextBoxLONG_STATData.TabIndex = 70
		'
		'ButtonLONG_STAT
		'
		Me.ButtonLONG_STAT.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonLONG_STAT.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonLONG_STAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonLONG_STAT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonLONG_STAT.Location = New System.Drawing.Point(256, 48)
		Me.ButtonLONG_STAT.Name = "ButtonLONG_STAT"
		Me.ButtonLONG_STAT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonLONG_STAT.Size = New System.Drawing.Size(57, 21)
		Me.ButtonLONG_STAT.TabIndex = 69
		Me.ButtonLONG_STAT.Text = "Execute"
		Me.ButtonLONG_STAT.UseVisualStyleBackColor = False
		'
		'ButtonLONG_STATClear
		'
		Me.ButtonLONG_STATClear.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonLONG_STATClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonLONG_STATClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonLONG_STATClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonLONG_STATClear.Location = New System.Drawing.Point(88, 352)
		Me.ButtonLONG_STATClear.Name = "ButtonLONG_STATClear"
		Me.ButtonLONG_STATClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonLONG_STATClear.Size = New System.Drawing.Size(57, 25)
		Me.ButtonLONG_STATClear.TabIndex = 68
		Me.ButtonLONG_STATClear.Text = "Clear"
		Me.ButtonLONG_STATClear.UseVisualStyleBackColor = False
		'
		'ComboBoxLONG_STAT
		'
		Me.ComboBoxLONG_STAT.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBoxLONG_STAT.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBoxLONG_STAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxLONG_STAT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBoxLONG_STAT.Items.AddRange(New Object() {"00 - Table Status", "01 - Channel Status", "02 - Long Status", "03 - Packet Data Status", "99 - Manual Entry"})
		Me.ComboBoxLONG_STAT.Location = New System.Drawing.Point(8, 56)
		Me.ComboBoxLONG_STAT.Name = "ComboBoxLONG_STAT"
		Me.ComboBoxLONG_STAT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBoxLONG_STAT.Size = New System.Drawing.Size(185, 21)
		Me.ComboBoxLONG_STAT.TabIndex = 67
		Me.ComboBoxLONG_STAT.Text = "LONG_STAT Option"
		'
		'LabelLONG_STATSignallingMode
		'
		Me.LabelLONG_STATSignallingMode.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATSignallingMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATSignallingMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATSignallingMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATSignallingMode.Location = New System.Drawing.Point(7, 123)
		Me.LabelLONG_STATSignallingMode.Name = "LabelLONG_STATSignallingMode"
		Me.LabelLONG_STATSignallingMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATSignallingMode.Size = New System.Drawing.Size(90, 13)
		Me.LabelLONG_STATSignallingMode.TabIndex = 108
		Me.LabelLONG_STATSignallingMode.Text = " Signalling Mode:"
		Me.LabelLONG_STATSignallingMode.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte7
		'
		Me.LabelLONG_STATByte7.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte7.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte7.Location = New System.Drawing.Point(17, 315)
		Me.LabelLONG_STATByte7.Name = "LabelLONG_STATByte7"
		Me.LabelLONG_STATByte7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte7.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte7.TabIndex = 107
		Me.LabelLONG_STATByte7.Text = "Byte 7:"
		Me.LabelLONG_STATByte7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte0
		'
		Me.LabelLONG_STATByte0.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte0.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte0.Location = New System.Drawing.Point(17, 147)
		Me.LabelLONG_STATByte0.Name = "LabelLONG_STATByte0"
		Me.LabelLONG_STATByte0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte0.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte0.TabIndex = 106
		Me.LabelLONG_STATByte0.Text = "Byte 0:"
		Me.LabelLONG_STATByte0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte1
		'
		Me.LabelLONG_STATByte1.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte1.Location = New System.Drawing.Point(17, 171)
		Me.LabelLONG_STATByte1.Name = "LabelLONG_STATByte1"
		Me.LabelLONG_STATByte1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte1.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte1.TabIndex = 105
		Me.LabelLONG_STATByte1.Text = "Byte 1:"
		Me.LabelLONG_STATByte1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte2
		'
		Me.LabelLONG_STATByte2.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte2.Location = New System.Drawing.Point(17, 195)
		Me.LabelLONG_STATByte2.Name = "LabelLONG_STATByte2"
		Me.LabelLONG_STATByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte2.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte2.TabIndex = 104
		Me.LabelLONG_STATByte2.Text = "Byte 2:"
		Me.LabelLONG_STATByte2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte3
		'
		Me.LabelLONG_STATByte3.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte3.Location = New System.Drawing.Point(17, 219)
		Me.LabelLONG_STATByte3.Name = "LabelLONG_STATByte3"
		Me.LabelLONG_STATByte3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte3.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte3.TabIndex = 103
		Me.LabelLONG_STATByte3.Text = "Byte 3:"
		Me.LabelLONG_STATByte3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte4
		'
		Me.LabelLONG_STATByte4.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte4.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte4.Location = New System.Drawing.Point(17, 243)
		Me.LabelLONG_STATByte4.Name = "LabelLONG_STATByte4"
		Me.LabelLONG_STATByte4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte4.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte4.TabIndex = 102
		Me.LabelLONG_STATByte4.Text = "Byte 4:"
		Me.LabelLONG_STATByte4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte5
		'
		Me.LabelLONG_STATByte5.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte5.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte5.Location = New System.Drawing.Point(17, 267)
		Me.LabelLONG_STATByte5.Name = "LabelLONG_STATByte5"
		Me.LabelLONG_STATByte5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte5.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte5.TabIndex = 101
		Me.LabelLONG_STATByte5.Text = "Byte 5:"
		Me.LabelLONG_STATByte5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATByte6
		'
		Me.LabelLONG_STATByte6.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATByte6.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATByte6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATByte6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATByte6.Location = New System.Drawing.Point(17, 291)
		Me.LabelLONG_STATByte6.Name = "LabelLONG_STATByte6"
		Me.LabelLONG_STATByte6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATByte6.Size = New System.Drawing.Size(73, 13)
		Me.LabelLONG_STATByte6.TabIndex = 100
		Me.LabelLONG_STATByte6.Text = "Byte 6:"
		Me.LabelLONG_STATByte6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATData
		'
		Me.LabelLONG_STATData.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATData.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATData.Location = New System.Drawing.Point(8, 91)
		Me.LabelLONG_STATData.Name = "LabelLONG_STATData"
		Me.LabelLONG_STATData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATData.Size = New System.Drawing.Size(100, 17)
		Me.LabelLONG_STATData.TabIndex = 99
		Me.LabelLONG_STATData.Text = "LONG_STAT Data:"
		Me.LabelLONG_STATData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelLONG_STATSABit
		'
		Me.LabelLONG_STATSABit.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATSABit.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATSABit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATSABit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATSABit.Location = New System.Drawing.Point(200, 120)
		Me.LabelLONG_STATSABit.Name = "LabelLONG_STATSABit"
		Me.LabelLONG_STATSABit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATSABit.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATSABit.TabIndex = 98
		Me.LabelLONG_STATSABit.Text = "SA Bit:"
		'
		'LabelLONG_STATTrafficChanBit
		'
		Me.LabelLONG_STATTrafficChanBit.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATTrafficChanBit.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATTrafficChanBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATTrafficChanBit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATTrafficChanBit.Location = New System.Drawing.Point(200, 136)
		Me.LabelLONG_STATTrafficChanBit.Name = "LabelLONG_STATTrafficChanBit"
		Me.LabelLONG_STATTrafficChanBit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATTrafficChanBit.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATTrafficChanBit.TabIndex = 97
		Me.LabelLONG_STATTrafficChanBit.Text = "Traffic Channel Bit:"
		'
		'LabelLONG_STATInitComplete
		'
		Me.LabelLONG_STATInitComplete.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATInitComplete.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATInitComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATInitComplete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATInitComplete.Location = New System.Drawing.Point(200, 232)
		Me.LabelLONG_STATInitComplete.Name = "LabelLONG_STATInitComplete"
		Me.LabelLONG_STATInitComplete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATInitComplete.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATInitComplete.TabIndex = 96
		Me.LabelLONG_STATInitComplete.Text = "Init Complete:"
		'
		'LabelLONG_STATFrequencyHopping
		'
		Me.LabelLONG_STATFrequencyHopping.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATFrequencyHopping.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATFrequencyHopping.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATFrequencyHopping.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATFrequencyHopping.Location = New System.Drawing.Point(200, 216)
		Me.LabelLONG_STATFrequencyHopping.Name = "LabelLONG_STATFrequencyHopping"
		Me.LabelLONG_STATFrequencyHopping.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATFrequencyHopping.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATFrequencyHopping.TabIndex = 95
		Me.LabelLONG_STATFrequencyHopping.Text = "Frequency Hopping:"
		'
		'LabelLONG_STATChannel
		'
		Me.LabelLONG_STATChannel.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATChannel.Location = New System.Drawing.Point(200, 192)
		Me.LabelLONG_STATChannel.Name = "LabelLONG_STATChannel"
		Me.LabelLONG_STATChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATChannel.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATChannel.TabIndex = 94
		Me.LabelLONG_STATChannel.Text = "Channel:"
		'
		'LabelLONG_STATSDBit
		'
		Me.LabelLONG_STATSDBit.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATSDBit.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATSDBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATSDBit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATSDBit.Location = New System.Drawing.Point(200, 168)
		Me.LabelLONG_STATSDBit.Name = "LabelLONG_STATSDBit"
		Me.LabelLONG_STATSDBit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATSDBit.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATSDBit.TabIndex = 93
		Me.LabelLONG_STATSDBit.Text = "SD Bit:"
		'
		'LabelLONG_STATBCBit
		'
		Me.LabelLONG_STATBCBit.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATBCBit.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATBCBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATBCBit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATBCBit.Location = New System.Drawing.Point(200, 152)
		Me.LabelLONG_STATBCBit.Name = "LabelLONG_STATBCBit"
		Me.LabelLONG_STATBCBit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATBCBit.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATBCBit.TabIndex = 92
		Me.LabelLONG_STATBCBit.Text = "BC Bit:"
		'
		'LabelLONG_STATIdleMode
		'
		Me.LabelLONG_STATIdleMode.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATIdleMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATIdleMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATIdleMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATIdleMode.Location = New System.Drawing.Point(200, 264)
		Me.LabelLONG_STATIdleMode.Name = "LabelLONG_STATIdleMode"
		Me.LabelLONG_STATIdleMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATIdleMode.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATIdleMode.TabIndex = 91
		Me.LabelLONG_STATIdleMode.Text = "MS in Idle Mode:"
		'
		'LabelLONG_STATScanMode
		'
		Me.LabelLONG_STATScanMode.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATScanMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATScanMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATScanMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATScanMode.Location = New System.Drawing.Point(200, 248)
		Me.LabelLONG_STATScanMode.Name = "LabelLONG_STATScanMode"
		Me.LabelLONG_STATScanMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATScanMode.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATScanMode.TabIndex = 90
		Me.LabelLONG_STATScanMode.Text = "MS in Scan Mode:"
		'
		'LabelLONG_STATCampStatus
		'
		Me.LabelLONG_STATCampStatus.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATCampStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATCampStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATCampStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATCampStatus.Location = New System.Drawing.Point(200, 288)
		Me.LabelLONG_STATCampStatus.Name = "LabelLONG_STATCampStatus"
		Me.LabelLONG_STATCampStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATCampStatus.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATCampStatus.TabIndex = 89
		Me.LabelLONG_STATCampStatus.Text = "Camp Status:"
		'
		'LabelLONG_STATIR3
		'
		Me.LabelLONG_STATIR3.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATIR3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATIR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATIR3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATIR3.Location = New System.Drawing.Point(200, 400)
		Me.LabelLONG_STATIR3.Name = "LabelLONG_STATIR3"
		Me.LabelLONG_STATIR3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATIR3.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATIR3.TabIndex = 88
		Me.LabelLONG_STATIR3.Text = "IR3:"
		'
		'LabelLONG_STATIR2
		'
		Me.LabelLONG_STATIR2.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATIR2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATIR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATIR2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATIR2.Location = New System.Drawing.Point(200, 384)
		Me.LabelLONG_STATIR2.Name = "LabelLONG_STATIR2"
		Me.LabelLONG_STATIR2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATIR2.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATIR2.TabIndex = 87
		Me.LabelLONG_STATIR2.Text = "IR2:"
		'
		'LabelLONG_STATIR1
		'
		Me.LabelLONG_STATIR1.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATIR1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATIR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATIR1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATIR1.Location = New System.Drawing.Point(200, 368)
		Me.LabelLONG_STATIR1.Name = "LabelLONG_STATIR1"
		Me.LabelLONG_STATIR1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATIR1.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATIR1.TabIndex = 86
		Me.LabelLONG_STATIR1.Text = "IR1:"
		'
		'LabelLONG_STATIR0
		'
		Me.LabelLONG_STATIR0.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATIR0.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATIR0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATIR0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATIR0.Location = New System.Drawing.Point(200, 352)
		Me.LabelLONG_STATIR0.Name = "LabelLONG_STATIR0"
		Me.LabelLONG_STATIR0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATIR0.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATIR0.TabIndex = 85
		Me.LabelLONG_STATIR0.Text = "IRO:"
		'
		'LabelLONG_STATTestMode
		'
		Me.LabelLONG_STATTestMode.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATTestMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATTestMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATTestMode.Location = New System.Drawing.Point(200, 328)
		Me.LabelLONG_STATTestMode.Name = "LabelLONG_STATTestMode"
		Me.LabelLONG_STATTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATTestMode.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATTestMode.TabIndex = 84
		Me.LabelLONG_STATTestMode.Text = "Test Mode:"
		'
		'LabelLONG_STATCallStatus
		'
		Me.LabelLONG_STATCallStatus.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATCallStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATCallStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATCallStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATCallStatus.Location = New System.Drawing.Point(200, 304)
		Me.LabelLONG_STATCallStatus.Name = "LabelLONG_STATCallStatus"
		Me.LabelLONG_STATCallStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATCallStatus.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATCallStatus.TabIndex = 83
		Me.LabelLONG_STATCallStatus.Text = "Call Status:"
		'
		'LabelLONG_STATBT0
		'
		Me.LabelLONG_STATBT0.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATBT0.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATBT0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATBT0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATBT0.Location = New System.Drawing.Point(200, 440)
		Me.LabelLONG_STATBT0.Name = "LabelLONG_STATBT0"
		Me.LabelLONG_STATBT0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATBT0.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATBT0.TabIndex = 82
		Me.LabelLONG_STATBT0.Text = "BT0:"
		'
		'LabelLONG_STATHeadset
		'
		Me.LabelLONG_STATHeadset.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATHeadset.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATHeadset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATHeadset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATHeadset.Location = New System.Drawing.Point(200, 424)
		Me.LabelLONG_STATHeadset.Name = "LabelLONG_STATHeadset"
		Me.LabelLONG_STATHeadset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATHeadset.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATHeadset.TabIndex = 81
		Me.LabelLONG_STATHeadset.Text = "Headset:"
		'
		'LabelLONG_STATTBFStatus
		'
		Me.LabelLONG_STATTBFStatus.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLONG_STATTBFStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelLONG_STATTBFStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelLONG_STATTBFStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelLONG_STATTBFStatus.Location = New System.Drawing.Point(200, 464)
		Me.LabelLONG_STATTBFStatus.Name = "LabelLONG_STATTBFStatus"
		Me.LabelLONG_STATTBFStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelLONG_STATTBFStatus.Size = New System.Drawing.Size(145, 12)
		Me.LabelLONG_STATTBFStatus.TabIndex = 80
		Me.LabelLONG_STATTBFStatus.Text = "TBF Status:"
		'
		'GroupBoxBatch
		'
		Me.GroupBoxBatch.Controls.Add(Me.LabelBatchInputData)
		Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchInputData)
		Me.GroupBoxBatch.Controls.Add(Me.LabelBatchReturnData)
		Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchReturnData)
		Me.GroupBoxBatch.Controls.Add(Me.ButtonBatch)
		Me.GroupBoxBatch.Controls.Add(Me.LabelBatchRepeatCount)
		Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchRepeatCount)
		Me.GroupBoxBatch.Controls.Add(Me.LabelBatchData)
		Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchLogging)
		Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchData)
		Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchAction)
		Me.GroupBoxBatch.Location = New System.Drawing.Point(360, 384)
		Me.GroupBoxBatch.Name = "GroupBoxBatch"
		Me.GroupBoxBatch.Size = New System.Drawing.Size(400, 144)
		Me.GroupBoxBatch.TabIndex = 69
		Me.GroupBoxBatch.TabStop = False
		Me.GroupBoxBatch.Text = "BATCH"
		'
		'LabelBatchInputData
		'
		Me.LabelBatchInputData.Location = New System.Drawing.Point(232, 9)
		Me.LabelBatchInputData.Name = "LabelBatchInputData"
		Me.LabelBatchInputData.Size = New System.Drawing.Size(136, 16)
		Me.LabelBatchInputData.TabIndex = 15
		Me.LabelBatchInputData.Text = "Input Data:"
		'
		'TextBoxBatchInputData
		'
		Me.TextBoxBatchInputData.Location = New System.Drawing.Point(232, 24)
		Me.TextBoxBatchInputData.Multiline = True
		Me.TextBoxBatchInputData.Name = "TextBoxBatchInputData"
		Me.TextBoxBatchInputData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBoxBatchInputData.Size = New System.Drawing.Size(136, 32)
		Me.TextBoxBatchInputData.TabIndex = 14
		'
		'LabelBatchReturnData
		'
		Me.LabelBatchReturnData.Enabled = False
		Me.LabelBatchReturnData.Location = New System.Drawing.Point(232, 81)
		Me.LabelBatchReturnData.Name = "LabelBatchReturnData"
		Me.LabelBatchReturnData.Size = New System.Drawing.Size(136, 16)
		Me.LabelBatchReturnData.TabIndex = 13
		Me.LabelBatchReturnData.Text = "Return Data:"
		'
		'TextBoxBatchReturnData
		'
		Me.TextBoxBatchReturnData.Enabled = False
		Me.TextBoxBatchReturnData.Location = New System.Drawing.Point(232, 96)
		Me.TextBoxBatchReturnData.Multiline = True
		Me.TextBoxBatchReturnData.Name = "TextBoxBatchReturnData"
		Me.TextBoxBatchReturnData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBoxBatchReturnData.Size = New System.Drawing.Size(136, 41)
		Me.TextBoxBatchReturnData.TabIndex = 12
		'
		'ButtonBatch
		'
		Me.ButtonBatch.Location = New System.Drawing.Point(258, 61)
		Me.ButtonBatch.Name = "ButtonBatch"
		Me.ButtonBatch.Size = New System.Drawing.Size(75, 20)
		Me.ButtonBatch.TabIndex = 11
		Me.ButtonBatch.Text = "Execute"
		'
		'LabelBatchRepeatCount
		'
		Me.LabelBatchRepeatCount.Enabled = False
		Me.LabelBatchRepeatCount.Location = New System.Drawing.Point(32, 72)
		Me.LabelBatchRepeatCount.Name = "LabelBatchRepeatCount"
		Me.LabelBatchRepeatCount.Size = New System.Drawing.Size(80, 16)
		Me.LabelBatchRepeatCount.TabIndex = 5
		Me.LabelBatchRepeatCount.Text = "Repeat Count:"
		'
		'TextBoxBatchRepeatCount
		'
		Me.TextBoxBatchRepeatCount.Enabled = False
		Me.TextBoxBatchRepeatCount.Location = New System.Drawing.Point(112, 72)
		Me.TextBoxBatchRepeatCount.Name = "TextBoxBatchRepeatCount"
		Me.TextBoxBatchRepeatCount.Size = New System.Drawing.Size(32, 20)
		Me.TextBoxBatchRepeatCount.TabIndex = 4
		Me.TextBoxBatchRepeatCount.Text = "1"
		Me.TextBoxBatchRepeatCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelBatchData
		'
		Me.LabelBatchData.Enabled = False
		Me.LabelBatchData.Location = New System.Drawing.Point(8, 96)
		Me.LabelBatchData.Name = "LabelBatchData"
		Me.LabelBatchData.Size = New System.Drawing.Size(176, 16)
		Me.LabelBatchData.TabIndex = 3
		Me.LabelBatchData.Text = "Path and Filename:"
		'
		'ComboBoxBatchLogging
		'
		Me.ComboBoxBatchLogging.Enabled = False
		Me.ComboBoxBatchLogging.Items.AddRange(New Object() {"0000 - No Logging", "0001 - Log Responses", "0002 - Log Errors", "0004 - Log Commands"})
		Me.ComboBoxBatchLogging.Location = New System.Drawing.Point(8, 48)
		Me.ComboBoxBatchLogging.Name = "ComboBoxBatchLogging"
		Me.ComboBoxBatchLogging.Size = New System.Drawing.Size(184, 21)
		Me.ComboBoxBatchLogging.TabIndex = 2
		Me.ComboBoxBatchLogging.Text = "Select Logging"
		'
		'TextBoxBatchData
		'
		Me.TextBoxBatchData.Enabled = False
		Me.TextBoxBatchData.Location = New System.Drawing.Point(8, 112)
		Me.TextBoxBatchData.Name = "TextBoxBatchData"
		Me.TextBoxBatchData.Size = New System.Drawing.Size(184, 20)
		Me.TextBoxBatchData.TabIndex = 1
		'
		'ComboBoxBatchAction
		'
		Me.ComboBoxBatchAction.Items.AddRange(New Object() {"0000 - Start Batch File", "0001 - Stop Current Batch", "0002 - Get Current Batch State", "0003 - Set for Auto Run", "0004 - Clear Auto Run File ", "0005 - Execute Auto Run"})
		Me.ComboBoxBatchAction.Location = New System.Drawing.Point(8, 16)
		Me.ComboBoxBatchAction.Name = "ComboBoxBatchAction"
		Me.ComboBoxBatchAction.Size = New System.Drawing.Size(184, 21)
		Me.ComboBoxBatchAction.TabIndex = 0
		Me.ComboBoxBatchAction.Text = "Select Action"
		'
		'Form3GSM_GSM_4
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 530)
		Me.Controls.Add(Me.GroupBoxBatch)
		Me.Controls.Add(Me.GroupBoxDefaultFileCreator)
		Me.Controls.Add(Me.GroupBoxLONG_STAT)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "Form3GSM_GSM_4"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.GroupBoxDefaultFileCreator.ResumeLayout(False)
		Me.GroupBoxDefaultFileCreator.PerformLayout()
		Me.GroupBoxLONG_STAT.ResumeLayout(False)
		Me.GroupBoxLONG_STAT.PerformLayout()
		Me.GroupBoxBatch.ResumeLayout(False)
		Me.GroupBoxBatch.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
