Partial Friend Class FormSeem
	Inherits System.Windows.Forms.Form
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSeem))
		Me.cmdGraphData = New System.Windows.Forms.Button()
		Me.cmdDeleteRow = New System.Windows.Forms.Button()
		Me.cmdInsertRow = New System.Windows.Forms.Button()
		Me.cmdTableClear = New System.Windows.Forms.Button()
		Me.cmdTableSave = New System.Windows.Forms.Button()
		Me.cmdTableOpen = New System.Windows.Forms.Button()
		Me.frmSeemCommType = New System.Windows.Forms.GroupBox()
		Me.optSeemCommQC = New System.Windows.Forms.RadioButton()
		Me.optSeemCommP2K = New System.Windows.Forms.RadioButton()
		Me.checkATMode = New System.Windows.Forms.CheckBox()
		Me.frmseemreadoptions = New System.Windows.Forms.GroupBox()
		Me.optReadWithZeros = New System.Windows.Forms.RadioButton()
		Me.optReadWithTable = New System.Windows.Forms.RadioButton()
		Me.comboSeem = New System.Windows.Forms.ComboBox()
		Me.frmNVMAction = New System.Windows.Forms.GroupBox()
		Me.cmdFindItem = New System.Windows.Forms.Button()
		Me.ButtonRename = New System.Windows.Forms.Button()
		Me.cmdSEEMStop = New System.Windows.Forms.Button()
		Me.cmdSEEMWrite = New System.Windows.Forms.Button()
		Me.cmdSEEMRead = New System.Windows.Forms.Button()
		Me.frmTable = New System.Windows.Forms.GroupBox()
		Me.frmNVMOptions = New System.Windows.Forms.GroupBox()
		Me.optSEEMContOnFail = New System.Windows.Forms.RadioButton()
		Me.optSEEMStopOnFail = New System.Windows.Forms.RadioButton()
		Me.frmCompare = New System.Windows.Forms.GroupBox()
		Me.optCompareColumn = New System.Windows.Forms.RadioButton()
		Me.optReadColumn = New System.Windows.Forms.RadioButton()
		Me.cmdCompare = New System.Windows.Forms.Button()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Line1 = New System.Windows.Forms.Label()
		Me.lblSeem = New System.Windows.Forms.Label()
		Me.prgSEEM = New System.Windows.Forms.ProgressBar()
		Me.DataGridSEEM = New System.Windows.Forms.DataGrid()
		Me.CheckBoxDisableIndividualResults = New System.Windows.Forms.CheckBox()
		Me.GroupBoxPhasingChecksum = New System.Windows.Forms.GroupBox()
		Me.RadioButtonPhasingChecksumUpdate = New System.Windows.Forms.RadioButton()
		Me.RadioButtonPhasingChecksumNoUpdate = New System.Windows.Forms.RadioButton()
		Me.ButtonConverttoHS = New System.Windows.Forms.Button()
		Me.LabelSPCCode = New System.Windows.Forms.Label()
		Me.TextBoxSPCCode = New System.Windows.Forms.TextBox()
		Me.frmSeemCommType.SuspendLayout()
		Me.frmseemreadoptions.SuspendLayout()
		Me.frmNVMAction.SuspendLayout()
		Me.frmTable.SuspendLayout()
		Me.frmNVMOptions.SuspendLayout()
		Me.frmCompare.SuspendLayout()
		CType(Me.DataGridSEEM, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBoxPhasingChecksum.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdGraphData
		'
		Me.cmdGraphData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGraphData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGraphData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGraphData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGraphData.Location = New System.Drawing.Point(828, 88)
		Me.cmdGraphData.Name = "cmdGraphData"
		Me.cmdGraphData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGraphData.Size = New System.Drawing.Size(73, 25)
		Me.cmdGraphData.TabIndex = 23
		Me.cmdGraphData.Text = "Graph Data"
		Me.cmdGraphData.UseVisualStyleBackColor = False
		Me.cmdGraphData.Visible = False
		'
		'cmdDeleteRow
		'
		Me.cmdDeleteRow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDeleteRow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDeleteRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDeleteRow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDeleteRow.Location = New System.Drawing.Point(211, 9)
		Me.cmdDeleteRow.Name = "cmdDeleteRow"
		Me.cmdDeleteRow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDeleteRow.Size = New System.Drawing.Size(50, 35)
		Me.cmdDeleteRow.TabIndex = 21
		Me.cmdDeleteRow.Text = "Delete Row"
		Me.cmdDeleteRow.UseVisualStyleBackColor = False
		'
		'cmdInsertRow
		'
		Me.cmdInsertRow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdInsertRow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInsertRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdInsertRow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInsertRow.Location = New System.Drawing.Point(168, 9)
		Me.cmdInsertRow.Name = "cmdInsertRow"
		Me.cmdInsertRow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInsertRow.Size = New System.Drawing.Size(44, 35)
		Me.cmdInsertRow.TabIndex = 20
		Me.cmdInsertRow.Text = "Insert Row"
		Me.cmdInsertRow.UseVisualStyleBackColor = False
		'
		'cmdTableClear
		'
		Me.cmdTableClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTableClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTableClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTableClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTableClear.Location = New System.Drawing.Point(112, 16)
		Me.cmdTableClear.Name = "cmdTableClear"
		Me.cmdTableClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTableClear.Size = New System.Drawing.Size(57, 25)
		Me.cmdTableClear.TabIndex = 22
		Me.cmdTableClear.Text = "Clear"
		Me.cmdTableClear.UseVisualStyleBackColor = False
		'
		'cmdTableSave
		'
		Me.cmdTableSave.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTableSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTableSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTableSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTableSave.Location = New System.Drawing.Point(56, 16)
		Me.cmdTableSave.Name = "cmdTableSave"
		Me.cmdTableSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTableSave.Size = New System.Drawing.Size(57, 25)
		Me.cmdTableSave.TabIndex = 6
		Me.cmdTableSave.Text = "Save"
		Me.cmdTableSave.UseVisualStyleBackColor = False
		'
		'cmdTableOpen
		'
		Me.cmdTableOpen.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTableOpen.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTableOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTableOpen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTableOpen.Location = New System.Drawing.Point(8, 16)
		Me.cmdTableOpen.Name = "cmdTableOpen"
		Me.cmdTableOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTableOpen.Size = New System.Drawing.Size(49, 25)
		Me.cmdTableOpen.TabIndex = 7
		Me.cmdTableOpen.Text = "Open"
		Me.cmdTableOpen.UseVisualStyleBackColor = False
		'
		'frmSeemCommType
		'
		Me.frmSeemCommType.BackColor = System.Drawing.SystemColors.Control
		Me.frmSeemCommType.Controls.Add(Me.optSeemCommQC)
		Me.frmSeemCommType.Controls.Add(Me.optSeemCommP2K)
		Me.frmSeemCommType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmSeemCommType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSeemCommType.Location = New System.Drawing.Point(8, 136)
		Me.frmSeemCommType.Name = "frmSeemCommType"
		Me.frmSeemCommType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSeemCommType.Size = New System.Drawing.Size(113, 41)
		Me.frmSeemCommType.TabIndex = 25
		Me.frmSeemCommType.TabStop = False
		Me.frmSeemCommType.Text = "Command Type"
		'
		'optSeemCommQC
		'
		Me.optSeemCommQC.BackColor = System.Drawing.SystemColors.Control
		Me.optSeemCommQC.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSeemCommQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSeemCommQC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeemCommQC.Location = New System.Drawing.Point(69, 16)
		Me.optSeemCommQC.Name = "optSeemCommQC"
		Me.optSeemCommQC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSeemCommQC.Size = New System.Drawing.Size(40, 17)
		Me.optSeemCommQC.TabIndex = 27
		Me.optSeemCommQC.TabStop = True
		Me.optSeemCommQC.Text = "QC"
		Me.optSeemCommQC.UseVisualStyleBackColor = False
		'
		'optSeemCommP2K
		'
		Me.optSeemCommP2K.BackColor = System.Drawing.SystemColors.Control
		Me.optSeemCommP2K.Checked = True
		Me.optSeemCommP2K.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSeemCommP2K.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSeemCommP2K.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeemCommP2K.Location = New System.Drawing.Point(16, 16)
		Me.optSeemCommP2K.Name = "optSeemCommP2K"
		Me.optSeemCommP2K.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSeemCommP2K.Size = New System.Drawing.Size(67, 17)
		Me.optSeemCommP2K.TabIndex = 26
		Me.optSeemCommP2K.TabStop = True
		Me.optSeemCommP2K.Text = "P2K"
		Me.optSeemCommP2K.UseVisualStyleBackColor = False
		'
		'checkATMode
		'
		Me.checkATMode.BackColor = System.Drawing.SystemColors.Control
		Me.checkATMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.checkATMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.checkATMode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.checkATMode.Location = New System.Drawing.Point(8, 112)
		Me.checkATMode.Name = "checkATMode"
		Me.checkATMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.checkATMode.Size = New System.Drawing.Size(200, 21)
		Me.checkATMode.TabIndex = 19
		Me.checkATMode.Text = "Check if AT+MODE=1 is required first"
		Me.checkATMode.UseVisualStyleBackColor = False
		'
		'frmseemreadoptions
		'
		Me.frmseemreadoptions.BackColor = System.Drawing.SystemColors.Control
		Me.frmseemreadoptions.Controls.Add(Me.optReadWithZeros)
		Me.frmseemreadoptions.Controls.Add(Me.optReadWithTable)
		Me.frmseemreadoptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmseemreadoptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmseemreadoptions.Location = New System.Drawing.Point(520, 71)
		Me.frmseemreadoptions.Name = "frmseemreadoptions"
		Me.frmseemreadoptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmseemreadoptions.Size = New System.Drawing.Size(181, 49)
		Me.frmseemreadoptions.TabIndex = 16
		Me.frmseemreadoptions.TabStop = False
		Me.frmseemreadoptions.Text = "Read Options"
		'
		'optReadWithZeros
		'
		Me.optReadWithZeros.BackColor = System.Drawing.SystemColors.Control
		Me.optReadWithZeros.Cursor = System.Windows.Forms.Cursors.Default
		Me.optReadWithZeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optReadWithZeros.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optReadWithZeros.Location = New System.Drawing.Point(8, 30)
		Me.optReadWithZeros.Name = "optReadWithZeros"
		Me.optReadWithZeros.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optReadWithZeros.Size = New System.Drawing.Size(159, 17)
		Me.optReadWithZeros.TabIndex = 18
		Me.optReadWithZeros.TabStop = True
		Me.optReadWithZeros.Text = "Read with length of 0x0000"
		Me.optReadWithZeros.UseVisualStyleBackColor = False
		'
		'optReadWithTable
		'
		Me.optReadWithTable.BackColor = System.Drawing.SystemColors.Control
		Me.optReadWithTable.Checked = True
		Me.optReadWithTable.Cursor = System.Windows.Forms.Cursors.Default
		Me.optReadWithTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optReadWithTable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optReadWithTable.Location = New System.Drawing.Point(8, 14)
		Me.optReadWithTable.Name = "optReadWithTable"
		Me.optReadWithTable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optReadWithTable.Size = New System.Drawing.Size(145, 17)
		Me.optReadWithTable.TabIndex = 17
		Me.optReadWithTable.TabStop = True
		Me.optReadWithTable.Text = "Use Length from Table"
		Me.optReadWithTable.UseVisualStyleBackColor = False
		'
		'comboSeem
		'
		Me.comboSeem.BackColor = System.Drawing.SystemColors.Window
		Me.comboSeem.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboSeem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboSeem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboSeem.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboSeem.Location = New System.Drawing.Point(6, 88)
		Me.comboSeem.Name = "comboSeem"
		Me.comboSeem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboSeem.Size = New System.Drawing.Size(209, 21)
		Me.comboSeem.TabIndex = 14
		'
		'frmNVMAction
		'
		Me.frmNVMAction.BackColor = System.Drawing.SystemColors.Control
		Me.frmNVMAction.Controls.Add(Me.cmdFindItem)
		Me.frmNVMAction.Controls.Add(Me.ButtonRename)
		Me.frmNVMAction.Controls.Add(Me.cmdDeleteRow)
		Me.frmNVMAction.Controls.Add(Me.cmdInsertRow)
		Me.frmNVMAction.Controls.Add(Me.cmdSEEMStop)
		Me.frmNVMAction.Controls.Add(Me.cmdSEEMWrite)
		Me.frmNVMAction.Controls.Add(Me.cmdSEEMRead)
		Me.frmNVMAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmNVMAction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmNVMAction.Location = New System.Drawing.Point(221, 126)
		Me.frmNVMAction.Name = "frmNVMAction"
		Me.frmNVMAction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmNVMAction.Size = New System.Drawing.Size(379, 49)
		Me.frmNVMAction.TabIndex = 8
		Me.frmNVMAction.TabStop = False
		Me.frmNVMAction.Text = "Action"
		'
		'cmdFindItem
		'
		Me.cmdFindItem.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFindItem.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFindItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFindItem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFindItem.Location = New System.Drawing.Point(315, 9)
		Me.cmdFindItem.Name = "cmdFindItem"
		Me.cmdFindItem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFindItem.Size = New System.Drawing.Size(45, 35)
		Me.cmdFindItem.TabIndex = 23
		Me.cmdFindItem.Text = "Find Item"
		Me.cmdFindItem.UseVisualStyleBackColor = False
		'
		'ButtonRename
		'
		Me.ButtonRename.Location = New System.Drawing.Point(260, 9)
		Me.ButtonRename.Name = "ButtonRename"
		Me.ButtonRename.Size = New System.Drawing.Size(56, 35)
		Me.ButtonRename.TabIndex = 22
		Me.ButtonRename.Text = "Rename Item"
		'
		'cmdSEEMStop
		'
		Me.cmdSEEMStop.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSEEMStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSEEMStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSEEMStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSEEMStop.Location = New System.Drawing.Point(112, 14)
		Me.cmdSEEMStop.Name = "cmdSEEMStop"
		Me.cmdSEEMStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSEEMStop.Size = New System.Drawing.Size(49, 27)
		Me.cmdSEEMStop.TabIndex = 9
		Me.cmdSEEMStop.Text = "Stop"
		Me.cmdSEEMStop.UseVisualStyleBackColor = False
		'
		'cmdSEEMWrite
		'
		Me.cmdSEEMWrite.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSEEMWrite.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSEEMWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSEEMWrite.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSEEMWrite.Location = New System.Drawing.Point(56, 14)
		Me.cmdSEEMWrite.Name = "cmdSEEMWrite"
		Me.cmdSEEMWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSEEMWrite.Size = New System.Drawing.Size(49, 27)
		Me.cmdSEEMWrite.TabIndex = 10
		Me.cmdSEEMWrite.Text = "Write"
		Me.cmdSEEMWrite.UseVisualStyleBackColor = False
		'
		'cmdSEEMRead
		'
		Me.cmdSEEMRead.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSEEMRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSEEMRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSEEMRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSEEMRead.Location = New System.Drawing.Point(8, 14)
		Me.cmdSEEMRead.Name = "cmdSEEMRead"
		Me.cmdSEEMRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSEEMRead.Size = New System.Drawing.Size(49, 27)
		Me.cmdSEEMRead.TabIndex = 11
		Me.cmdSEEMRead.Text = "Read"
		Me.cmdSEEMRead.UseVisualStyleBackColor = False
		'
		'frmTable
		'
		Me.frmTable.BackColor = System.Drawing.SystemColors.Control
		Me.frmTable.Controls.Add(Me.cmdTableClear)
		Me.frmTable.Controls.Add(Me.cmdTableSave)
		Me.frmTable.Controls.Add(Me.cmdTableOpen)
		Me.frmTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmTable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmTable.Location = New System.Drawing.Point(221, 71)
		Me.frmTable.Name = "frmTable"
		Me.frmTable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmTable.Size = New System.Drawing.Size(177, 49)
		Me.frmTable.TabIndex = 5
		Me.frmTable.TabStop = False
		Me.frmTable.Text = "Table"
		'
		'frmNVMOptions
		'
		Me.frmNVMOptions.BackColor = System.Drawing.SystemColors.Control
		Me.frmNVMOptions.Controls.Add(Me.optSEEMContOnFail)
		Me.frmNVMOptions.Controls.Add(Me.optSEEMStopOnFail)
		Me.frmNVMOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmNVMOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmNVMOptions.Location = New System.Drawing.Point(400, 71)
		Me.frmNVMOptions.Name = "frmNVMOptions"
		Me.frmNVMOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmNVMOptions.Size = New System.Drawing.Size(121, 49)
		Me.frmNVMOptions.TabIndex = 2
		Me.frmNVMOptions.TabStop = False
		Me.frmNVMOptions.Text = "Options"
		'
		'optSEEMContOnFail
		'
		Me.optSEEMContOnFail.BackColor = System.Drawing.SystemColors.Control
		Me.optSEEMContOnFail.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSEEMContOnFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSEEMContOnFail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSEEMContOnFail.Location = New System.Drawing.Point(8, 30)
		Me.optSEEMContOnFail.Name = "optSEEMContOnFail"
		Me.optSEEMContOnFail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSEEMContOnFail.Size = New System.Drawing.Size(105, 17)
		Me.optSEEMContOnFail.TabIndex = 4
		Me.optSEEMContOnFail.TabStop = True
		Me.optSEEMContOnFail.Text = "Continue On Fail"
		Me.optSEEMContOnFail.UseVisualStyleBackColor = False
		'
		'optSEEMStopOnFail
		'
		Me.optSEEMStopOnFail.BackColor = System.Drawing.SystemColors.Control
		Me.optSEEMStopOnFail.Checked = True
		Me.optSEEMStopOnFail.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSEEMStopOnFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optSEEMStopOnFail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSEEMStopOnFail.Location = New System.Drawing.Point(8, 14)
		Me.optSEEMStopOnFail.Name = "optSEEMStopOnFail"
		Me.optSEEMStopOnFail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSEEMStopOnFail.Size = New System.Drawing.Size(81, 17)
		Me.optSEEMStopOnFail.TabIndex = 3
		Me.optSEEMStopOnFail.TabStop = True
		Me.optSEEMStopOnFail.Text = "Stop On Fail"
		Me.optSEEMStopOnFail.UseVisualStyleBackColor = False
		'
		'frmCompare
		'
		Me.frmCompare.BackColor = System.Drawing.SystemColors.Control
		Me.frmCompare.Controls.Add(Me.optCompareColumn)
		Me.frmCompare.Controls.Add(Me.optReadColumn)
		Me.frmCompare.Controls.Add(Me.cmdCompare)
		Me.frmCompare.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCompare.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCompare.Location = New System.Drawing.Point(599, 126)
		Me.frmCompare.Name = "frmCompare"
		Me.frmCompare.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCompare.Size = New System.Drawing.Size(303, 49)
		Me.frmCompare.TabIndex = 0
		Me.frmCompare.TabStop = False
		Me.frmCompare.Text = "Compare To File"
		'
		'optCompareColumn
		'
		Me.optCompareColumn.BackColor = System.Drawing.SystemColors.Control
		Me.optCompareColumn.Cursor = System.Windows.Forms.Cursors.Default
		Me.optCompareColumn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optCompareColumn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCompareColumn.Location = New System.Drawing.Point(96, 26)
		Me.optCompareColumn.Name = "optCompareColumn"
		Me.optCompareColumn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCompareColumn.Size = New System.Drawing.Size(199, 17)
		Me.optCompareColumn.TabIndex = 30
		Me.optCompareColumn.TabStop = True
		Me.optCompareColumn.Text = "Use data in 'Compare' Column of file."
		Me.optCompareColumn.UseVisualStyleBackColor = False
		'
		'optReadColumn
		'
		Me.optReadColumn.BackColor = System.Drawing.SystemColors.Control
		Me.optReadColumn.Checked = True
		Me.optReadColumn.Cursor = System.Windows.Forms.Cursors.Default
		Me.optReadColumn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optReadColumn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optReadColumn.Location = New System.Drawing.Point(96, 11)
		Me.optReadColumn.Name = "optReadColumn"
		Me.optReadColumn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optReadColumn.Size = New System.Drawing.Size(185, 17)
		Me.optReadColumn.TabIndex = 29
		Me.optReadColumn.TabStop = True
		Me.optReadColumn.Text = "Use data in 'SEEM' Column of file."
		Me.optReadColumn.UseVisualStyleBackColor = False
		'
		'cmdCompare
		'
		Me.cmdCompare.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCompare.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCompare.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCompare.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCompare.Location = New System.Drawing.Point(8, 16)
		Me.cmdCompare.Name = "cmdCompare"
		Me.cmdCompare.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCompare.Size = New System.Drawing.Size(81, 25)
		Me.cmdCompare.TabIndex = 1
		Me.cmdCompare.Text = "Compare"
		Me.cmdCompare.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(889, 52)
		Me.Label2.TabIndex = 28
		Me.Label2.Text = resources.GetString("Label2.Text")
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(216, 64)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(1, 120)
		Me.Line1.TabIndex = 32
		'
		'lblSeem
		'
		Me.lblSeem.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeem.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSeem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSeem.Location = New System.Drawing.Point(5, 72)
		Me.lblSeem.Name = "lblSeem"
		Me.lblSeem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSeem.Size = New System.Drawing.Size(81, 17)
		Me.lblSeem.TabIndex = 15
		Me.lblSeem.Text = "Product:"
		'
		'prgSEEM
		'
		Me.prgSEEM.Location = New System.Drawing.Point(2, 184)
		Me.prgSEEM.Name = "prgSEEM"
		Me.prgSEEM.Size = New System.Drawing.Size(900, 16)
		Me.prgSEEM.TabIndex = 33
		'
		'DataGridSEEM
		'
		Me.DataGridSEEM.DataMember = ""
		Me.DataGridSEEM.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DataGridSEEM.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridSEEM.Location = New System.Drawing.Point(2, 200)
		Me.DataGridSEEM.Name = "DataGridSEEM"
		Me.DataGridSEEM.Size = New System.Drawing.Size(900, 425)
		Me.DataGridSEEM.TabIndex = 34
		'
		'CheckBoxDisableIndividualResults
		'
		Me.CheckBoxDisableIndividualResults.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBoxDisableIndividualResults.Checked = True
		Me.CheckBoxDisableIndividualResults.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDisableIndividualResults.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBoxDisableIndividualResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxDisableIndividualResults.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBoxDisableIndividualResults.Location = New System.Drawing.Point(8, 64)
		Me.CheckBoxDisableIndividualResults.Name = "CheckBoxDisableIndividualResults"
		Me.CheckBoxDisableIndividualResults.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBoxDisableIndividualResults.Size = New System.Drawing.Size(192, 21)
		Me.CheckBoxDisableIndividualResults.TabIndex = 36
		Me.CheckBoxDisableIndividualResults.Text = "Disable Individual Command Display"
		Me.CheckBoxDisableIndividualResults.UseVisualStyleBackColor = False
		Me.CheckBoxDisableIndividualResults.Visible = False
		'
		'GroupBoxPhasingChecksum
		'
		Me.GroupBoxPhasingChecksum.Controls.Add(Me.RadioButtonPhasingChecksumUpdate)
		Me.GroupBoxPhasingChecksum.Controls.Add(Me.RadioButtonPhasingChecksumNoUpdate)
		Me.GroupBoxPhasingChecksum.Location = New System.Drawing.Point(707, 70)
		Me.GroupBoxPhasingChecksum.Name = "GroupBoxPhasingChecksum"
		Me.GroupBoxPhasingChecksum.Size = New System.Drawing.Size(115, 50)
		Me.GroupBoxPhasingChecksum.TabIndex = 37
		Me.GroupBoxPhasingChecksum.TabStop = False
		Me.GroupBoxPhasingChecksum.Text = "Phasing Checksum"
		'
		'RadioButtonPhasingChecksumUpdate
		'
		Me.RadioButtonPhasingChecksumUpdate.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonPhasingChecksumUpdate.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonPhasingChecksumUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonPhasingChecksumUpdate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonPhasingChecksumUpdate.Location = New System.Drawing.Point(5, 30)
		Me.RadioButtonPhasingChecksumUpdate.Name = "RadioButtonPhasingChecksumUpdate"
		Me.RadioButtonPhasingChecksumUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonPhasingChecksumUpdate.Size = New System.Drawing.Size(105, 17)
		Me.RadioButtonPhasingChecksumUpdate.TabIndex = 6
		Me.RadioButtonPhasingChecksumUpdate.Text = "Update at end"
		Me.RadioButtonPhasingChecksumUpdate.UseVisualStyleBackColor = False
		'
		'RadioButtonPhasingChecksumNoUpdate
		'
		Me.RadioButtonPhasingChecksumNoUpdate.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonPhasingChecksumNoUpdate.Checked = True
		Me.RadioButtonPhasingChecksumNoUpdate.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonPhasingChecksumNoUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButtonPhasingChecksumNoUpdate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonPhasingChecksumNoUpdate.Location = New System.Drawing.Point(5, 12)
		Me.RadioButtonPhasingChecksumNoUpdate.Name = "RadioButtonPhasingChecksumNoUpdate"
		Me.RadioButtonPhasingChecksumNoUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonPhasingChecksumNoUpdate.Size = New System.Drawing.Size(105, 17)
		Me.RadioButtonPhasingChecksumNoUpdate.TabIndex = 5
		Me.RadioButtonPhasingChecksumNoUpdate.TabStop = True
		Me.RadioButtonPhasingChecksumNoUpdate.Text = "Do NOT update"
		Me.RadioButtonPhasingChecksumNoUpdate.UseVisualStyleBackColor = False
		'
		'ButtonConverttoHS
		'
		Me.ButtonConverttoHS.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonConverttoHS.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonConverttoHS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonConverttoHS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonConverttoHS.Location = New System.Drawing.Point(828, 49)
		Me.ButtonConverttoHS.Name = "ButtonConverttoHS"
		Me.ButtonConverttoHS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonConverttoHS.Size = New System.Drawing.Size(73, 34)
		Me.ButtonConverttoHS.TabIndex = 38
		Me.ButtonConverttoHS.Text = "Convert to .hs"
		Me.ButtonConverttoHS.UseVisualStyleBackColor = False
		Me.ButtonConverttoHS.Visible = False
		'
		'LabelSPCCode
		'
		Me.LabelSPCCode.AutoSize = True
		Me.LabelSPCCode.Location = New System.Drawing.Point(151, 144)
		Me.LabelSPCCode.Name = "LabelSPCCode"
		Me.LabelSPCCode.Size = New System.Drawing.Size(56, 13)
		Me.LabelSPCCode.TabIndex = 79
		Me.LabelSPCCode.Text = "SPC Code"
		'
		'TextBoxSPCCode
		'
		Me.TextBoxSPCCode.Location = New System.Drawing.Point(154, 161)
		Me.TextBoxSPCCode.Name = "TextBoxSPCCode"
		Me.TextBoxSPCCode.Size = New System.Drawing.Size(46, 20)
		Me.TextBoxSPCCode.TabIndex = 78
		Me.TextBoxSPCCode.Text = "000000"
		Me.TextBoxSPCCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'FormSeem
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(907, 629)
		Me.Controls.Add(Me.LabelSPCCode)
		Me.Controls.Add(Me.TextBoxSPCCode)
		Me.Controls.Add(Me.ButtonConverttoHS)
		Me.Controls.Add(Me.GroupBoxPhasingChecksum)
		Me.Controls.Add(Me.CheckBoxDisableIndividualResults)
		Me.Controls.Add(Me.DataGridSEEM)
		Me.Controls.Add(Me.prgSEEM)
		Me.Controls.Add(Me.frmSeemCommType)
		Me.Controls.Add(Me.cmdGraphData)
		Me.Controls.Add(Me.checkATMode)
		Me.Controls.Add(Me.frmseemreadoptions)
		Me.Controls.Add(Me.comboSeem)
		Me.Controls.Add(Me.frmNVMAction)
		Me.Controls.Add(Me.frmTable)
		Me.Controls.Add(Me.frmNVMOptions)
		Me.Controls.Add(Me.frmCompare)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.lblSeem)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.Name = "FormSeem"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "SEEM"
		Me.frmSeemCommType.ResumeLayout(False)
		Me.frmseemreadoptions.ResumeLayout(False)
		Me.frmNVMAction.ResumeLayout(False)
		Me.frmTable.ResumeLayout(False)
		Me.frmNVMOptions.ResumeLayout(False)
		Me.frmCompare.ResumeLayout(False)
		CType(Me.DataGridSEEM, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBoxPhasingChecksum.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
