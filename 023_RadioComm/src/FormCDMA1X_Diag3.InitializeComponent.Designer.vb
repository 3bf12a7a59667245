Partial Class FormCDMA1X_Diag3
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmMemoryViewer = New System.Windows.Forms.GroupBox
        Me.CheckBoxSavePoll1 = New System.Windows.Forms.CheckBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.cmdMemoryViewerSet = New System.Windows.Forms.Button
        Me.ButtonOpenFile = New System.Windows.Forms.Button
        Me.CheckBoxSavePoll20 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll19 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll18 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll17 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll16 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll15 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll14 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll13 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll12 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll11 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll9 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll8 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll7 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSavePoll2 = New System.Windows.Forms.CheckBox
        Me.LabelMemoryViewerSaveDuringPoll = New System.Windows.Forms.Label
        Me.cmdDataSave = New System.Windows.Forms.Button
        Me.CheckBoxDisableIndividualResults = New System.Windows.Forms.CheckBox
        Me.txtAscii20 = New System.Windows.Forms.TextBox
        Me.txtAscii19 = New System.Windows.Forms.TextBox
        Me.txtAscii18 = New System.Windows.Forms.TextBox
        Me.txtAscii17 = New System.Windows.Forms.TextBox
        Me.txtAscii16 = New System.Windows.Forms.TextBox
        Me.txtAscii15 = New System.Windows.Forms.TextBox
        Me.txtAscii14 = New System.Windows.Forms.TextBox
        Me.txtAscii13 = New System.Windows.Forms.TextBox
        Me.txtAscii12 = New System.Windows.Forms.TextBox
        Me.txtAscii11 = New System.Windows.Forms.TextBox
        Me.txtAscii10 = New System.Windows.Forms.TextBox
        Me.txtAscii9 = New System.Windows.Forms.TextBox
        Me.txtAscii8 = New System.Windows.Forms.TextBox
        Me.txtAscii7 = New System.Windows.Forms.TextBox
        Me.txtAscii6 = New System.Windows.Forms.TextBox
        Me.txtAscii5 = New System.Windows.Forms.TextBox
        Me.txtAscii4 = New System.Windows.Forms.TextBox
        Me.txtAscii3 = New System.Windows.Forms.TextBox
        Me.txtAscii2 = New System.Windows.Forms.TextBox
        Me.txtAscii1 = New System.Windows.Forms.TextBox
        Me.txtData20 = New System.Windows.Forms.TextBox
        Me.txtData19 = New System.Windows.Forms.TextBox
        Me.txtData18 = New System.Windows.Forms.TextBox
        Me.txtData17 = New System.Windows.Forms.TextBox
        Me.txtData16 = New System.Windows.Forms.TextBox
        Me.txtData15 = New System.Windows.Forms.TextBox
        Me.txtData14 = New System.Windows.Forms.TextBox
        Me.txtData13 = New System.Windows.Forms.TextBox
        Me.txtData12 = New System.Windows.Forms.TextBox
        Me.txtData11 = New System.Windows.Forms.TextBox
        Me.txtData10 = New System.Windows.Forms.TextBox
        Me.txtData9 = New System.Windows.Forms.TextBox
        Me.txtData8 = New System.Windows.Forms.TextBox
        Me.txtData7 = New System.Windows.Forms.TextBox
        Me.txtData6 = New System.Windows.Forms.TextBox
        Me.txtData5 = New System.Windows.Forms.TextBox
        Me.txtData4 = New System.Windows.Forms.TextBox
        Me.txtData3 = New System.Windows.Forms.TextBox
        Me.txtData2 = New System.Windows.Forms.TextBox
        Me.txtData1 = New System.Windows.Forms.TextBox
        Me.txtAddress20 = New System.Windows.Forms.TextBox
        Me.txtAddress19 = New System.Windows.Forms.TextBox
        Me.txtAddress18 = New System.Windows.Forms.TextBox
        Me.txtAddress17 = New System.Windows.Forms.TextBox
        Me.txtAddress16 = New System.Windows.Forms.TextBox
        Me.txtAddress15 = New System.Windows.Forms.TextBox
        Me.txtAddress14 = New System.Windows.Forms.TextBox
        Me.txtAddress13 = New System.Windows.Forms.TextBox
        Me.txtAddress12 = New System.Windows.Forms.TextBox
        Me.txtAddress11 = New System.Windows.Forms.TextBox
        Me.txtAddress10 = New System.Windows.Forms.TextBox
        Me.txtAddress9 = New System.Windows.Forms.TextBox
        Me.txtAddress8 = New System.Windows.Forms.TextBox
        Me.txtAddress7 = New System.Windows.Forms.TextBox
        Me.txtAddress6 = New System.Windows.Forms.TextBox
        Me.txtAddress5 = New System.Windows.Forms.TextBox
        Me.txtAddress4 = New System.Windows.Forms.TextBox
        Me.txtAddress3 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.cmdMemoryViewerPollOff = New System.Windows.Forms.Button
        Me.cmdMemoryViewerPollOn = New System.Windows.Forms.Button
        Me.cmdMemoryViewer = New System.Windows.Forms.Button
        Me.txtMemoryViewerPolling = New System.Windows.Forms.TextBox
        Me.lblMemoryViewerPolling = New System.Windows.Forms.Label
        Me.CheckBoxSavePoll5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxByteSwap = New System.Windows.Forms.CheckBox
        Me.frmMemoryViewer.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmMemoryViewer
        '
        Me.frmMemoryViewer.BackColor = System.Drawing.SystemColors.Control
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxByteSwap)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll1)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress1)
        Me.frmMemoryViewer.Controls.Add(Me.cmdMemoryViewerSet)
        Me.frmMemoryViewer.Controls.Add(Me.ButtonOpenFile)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll20)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll19)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll18)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll17)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll16)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll15)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll14)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll13)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll12)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll11)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll10)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll9)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll8)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll6)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll7)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll4)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll3)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll2)
        Me.frmMemoryViewer.Controls.Add(Me.LabelMemoryViewerSaveDuringPoll)
        Me.frmMemoryViewer.Controls.Add(Me.cmdDataSave)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxDisableIndividualResults)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii20)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii19)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii18)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii17)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii16)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii15)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii14)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii13)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii12)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii11)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii10)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii9)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii8)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii7)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii6)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii5)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii4)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii3)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii2)
        Me.frmMemoryViewer.Controls.Add(Me.txtAscii1)
        Me.frmMemoryViewer.Controls.Add(Me.txtData20)
        Me.frmMemoryViewer.Controls.Add(Me.txtData19)
        Me.frmMemoryViewer.Controls.Add(Me.txtData18)
        Me.frmMemoryViewer.Controls.Add(Me.txtData17)
        Me.frmMemoryViewer.Controls.Add(Me.txtData16)
        Me.frmMemoryViewer.Controls.Add(Me.txtData15)
        Me.frmMemoryViewer.Controls.Add(Me.txtData14)
        Me.frmMemoryViewer.Controls.Add(Me.txtData13)
        Me.frmMemoryViewer.Controls.Add(Me.txtData12)
        Me.frmMemoryViewer.Controls.Add(Me.txtData11)
        Me.frmMemoryViewer.Controls.Add(Me.txtData10)
        Me.frmMemoryViewer.Controls.Add(Me.txtData9)
        Me.frmMemoryViewer.Controls.Add(Me.txtData8)
        Me.frmMemoryViewer.Controls.Add(Me.txtData7)
        Me.frmMemoryViewer.Controls.Add(Me.txtData6)
        Me.frmMemoryViewer.Controls.Add(Me.txtData5)
        Me.frmMemoryViewer.Controls.Add(Me.txtData4)
        Me.frmMemoryViewer.Controls.Add(Me.txtData3)
        Me.frmMemoryViewer.Controls.Add(Me.txtData2)
        Me.frmMemoryViewer.Controls.Add(Me.txtData1)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress20)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress19)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress18)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress17)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress16)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress15)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress14)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress13)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress12)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress11)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress10)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress9)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress8)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress7)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress6)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress5)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress4)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress3)
        Me.frmMemoryViewer.Controls.Add(Me.txtAddress2)
        Me.frmMemoryViewer.Controls.Add(Me.cmdMemoryViewerPollOff)
        Me.frmMemoryViewer.Controls.Add(Me.cmdMemoryViewerPollOn)
        Me.frmMemoryViewer.Controls.Add(Me.cmdMemoryViewer)
        Me.frmMemoryViewer.Controls.Add(Me.txtMemoryViewerPolling)
        Me.frmMemoryViewer.Controls.Add(Me.lblMemoryViewerPolling)
        Me.frmMemoryViewer.Controls.Add(Me.CheckBoxSavePoll5)
        Me.frmMemoryViewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMemoryViewer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMemoryViewer.Location = New System.Drawing.Point(8, 8)
        Me.frmMemoryViewer.Name = "frmMemoryViewer"
        Me.frmMemoryViewer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMemoryViewer.Size = New System.Drawing.Size(800, 424)
        Me.frmMemoryViewer.TabIndex = 51
        Me.frmMemoryViewer.TabStop = False
        Me.frmMemoryViewer.Text = "Memory Viewer"
        '
        'CheckBoxSavePoll1
        '
        Me.CheckBoxSavePoll1.Location = New System.Drawing.Point(24, 80)
        Me.CheckBoxSavePoll1.Name = "CheckBoxSavePoll1"
        Me.CheckBoxSavePoll1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll1.TabIndex = 122
        '
        'txtAddress1
        '
        Me.txtAddress1.AcceptsReturn = True
        Me.txtAddress1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress1.Location = New System.Drawing.Point(56, 80)
        Me.txtAddress1.MaxLength = 8
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress1.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress1.TabIndex = 55
        Me.txtAddress1.Text = "030001A0"
        Me.txtAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdMemoryViewerSet
        '
        Me.cmdMemoryViewerSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemoryViewerSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemoryViewerSet.Enabled = False
        Me.cmdMemoryViewerSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoryViewerSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemoryViewerSet.Location = New System.Drawing.Point(32, 34)
        Me.cmdMemoryViewerSet.Name = "cmdMemoryViewerSet"
        Me.cmdMemoryViewerSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemoryViewerSet.Size = New System.Drawing.Size(41, 19)
        Me.cmdMemoryViewerSet.TabIndex = 143
        Me.cmdMemoryViewerSet.Text = "Set"
        Me.cmdMemoryViewerSet.UseVisualStyleBackColor = False
        '
        'ButtonOpenFile
        '
        Me.ButtonOpenFile.Location = New System.Drawing.Point(496, 48)
        Me.ButtonOpenFile.Name = "ButtonOpenFile"
        Me.ButtonOpenFile.Size = New System.Drawing.Size(128, 23)
        Me.ButtonOpenFile.TabIndex = 142
        Me.ButtonOpenFile.Text = "Open File"
        '
        'CheckBoxSavePoll20
        '
        Me.CheckBoxSavePoll20.Location = New System.Drawing.Point(24, 384)
        Me.CheckBoxSavePoll20.Name = "CheckBoxSavePoll20"
        Me.CheckBoxSavePoll20.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll20.TabIndex = 141
        '
        'CheckBoxSavePoll19
        '
        Me.CheckBoxSavePoll19.Location = New System.Drawing.Point(24, 368)
        Me.CheckBoxSavePoll19.Name = "CheckBoxSavePoll19"
        Me.CheckBoxSavePoll19.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll19.TabIndex = 140
        '
        'CheckBoxSavePoll18
        '
        Me.CheckBoxSavePoll18.Location = New System.Drawing.Point(24, 352)
        Me.CheckBoxSavePoll18.Name = "CheckBoxSavePoll18"
        Me.CheckBoxSavePoll18.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll18.TabIndex = 139
        '
        'CheckBoxSavePoll17
        '
        Me.CheckBoxSavePoll17.Location = New System.Drawing.Point(24, 336)
        Me.CheckBoxSavePoll17.Name = "CheckBoxSavePoll17"
        Me.CheckBoxSavePoll17.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll17.TabIndex = 138
        '
        'CheckBoxSavePoll16
        '
        Me.CheckBoxSavePoll16.Location = New System.Drawing.Point(24, 320)
        Me.CheckBoxSavePoll16.Name = "CheckBoxSavePoll16"
        Me.CheckBoxSavePoll16.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll16.TabIndex = 137
        '
        'CheckBoxSavePoll15
        '
        Me.CheckBoxSavePoll15.Location = New System.Drawing.Point(24, 304)
        Me.CheckBoxSavePoll15.Name = "CheckBoxSavePoll15"
        Me.CheckBoxSavePoll15.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll15.TabIndex = 136
        '
        'CheckBoxSavePoll14
        '
        Me.CheckBoxSavePoll14.Location = New System.Drawing.Point(24, 288)
        Me.CheckBoxSavePoll14.Name = "CheckBoxSavePoll14"
        Me.CheckBoxSavePoll14.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll14.TabIndex = 135
        '
        'CheckBoxSavePoll13
        '
        Me.CheckBoxSavePoll13.Location = New System.Drawing.Point(24, 272)
        Me.CheckBoxSavePoll13.Name = "CheckBoxSavePoll13"
        Me.CheckBoxSavePoll13.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll13.TabIndex = 134
        '
        'CheckBoxSavePoll12
        '
        Me.CheckBoxSavePoll12.Location = New System.Drawing.Point(24, 256)
        Me.CheckBoxSavePoll12.Name = "CheckBoxSavePoll12"
        Me.CheckBoxSavePoll12.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll12.TabIndex = 133
        '
        'CheckBoxSavePoll11
        '
        Me.CheckBoxSavePoll11.Location = New System.Drawing.Point(24, 240)
        Me.CheckBoxSavePoll11.Name = "CheckBoxSavePoll11"
        Me.CheckBoxSavePoll11.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll11.TabIndex = 132
        '
        'CheckBoxSavePoll10
        '
        Me.CheckBoxSavePoll10.Location = New System.Drawing.Point(24, 224)
        Me.CheckBoxSavePoll10.Name = "CheckBoxSavePoll10"
        Me.CheckBoxSavePoll10.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll10.TabIndex = 131
        '
        'CheckBoxSavePoll9
        '
        Me.CheckBoxSavePoll9.Location = New System.Drawing.Point(24, 208)
        Me.CheckBoxSavePoll9.Name = "CheckBoxSavePoll9"
        Me.CheckBoxSavePoll9.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll9.TabIndex = 130
        '
        'CheckBoxSavePoll8
        '
        Me.CheckBoxSavePoll8.Location = New System.Drawing.Point(24, 192)
        Me.CheckBoxSavePoll8.Name = "CheckBoxSavePoll8"
        Me.CheckBoxSavePoll8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll8.TabIndex = 129
        '
        'CheckBoxSavePoll6
        '
        Me.CheckBoxSavePoll6.Location = New System.Drawing.Point(24, 160)
        Me.CheckBoxSavePoll6.Name = "CheckBoxSavePoll6"
        Me.CheckBoxSavePoll6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll6.TabIndex = 128
        '
        'CheckBoxSavePoll7
        '
        Me.CheckBoxSavePoll7.Location = New System.Drawing.Point(24, 176)
        Me.CheckBoxSavePoll7.Name = "CheckBoxSavePoll7"
        Me.CheckBoxSavePoll7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll7.TabIndex = 127
        '
        'CheckBoxSavePoll4
        '
        Me.CheckBoxSavePoll4.Location = New System.Drawing.Point(24, 128)
        Me.CheckBoxSavePoll4.Name = "CheckBoxSavePoll4"
        Me.CheckBoxSavePoll4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll4.TabIndex = 126
        '
        'CheckBoxSavePoll3
        '
        Me.CheckBoxSavePoll3.Location = New System.Drawing.Point(24, 112)
        Me.CheckBoxSavePoll3.Name = "CheckBoxSavePoll3"
        Me.CheckBoxSavePoll3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll3.TabIndex = 125
        '
        'CheckBoxSavePoll2
        '
        Me.CheckBoxSavePoll2.Location = New System.Drawing.Point(24, 96)
        Me.CheckBoxSavePoll2.Name = "CheckBoxSavePoll2"
        Me.CheckBoxSavePoll2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll2.TabIndex = 124
        '
        'LabelMemoryViewerSaveDuringPoll
        '
        Me.LabelMemoryViewerSaveDuringPoll.Location = New System.Drawing.Point(8, 56)
        Me.LabelMemoryViewerSaveDuringPoll.Name = "LabelMemoryViewerSaveDuringPoll"
        Me.LabelMemoryViewerSaveDuringPoll.Size = New System.Drawing.Size(60, 30)
        Me.LabelMemoryViewerSaveDuringPoll.TabIndex = 123
        Me.LabelMemoryViewerSaveDuringPoll.Text = "Save to file on Poll"
        '
        'cmdDataSave
        '
        Me.cmdDataSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataSave.Location = New System.Drawing.Point(496, 24)
        Me.cmdDataSave.Name = "cmdDataSave"
        Me.cmdDataSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataSave.Size = New System.Drawing.Size(128, 20)
        Me.cmdDataSave.TabIndex = 121
        Me.cmdDataSave.Text = "Save data to file"
        Me.cmdDataSave.UseVisualStyleBackColor = False
        '
        'CheckBoxDisableIndividualResults
        '
        Me.CheckBoxDisableIndividualResults.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxDisableIndividualResults.Checked = True
        Me.CheckBoxDisableIndividualResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDisableIndividualResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxDisableIndividualResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDisableIndividualResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxDisableIndividualResults.Location = New System.Drawing.Point(208, 40)
        Me.CheckBoxDisableIndividualResults.Name = "CheckBoxDisableIndividualResults"
        Me.CheckBoxDisableIndividualResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxDisableIndividualResults.Size = New System.Drawing.Size(200, 22)
        Me.CheckBoxDisableIndividualResults.TabIndex = 120
        Me.CheckBoxDisableIndividualResults.Text = "Disable Individual Command Display"
        Me.CheckBoxDisableIndividualResults.UseVisualStyleBackColor = False
        '
        'txtAscii20
        '
        Me.txtAscii20.AcceptsReturn = True
        Me.txtAscii20.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii20.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii20.Location = New System.Drawing.Point(472, 384)
        Me.txtAscii20.MaxLength = 0
        Me.txtAscii20.Name = "txtAscii20"
        Me.txtAscii20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii20.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii20.TabIndex = 119
        '
        'txtAscii19
        '
        Me.txtAscii19.AcceptsReturn = True
        Me.txtAscii19.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii19.Location = New System.Drawing.Point(472, 368)
        Me.txtAscii19.MaxLength = 0
        Me.txtAscii19.Name = "txtAscii19"
        Me.txtAscii19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii19.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii19.TabIndex = 118
        '
        'txtAscii18
        '
        Me.txtAscii18.AcceptsReturn = True
        Me.txtAscii18.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii18.Location = New System.Drawing.Point(472, 352)
        Me.txtAscii18.MaxLength = 0
        Me.txtAscii18.Name = "txtAscii18"
        Me.txtAscii18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii18.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii18.TabIndex = 117
        '
        'txtAscii17
        '
        Me.txtAscii17.AcceptsReturn = True
        Me.txtAscii17.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii17.Location = New System.Drawing.Point(472, 336)
        Me.txtAscii17.MaxLength = 0
        Me.txtAscii17.Name = "txtAscii17"
        Me.txtAscii17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii17.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii17.TabIndex = 116
        '
        'txtAscii16
        '
        Me.txtAscii16.AcceptsReturn = True
        Me.txtAscii16.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii16.Location = New System.Drawing.Point(472, 320)
        Me.txtAscii16.MaxLength = 0
        Me.txtAscii16.Name = "txtAscii16"
        Me.txtAscii16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii16.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii16.TabIndex = 115
        '
        'txtAscii15
        '
        Me.txtAscii15.AcceptsReturn = True
        Me.txtAscii15.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii15.Location = New System.Drawing.Point(472, 304)
        Me.txtAscii15.MaxLength = 0
        Me.txtAscii15.Name = "txtAscii15"
        Me.txtAscii15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii15.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii15.TabIndex = 114
        '
        'txtAscii14
        '
        Me.txtAscii14.AcceptsReturn = True
        Me.txtAscii14.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii14.Location = New System.Drawing.Point(472, 288)
        Me.txtAscii14.MaxLength = 0
        Me.txtAscii14.Name = "txtAscii14"
        Me.txtAscii14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii14.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii14.TabIndex = 113
        '
        'txtAscii13
        '
        Me.txtAscii13.AcceptsReturn = True
        Me.txtAscii13.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii13.Location = New System.Drawing.Point(472, 272)
        Me.txtAscii13.MaxLength = 0
        Me.txtAscii13.Name = "txtAscii13"
        Me.txtAscii13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii13.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii13.TabIndex = 112
        '
        'txtAscii12
        '
        Me.txtAscii12.AcceptsReturn = True
        Me.txtAscii12.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii12.Location = New System.Drawing.Point(472, 256)
        Me.txtAscii12.MaxLength = 0
        Me.txtAscii12.Name = "txtAscii12"
        Me.txtAscii12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii12.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii12.TabIndex = 111
        '
        'txtAscii11
        '
        Me.txtAscii11.AcceptsReturn = True
        Me.txtAscii11.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii11.Location = New System.Drawing.Point(472, 240)
        Me.txtAscii11.MaxLength = 0
        Me.txtAscii11.Name = "txtAscii11"
        Me.txtAscii11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii11.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii11.TabIndex = 110
        '
        'txtAscii10
        '
        Me.txtAscii10.AcceptsReturn = True
        Me.txtAscii10.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii10.Location = New System.Drawing.Point(472, 224)
        Me.txtAscii10.MaxLength = 0
        Me.txtAscii10.Name = "txtAscii10"
        Me.txtAscii10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii10.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii10.TabIndex = 109
        '
        'txtAscii9
        '
        Me.txtAscii9.AcceptsReturn = True
        Me.txtAscii9.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii9.Location = New System.Drawing.Point(472, 208)
        Me.txtAscii9.MaxLength = 0
        Me.txtAscii9.Name = "txtAscii9"
        Me.txtAscii9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii9.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii9.TabIndex = 108
        '
        'txtAscii8
        '
        Me.txtAscii8.AcceptsReturn = True
        Me.txtAscii8.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii8.Location = New System.Drawing.Point(472, 192)
        Me.txtAscii8.MaxLength = 0
        Me.txtAscii8.Name = "txtAscii8"
        Me.txtAscii8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii8.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii8.TabIndex = 107
        '
        'txtAscii7
        '
        Me.txtAscii7.AcceptsReturn = True
        Me.txtAscii7.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii7.Location = New System.Drawing.Point(472, 176)
        Me.txtAscii7.MaxLength = 0
        Me.txtAscii7.Name = "txtAscii7"
        Me.txtAscii7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii7.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii7.TabIndex = 106
        '
        'txtAscii6
        '
        Me.txtAscii6.AcceptsReturn = True
        Me.txtAscii6.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii6.Location = New System.Drawing.Point(472, 160)
        Me.txtAscii6.MaxLength = 0
        Me.txtAscii6.Name = "txtAscii6"
        Me.txtAscii6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii6.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii6.TabIndex = 105
        '
        'txtAscii5
        '
        Me.txtAscii5.AcceptsReturn = True
        Me.txtAscii5.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii5.Location = New System.Drawing.Point(472, 144)
        Me.txtAscii5.MaxLength = 0
        Me.txtAscii5.Name = "txtAscii5"
        Me.txtAscii5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii5.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii5.TabIndex = 104
        '
        'txtAscii4
        '
        Me.txtAscii4.AcceptsReturn = True
        Me.txtAscii4.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii4.Location = New System.Drawing.Point(472, 128)
        Me.txtAscii4.MaxLength = 0
        Me.txtAscii4.Name = "txtAscii4"
        Me.txtAscii4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii4.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii4.TabIndex = 103
        '
        'txtAscii3
        '
        Me.txtAscii3.AcceptsReturn = True
        Me.txtAscii3.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii3.Location = New System.Drawing.Point(472, 112)
        Me.txtAscii3.MaxLength = 0
        Me.txtAscii3.Name = "txtAscii3"
        Me.txtAscii3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii3.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii3.TabIndex = 102
        '
        'txtAscii2
        '
        Me.txtAscii2.AcceptsReturn = True
        Me.txtAscii2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii2.Location = New System.Drawing.Point(472, 96)
        Me.txtAscii2.MaxLength = 0
        Me.txtAscii2.Name = "txtAscii2"
        Me.txtAscii2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii2.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii2.TabIndex = 101
        '
        'txtAscii1
        '
        Me.txtAscii1.AcceptsReturn = True
        Me.txtAscii1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAscii1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAscii1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAscii1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscii1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAscii1.Location = New System.Drawing.Point(472, 80)
        Me.txtAscii1.MaxLength = 0
        Me.txtAscii1.Name = "txtAscii1"
        Me.txtAscii1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAscii1.Size = New System.Drawing.Size(300, 14)
        Me.txtAscii1.TabIndex = 100
        '
        'txtData20
        '
        Me.txtData20.AcceptsReturn = True
        Me.txtData20.BackColor = System.Drawing.SystemColors.Window
        Me.txtData20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData20.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData20.Location = New System.Drawing.Point(128, 384)
        Me.txtData20.MaxLength = 0
        Me.txtData20.Name = "txtData20"
        Me.txtData20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData20.Size = New System.Drawing.Size(344, 14)
        Me.txtData20.TabIndex = 99
        Me.txtData20.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData19
        '
        Me.txtData19.AcceptsReturn = True
        Me.txtData19.BackColor = System.Drawing.SystemColors.Window
        Me.txtData19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData19.Location = New System.Drawing.Point(128, 368)
        Me.txtData19.MaxLength = 0
        Me.txtData19.Name = "txtData19"
        Me.txtData19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData19.Size = New System.Drawing.Size(344, 14)
        Me.txtData19.TabIndex = 98
        Me.txtData19.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData18
        '
        Me.txtData18.AcceptsReturn = True
        Me.txtData18.BackColor = System.Drawing.SystemColors.Window
        Me.txtData18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData18.Location = New System.Drawing.Point(128, 352)
        Me.txtData18.MaxLength = 0
        Me.txtData18.Name = "txtData18"
        Me.txtData18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData18.Size = New System.Drawing.Size(344, 14)
        Me.txtData18.TabIndex = 97
        Me.txtData18.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData17
        '
        Me.txtData17.AcceptsReturn = True
        Me.txtData17.BackColor = System.Drawing.SystemColors.Window
        Me.txtData17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData17.Location = New System.Drawing.Point(128, 336)
        Me.txtData17.MaxLength = 0
        Me.txtData17.Name = "txtData17"
        Me.txtData17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData17.Size = New System.Drawing.Size(344, 14)
        Me.txtData17.TabIndex = 96
        Me.txtData17.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData16
        '
        Me.txtData16.AcceptsReturn = True
        Me.txtData16.BackColor = System.Drawing.SystemColors.Window
        Me.txtData16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData16.Location = New System.Drawing.Point(128, 320)
        Me.txtData16.MaxLength = 0
        Me.txtData16.Name = "txtData16"
        Me.txtData16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData16.Size = New System.Drawing.Size(344, 14)
        Me.txtData16.TabIndex = 95
        Me.txtData16.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData15
        '
        Me.txtData15.AcceptsReturn = True
        Me.txtData15.BackColor = System.Drawing.SystemColors.Window
        Me.txtData15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData15.Location = New System.Drawing.Point(128, 304)
        Me.txtData15.MaxLength = 0
        Me.txtData15.Name = "txtData15"
        Me.txtData15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData15.Size = New System.Drawing.Size(344, 14)
        Me.txtData15.TabIndex = 94
        Me.txtData15.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData14
        '
        Me.txtData14.AcceptsReturn = True
        Me.txtData14.BackColor = System.Drawing.SystemColors.Window
        Me.txtData14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData14.Location = New System.Drawing.Point(128, 288)
        Me.txtData14.MaxLength = 0
        Me.txtData14.Name = "txtData14"
        Me.txtData14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData14.Size = New System.Drawing.Size(344, 14)
        Me.txtData14.TabIndex = 93
        Me.txtData14.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData13
        '
        Me.txtData13.AcceptsReturn = True
        Me.txtData13.BackColor = System.Drawing.SystemColors.Window
        Me.txtData13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData13.Location = New System.Drawing.Point(128, 272)
        Me.txtData13.MaxLength = 0
        Me.txtData13.Name = "txtData13"
        Me.txtData13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData13.Size = New System.Drawing.Size(344, 14)
        Me.txtData13.TabIndex = 92
        Me.txtData13.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData12
        '
        Me.txtData12.AcceptsReturn = True
        Me.txtData12.BackColor = System.Drawing.SystemColors.Window
        Me.txtData12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData12.Location = New System.Drawing.Point(128, 256)
        Me.txtData12.MaxLength = 0
        Me.txtData12.Name = "txtData12"
        Me.txtData12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData12.Size = New System.Drawing.Size(344, 14)
        Me.txtData12.TabIndex = 91
        Me.txtData12.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData11
        '
        Me.txtData11.AcceptsReturn = True
        Me.txtData11.BackColor = System.Drawing.SystemColors.Window
        Me.txtData11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData11.Location = New System.Drawing.Point(128, 240)
        Me.txtData11.MaxLength = 0
        Me.txtData11.Name = "txtData11"
        Me.txtData11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData11.Size = New System.Drawing.Size(344, 14)
        Me.txtData11.TabIndex = 90
        Me.txtData11.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData10
        '
        Me.txtData10.AcceptsReturn = True
        Me.txtData10.BackColor = System.Drawing.SystemColors.Window
        Me.txtData10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData10.Location = New System.Drawing.Point(128, 224)
        Me.txtData10.MaxLength = 0
        Me.txtData10.Name = "txtData10"
        Me.txtData10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData10.Size = New System.Drawing.Size(344, 14)
        Me.txtData10.TabIndex = 89
        Me.txtData10.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData9
        '
        Me.txtData9.AcceptsReturn = True
        Me.txtData9.BackColor = System.Drawing.SystemColors.Window
        Me.txtData9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData9.Location = New System.Drawing.Point(128, 208)
        Me.txtData9.MaxLength = 0
        Me.txtData9.Name = "txtData9"
        Me.txtData9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData9.Size = New System.Drawing.Size(344, 14)
        Me.txtData9.TabIndex = 88
        Me.txtData9.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData8
        '
        Me.txtData8.AcceptsReturn = True
        Me.txtData8.BackColor = System.Drawing.SystemColors.Window
        Me.txtData8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData8.Location = New System.Drawing.Point(128, 192)
        Me.txtData8.MaxLength = 0
        Me.txtData8.Name = "txtData8"
        Me.txtData8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData8.Size = New System.Drawing.Size(344, 14)
        Me.txtData8.TabIndex = 87
        Me.txtData8.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData7
        '
        Me.txtData7.AcceptsReturn = True
        Me.txtData7.BackColor = System.Drawing.SystemColors.Window
        Me.txtData7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData7.Location = New System.Drawing.Point(128, 176)
        Me.txtData7.MaxLength = 0
        Me.txtData7.Name = "txtData7"
        Me.txtData7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData7.Size = New System.Drawing.Size(344, 14)
        Me.txtData7.TabIndex = 86
        Me.txtData7.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData6
        '
        Me.txtData6.AcceptsReturn = True
        Me.txtData6.BackColor = System.Drawing.SystemColors.Window
        Me.txtData6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData6.Location = New System.Drawing.Point(128, 160)
        Me.txtData6.MaxLength = 0
        Me.txtData6.Name = "txtData6"
        Me.txtData6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData6.Size = New System.Drawing.Size(344, 14)
        Me.txtData6.TabIndex = 85
        Me.txtData6.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData5
        '
        Me.txtData5.AcceptsReturn = True
        Me.txtData5.BackColor = System.Drawing.SystemColors.Window
        Me.txtData5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData5.Location = New System.Drawing.Point(128, 144)
        Me.txtData5.MaxLength = 0
        Me.txtData5.Name = "txtData5"
        Me.txtData5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData5.Size = New System.Drawing.Size(344, 14)
        Me.txtData5.TabIndex = 84
        Me.txtData5.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData4
        '
        Me.txtData4.AcceptsReturn = True
        Me.txtData4.BackColor = System.Drawing.SystemColors.Window
        Me.txtData4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData4.Location = New System.Drawing.Point(128, 128)
        Me.txtData4.MaxLength = 0
        Me.txtData4.Name = "txtData4"
        Me.txtData4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData4.Size = New System.Drawing.Size(344, 14)
        Me.txtData4.TabIndex = 83
        Me.txtData4.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData3
        '
        Me.txtData3.AcceptsReturn = True
        Me.txtData3.BackColor = System.Drawing.SystemColors.Window
        Me.txtData3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData3.Location = New System.Drawing.Point(128, 112)
        Me.txtData3.MaxLength = 0
        Me.txtData3.Name = "txtData3"
        Me.txtData3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData3.Size = New System.Drawing.Size(344, 14)
        Me.txtData3.TabIndex = 82
        Me.txtData3.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData2
        '
        Me.txtData2.AcceptsReturn = True
        Me.txtData2.BackColor = System.Drawing.SystemColors.Window
        Me.txtData2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData2.Location = New System.Drawing.Point(128, 96)
        Me.txtData2.MaxLength = 0
        Me.txtData2.Name = "txtData2"
        Me.txtData2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData2.Size = New System.Drawing.Size(344, 14)
        Me.txtData2.TabIndex = 81
        Me.txtData2.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtData1
        '
        Me.txtData1.AcceptsReturn = True
        Me.txtData1.BackColor = System.Drawing.SystemColors.Window
        Me.txtData1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtData1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtData1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtData1.Location = New System.Drawing.Point(128, 80)
        Me.txtData1.MaxLength = 0
        Me.txtData1.Name = "txtData1"
        Me.txtData1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtData1.Size = New System.Drawing.Size(344, 14)
        Me.txtData1.TabIndex = 80
        Me.txtData1.Text = "FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF FF"
        Me.txtData1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress20
        '
        Me.txtAddress20.AcceptsReturn = True
        Me.txtAddress20.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress20.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress20.Location = New System.Drawing.Point(56, 384)
        Me.txtAddress20.MaxLength = 8
        Me.txtAddress20.Name = "txtAddress20"
        Me.txtAddress20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress20.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress20.TabIndex = 79
        Me.txtAddress20.Text = "030002D0"
        Me.txtAddress20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress19
        '
        Me.txtAddress19.AcceptsReturn = True
        Me.txtAddress19.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress19.Location = New System.Drawing.Point(56, 368)
        Me.txtAddress19.MaxLength = 8
        Me.txtAddress19.Name = "txtAddress19"
        Me.txtAddress19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress19.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress19.TabIndex = 78
        Me.txtAddress19.Text = "030002C0"
        Me.txtAddress19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress18
        '
        Me.txtAddress18.AcceptsReturn = True
        Me.txtAddress18.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress18.Location = New System.Drawing.Point(56, 352)
        Me.txtAddress18.MaxLength = 8
        Me.txtAddress18.Name = "txtAddress18"
        Me.txtAddress18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress18.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress18.TabIndex = 77
        Me.txtAddress18.Text = "030002B0"
        Me.txtAddress18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress17
        '
        Me.txtAddress17.AcceptsReturn = True
        Me.txtAddress17.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress17.Location = New System.Drawing.Point(56, 336)
        Me.txtAddress17.MaxLength = 8
        Me.txtAddress17.Name = "txtAddress17"
        Me.txtAddress17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress17.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress17.TabIndex = 76
        Me.txtAddress17.Text = "030002A0"
        Me.txtAddress17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress16
        '
        Me.txtAddress16.AcceptsReturn = True
        Me.txtAddress16.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress16.Location = New System.Drawing.Point(56, 320)
        Me.txtAddress16.MaxLength = 8
        Me.txtAddress16.Name = "txtAddress16"
        Me.txtAddress16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress16.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress16.TabIndex = 75
        Me.txtAddress16.Text = "03000290"
        Me.txtAddress16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress15
        '
        Me.txtAddress15.AcceptsReturn = True
        Me.txtAddress15.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress15.Location = New System.Drawing.Point(56, 304)
        Me.txtAddress15.MaxLength = 8
        Me.txtAddress15.Name = "txtAddress15"
        Me.txtAddress15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress15.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress15.TabIndex = 74
        Me.txtAddress15.Text = "03000280"
        Me.txtAddress15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress14
        '
        Me.txtAddress14.AcceptsReturn = True
        Me.txtAddress14.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress14.Location = New System.Drawing.Point(56, 288)
        Me.txtAddress14.MaxLength = 8
        Me.txtAddress14.Name = "txtAddress14"
        Me.txtAddress14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress14.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress14.TabIndex = 73
        Me.txtAddress14.Text = "03000270"
        Me.txtAddress14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress13
        '
        Me.txtAddress13.AcceptsReturn = True
        Me.txtAddress13.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress13.Location = New System.Drawing.Point(56, 272)
        Me.txtAddress13.MaxLength = 8
        Me.txtAddress13.Name = "txtAddress13"
        Me.txtAddress13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress13.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress13.TabIndex = 72
        Me.txtAddress13.Text = "03000260"
        Me.txtAddress13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress12
        '
        Me.txtAddress12.AcceptsReturn = True
        Me.txtAddress12.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress12.Location = New System.Drawing.Point(56, 256)
        Me.txtAddress12.MaxLength = 8
        Me.txtAddress12.Name = "txtAddress12"
        Me.txtAddress12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress12.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress12.TabIndex = 71
        Me.txtAddress12.Text = "03000250"
        Me.txtAddress12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress11
        '
        Me.txtAddress11.AcceptsReturn = True
        Me.txtAddress11.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress11.Location = New System.Drawing.Point(56, 240)
        Me.txtAddress11.MaxLength = 8
        Me.txtAddress11.Name = "txtAddress11"
        Me.txtAddress11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress11.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress11.TabIndex = 70
        Me.txtAddress11.Text = "03000240"
        Me.txtAddress11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress10
        '
        Me.txtAddress10.AcceptsReturn = True
        Me.txtAddress10.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress10.Location = New System.Drawing.Point(56, 224)
        Me.txtAddress10.MaxLength = 8
        Me.txtAddress10.Name = "txtAddress10"
        Me.txtAddress10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress10.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress10.TabIndex = 69
        Me.txtAddress10.Text = "03000230"
        Me.txtAddress10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress9
        '
        Me.txtAddress9.AcceptsReturn = True
        Me.txtAddress9.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress9.Location = New System.Drawing.Point(56, 208)
        Me.txtAddress9.MaxLength = 8
        Me.txtAddress9.Name = "txtAddress9"
        Me.txtAddress9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress9.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress9.TabIndex = 68
        Me.txtAddress9.Text = "03000220"
        Me.txtAddress9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress8
        '
        Me.txtAddress8.AcceptsReturn = True
        Me.txtAddress8.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress8.Location = New System.Drawing.Point(56, 192)
        Me.txtAddress8.MaxLength = 8
        Me.txtAddress8.Name = "txtAddress8"
        Me.txtAddress8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress8.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress8.TabIndex = 67
        Me.txtAddress8.Text = "03000210"
        Me.txtAddress8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress7
        '
        Me.txtAddress7.AcceptsReturn = True
        Me.txtAddress7.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress7.Location = New System.Drawing.Point(56, 176)
        Me.txtAddress7.MaxLength = 8
        Me.txtAddress7.Name = "txtAddress7"
        Me.txtAddress7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress7.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress7.TabIndex = 66
        Me.txtAddress7.Text = "03000200"
        Me.txtAddress7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress6
        '
        Me.txtAddress6.AcceptsReturn = True
        Me.txtAddress6.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress6.Location = New System.Drawing.Point(56, 160)
        Me.txtAddress6.MaxLength = 8
        Me.txtAddress6.Name = "txtAddress6"
        Me.txtAddress6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress6.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress6.TabIndex = 65
        Me.txtAddress6.Text = "030001F0"
        Me.txtAddress6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress5
        '
        Me.txtAddress5.AcceptsReturn = True
        Me.txtAddress5.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress5.Location = New System.Drawing.Point(56, 144)
        Me.txtAddress5.MaxLength = 8
        Me.txtAddress5.Name = "txtAddress5"
        Me.txtAddress5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress5.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress5.TabIndex = 64
        Me.txtAddress5.Text = "030001E0"
        Me.txtAddress5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress4
        '
        Me.txtAddress4.AcceptsReturn = True
        Me.txtAddress4.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress4.Location = New System.Drawing.Point(56, 128)
        Me.txtAddress4.MaxLength = 8
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress4.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress4.TabIndex = 63
        Me.txtAddress4.Text = "030001D0"
        Me.txtAddress4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress3
        '
        Me.txtAddress3.AcceptsReturn = True
        Me.txtAddress3.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress3.Location = New System.Drawing.Point(56, 112)
        Me.txtAddress3.MaxLength = 8
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress3.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress3.TabIndex = 62
        Me.txtAddress3.Text = "030001C0"
        Me.txtAddress3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddress2
        '
        Me.txtAddress2.AcceptsReturn = True
        Me.txtAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress2.Location = New System.Drawing.Point(56, 96)
        Me.txtAddress2.MaxLength = 8
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress2.Size = New System.Drawing.Size(72, 14)
        Me.txtAddress2.TabIndex = 61
        Me.txtAddress2.Text = "030001B0"
        Me.txtAddress2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdMemoryViewerPollOff
        '
        Me.cmdMemoryViewerPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemoryViewerPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemoryViewerPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoryViewerPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemoryViewerPollOff.Location = New System.Drawing.Point(128, 16)
        Me.cmdMemoryViewerPollOff.Name = "cmdMemoryViewerPollOff"
        Me.cmdMemoryViewerPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemoryViewerPollOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdMemoryViewerPollOff.TabIndex = 51
        Me.cmdMemoryViewerPollOff.Text = "Poll OFF"
        Me.cmdMemoryViewerPollOff.UseVisualStyleBackColor = False
        '
        'cmdMemoryViewerPollOn
        '
        Me.cmdMemoryViewerPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemoryViewerPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemoryViewerPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoryViewerPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemoryViewerPollOn.Location = New System.Drawing.Point(72, 16)
        Me.cmdMemoryViewerPollOn.Name = "cmdMemoryViewerPollOn"
        Me.cmdMemoryViewerPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemoryViewerPollOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdMemoryViewerPollOn.TabIndex = 53
        Me.cmdMemoryViewerPollOn.Text = "Poll ON"
        Me.cmdMemoryViewerPollOn.UseVisualStyleBackColor = False
        '
        'cmdMemoryViewer
        '
        Me.cmdMemoryViewer.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMemoryViewer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMemoryViewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoryViewer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMemoryViewer.Location = New System.Drawing.Point(32, 16)
        Me.cmdMemoryViewer.Name = "cmdMemoryViewer"
        Me.cmdMemoryViewer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMemoryViewer.Size = New System.Drawing.Size(41, 19)
        Me.cmdMemoryViewer.TabIndex = 56
        Me.cmdMemoryViewer.Text = "Get"
        Me.cmdMemoryViewer.UseVisualStyleBackColor = False
        '
        'txtMemoryViewerPolling
        '
        Me.txtMemoryViewerPolling.AcceptsReturn = True
        Me.txtMemoryViewerPolling.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemoryViewerPolling.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemoryViewerPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemoryViewerPolling.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemoryViewerPolling.Location = New System.Drawing.Point(352, 16)
        Me.txtMemoryViewerPolling.MaxLength = 0
        Me.txtMemoryViewerPolling.Name = "txtMemoryViewerPolling"
        Me.txtMemoryViewerPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemoryViewerPolling.Size = New System.Drawing.Size(25, 20)
        Me.txtMemoryViewerPolling.TabIndex = 52
        Me.txtMemoryViewerPolling.Text = "1"
        Me.txtMemoryViewerPolling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMemoryViewerPolling
        '
        Me.lblMemoryViewerPolling.BackColor = System.Drawing.SystemColors.Control
        Me.lblMemoryViewerPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMemoryViewerPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemoryViewerPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMemoryViewerPolling.Location = New System.Drawing.Point(208, 16)
        Me.lblMemoryViewerPolling.Name = "lblMemoryViewerPolling"
        Me.lblMemoryViewerPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMemoryViewerPolling.Size = New System.Drawing.Size(137, 17)
        Me.lblMemoryViewerPolling.TabIndex = 57
        Me.lblMemoryViewerPolling.Text = "Sec. Between polling loops:"
        Me.lblMemoryViewerPolling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBoxSavePoll5
        '
        Me.CheckBoxSavePoll5.Location = New System.Drawing.Point(24, 144)
        Me.CheckBoxSavePoll5.Name = "CheckBoxSavePoll5"
        Me.CheckBoxSavePoll5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxSavePoll5.TabIndex = 127
        '
        'CheckBoxByteSwap
        '
        Me.CheckBoxByteSwap.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxByteSwap.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxByteSwap.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxByteSwap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxByteSwap.Location = New System.Drawing.Point(208, 59)
        Me.CheckBoxByteSwap.Name = "CheckBoxByteSwap"
        Me.CheckBoxByteSwap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxByteSwap.Size = New System.Drawing.Size(200, 18)
        Me.CheckBoxByteSwap.TabIndex = 144
        Me.CheckBoxByteSwap.Text = "Byte Swap every Word"
        Me.CheckBoxByteSwap.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_Diag3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 476)
        Me.Controls.Add(Me.frmMemoryViewer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_Diag3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_Diag3"
        Me.frmMemoryViewer.ResumeLayout(False)
        Me.frmMemoryViewer.PerformLayout()
        Me.ResumeLayout(False)

	End Sub

#End Region

End Class
