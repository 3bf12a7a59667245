<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormP2KCommandCalc
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents chkcopydatawhendone As System.Windows.Forms.CheckBox
	Public WithEvents optUSB As System.Windows.Forms.RadioButton
	Public WithEvents OptSerial As System.Windows.Forms.RadioButton
	Public WithEvents cmdCalculate As System.Windows.Forms.Button
	Public WithEvents txtDataString As System.Windows.Forms.TextBox
	Public WithEvents txtCheckSum As System.Windows.Forms.TextBox
	Public WithEvents txtOpCode As System.Windows.Forms.TextBox
	Public WithEvents lblDataString As System.Windows.Forms.Label
	Public WithEvents lblChecksum As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents lblOpCode As System.Windows.Forms.Label
	Public WithEvents TextBoxLargeStringEntry As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents RichTextBoxHeaderParsing As System.Windows.Forms.RichTextBox
	Friend WithEvents ButtonDecodeTestCommandHeader As System.Windows.Forms.Button
	Friend WithEvents TextBoxTestCommandHeaderInput As System.Windows.Forms.TextBox
	Friend WithEvents LabelTestCommandHeaderInput As System.Windows.Forms.Label
	Friend WithEvents lblDataTextBox As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormP2KCommandCalc))
		Me.chkcopydatawhendone = New System.Windows.Forms.CheckBox
		Me.optUSB = New System.Windows.Forms.RadioButton
		Me.OptSerial = New System.Windows.Forms.RadioButton
		Me.cmdCalculate = New System.Windows.Forms.Button
		Me.txtDataString = New System.Windows.Forms.TextBox
		Me.txtCheckSum = New System.Windows.Forms.TextBox
		Me.txtOpCode = New System.Windows.Forms.TextBox
		Me.lblDataString = New System.Windows.Forms.Label
		Me.lblChecksum = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.lblOpCode = New System.Windows.Forms.Label
		Me.TextBoxLargeStringEntry = New System.Windows.Forms.TextBox
		Me.lblDataTextBox = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.RichTextBoxHeaderParsing = New System.Windows.Forms.RichTextBox
		Me.ButtonDecodeTestCommandHeader = New System.Windows.Forms.Button
		Me.TextBoxTestCommandHeaderInput = New System.Windows.Forms.TextBox
		Me.LabelTestCommandHeaderInput = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'chkcopydatawhendone
		'
		Me.chkcopydatawhendone.BackColor = System.Drawing.SystemColors.Control
		Me.chkcopydatawhendone.Checked = True
		Me.chkcopydatawhendone.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkcopydatawhendone.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkcopydatawhendone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkcopydatawhendone.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkcopydatawhendone.Location = New System.Drawing.Point(24, 98)
		Me.chkcopydatawhendone.Name = "chkcopydatawhendone"
		Me.chkcopydatawhendone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkcopydatawhendone.Size = New System.Drawing.Size(438, 57)
		Me.chkcopydatawhendone.TabIndex = 15
		Me.chkcopydatawhendone.Text = resources.GetString("chkcopydatawhendone.Text")
		Me.chkcopydatawhendone.UseVisualStyleBackColor = False
		'
		'optUSB
		'
		Me.optUSB.BackColor = System.Drawing.SystemColors.Control
		Me.optUSB.Cursor = System.Windows.Forms.Cursors.Default
		Me.optUSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optUSB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optUSB.Location = New System.Drawing.Point(168, 188)
		Me.optUSB.Name = "optUSB"
		Me.optUSB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optUSB.Size = New System.Drawing.Size(97, 17)
		Me.optUSB.TabIndex = 14
		Me.optUSB.TabStop = True
		Me.optUSB.Text = "USB Format"
		Me.optUSB.UseVisualStyleBackColor = False
		'
		'OptSerial
		'
		Me.OptSerial.BackColor = System.Drawing.SystemColors.Control
		Me.OptSerial.Checked = True
		Me.OptSerial.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptSerial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptSerial.Location = New System.Drawing.Point(168, 172)
		Me.OptSerial.Name = "OptSerial"
		Me.OptSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptSerial.Size = New System.Drawing.Size(97, 17)
		Me.OptSerial.TabIndex = 13
		Me.OptSerial.TabStop = True
		Me.OptSerial.Text = "RS232 Format"
		Me.OptSerial.UseVisualStyleBackColor = False
		'
		'cmdCalculate
		'
		Me.cmdCalculate.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCalculate.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCalculate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalculate.Location = New System.Drawing.Point(168, 211)
		Me.cmdCalculate.Name = "cmdCalculate"
		Me.cmdCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCalculate.Size = New System.Drawing.Size(89, 25)
		Me.cmdCalculate.TabIndex = 11
		Me.cmdCalculate.Text = "Calculate"
		Me.cmdCalculate.UseVisualStyleBackColor = False
		'
		'txtDataString
		'
		Me.txtDataString.AcceptsReturn = True
		Me.txtDataString.BackColor = System.Drawing.SystemColors.Window
		Me.txtDataString.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDataString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDataString.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDataString.Location = New System.Drawing.Point(117, 277)
		Me.txtDataString.MaxLength = 0
		Me.txtDataString.Multiline = True
		Me.txtDataString.Name = "txtDataString"
		Me.txtDataString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDataString.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.txtDataString.Size = New System.Drawing.Size(345, 35)
		Me.txtDataString.TabIndex = 9
		Me.txtDataString.WordWrap = False
		'
		'txtCheckSum
		'
		Me.txtCheckSum.AcceptsReturn = True
		Me.txtCheckSum.BackColor = System.Drawing.SystemColors.Window
		Me.txtCheckSum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCheckSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCheckSum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCheckSum.Location = New System.Drawing.Point(117, 253)
		Me.txtCheckSum.MaxLength = 0
		Me.txtCheckSum.Name = "txtCheckSum"
		Me.txtCheckSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCheckSum.Size = New System.Drawing.Size(49, 20)
		Me.txtCheckSum.TabIndex = 7
		'
		'txtOpCode
		'
		Me.txtOpCode.AcceptsReturn = True
		Me.txtOpCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtOpCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOpCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOpCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOpCode.Location = New System.Drawing.Point(160, 8)
		Me.txtOpCode.MaxLength = 3
		Me.txtOpCode.Name = "txtOpCode"
		Me.txtOpCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOpCode.Size = New System.Drawing.Size(33, 20)
		Me.txtOpCode.TabIndex = 0
		Me.txtOpCode.Text = "0000"
		Me.txtOpCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblDataString
		'
		Me.lblDataString.BackColor = System.Drawing.SystemColors.Control
		Me.lblDataString.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDataString.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDataString.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataString.Location = New System.Drawing.Point(5, 277)
		Me.lblDataString.Name = "lblDataString"
		Me.lblDataString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDataString.Size = New System.Drawing.Size(105, 30)
		Me.lblDataString.TabIndex = 10
		Me.lblDataString.Text = "Complete Data String:"
		Me.lblDataString.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblChecksum
		'
		Me.lblChecksum.BackColor = System.Drawing.SystemColors.Control
		Me.lblChecksum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblChecksum.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblChecksum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChecksum.Location = New System.Drawing.Point(37, 253)
		Me.lblChecksum.Name = "lblChecksum"
		Me.lblChecksum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblChecksum.Size = New System.Drawing.Size(73, 17)
		Me.lblChecksum.TabIndex = 8
		Me.lblChecksum.Text = "Checksum:"
		Me.lblChecksum.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(5, 245)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(459, 1)
		Me.Line2.TabIndex = 16
		'
		'lblOpCode
		'
		Me.lblOpCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblOpCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOpCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOpCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOpCode.Location = New System.Drawing.Point(72, 11)
		Me.lblOpCode.Name = "lblOpCode"
		Me.lblOpCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOpCode.Size = New System.Drawing.Size(81, 17)
		Me.lblOpCode.TabIndex = 1
		Me.lblOpCode.Text = "Enter OpCode:"
		Me.lblOpCode.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBoxLargeStringEntry
		'
		Me.TextBoxLargeStringEntry.AcceptsReturn = True
		Me.TextBoxLargeStringEntry.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxLargeStringEntry.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxLargeStringEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxLargeStringEntry.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxLargeStringEntry.Location = New System.Drawing.Point(160, 46)
		Me.TextBoxLargeStringEntry.MaxLength = 0
		Me.TextBoxLargeStringEntry.Multiline = True
		Me.TextBoxLargeStringEntry.Name = "TextBoxLargeStringEntry"
		Me.TextBoxLargeStringEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxLargeStringEntry.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.TextBoxLargeStringEntry.Size = New System.Drawing.Size(302, 35)
		Me.TextBoxLargeStringEntry.TabIndex = 19
		Me.TextBoxLargeStringEntry.WordWrap = False
		'
		'lblDataTextBox
		'
		Me.lblDataTextBox.Location = New System.Drawing.Point(36, 49)
		Me.lblDataTextBox.Name = "lblDataTextBox"
		Me.lblDataTextBox.Size = New System.Drawing.Size(117, 16)
		Me.lblDataTextBox.TabIndex = 20
		Me.lblDataTextBox.Text = "Test Command Data:"
		Me.lblDataTextBox.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(5, 328)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(459, 1)
		Me.Label1.TabIndex = 21
		'
		'RichTextBoxHeaderParsing
		'
		Me.RichTextBoxHeaderParsing.Location = New System.Drawing.Point(8, 382)
		Me.RichTextBoxHeaderParsing.Name = "RichTextBoxHeaderParsing"
		Me.RichTextBoxHeaderParsing.Size = New System.Drawing.Size(454, 96)
		Me.RichTextBoxHeaderParsing.TabIndex = 22
		Me.RichTextBoxHeaderParsing.Text = ""
		'
		'ButtonDecodeTestCommandHeader
		'
		Me.ButtonDecodeTestCommandHeader.Location = New System.Drawing.Point(281, 353)
		Me.ButtonDecodeTestCommandHeader.Name = "ButtonDecodeTestCommandHeader"
		Me.ButtonDecodeTestCommandHeader.Size = New System.Drawing.Size(181, 23)
		Me.ButtonDecodeTestCommandHeader.TabIndex = 23
		Me.ButtonDecodeTestCommandHeader.Text = "Decode Test Command Header"
		Me.ButtonDecodeTestCommandHeader.UseVisualStyleBackColor = True
		'
		'TextBoxTestCommandHeaderInput
		'
		Me.TextBoxTestCommandHeaderInput.Location = New System.Drawing.Point(13, 353)
		Me.TextBoxTestCommandHeaderInput.Name = "TextBoxTestCommandHeaderInput"
		Me.TextBoxTestCommandHeaderInput.Size = New System.Drawing.Size(249, 20)
		Me.TextBoxTestCommandHeaderInput.TabIndex = 24
		'
		'LabelTestCommandHeaderInput
		'
		Me.LabelTestCommandHeaderInput.AutoSize = True
		Me.LabelTestCommandHeaderInput.Location = New System.Drawing.Point(12, 336)
		Me.LabelTestCommandHeaderInput.Name = "LabelTestCommandHeaderInput"
		Me.LabelTestCommandHeaderInput.Size = New System.Drawing.Size(143, 13)
		Me.LabelTestCommandHeaderInput.TabIndex = 25
		Me.LabelTestCommandHeaderInput.Text = "Test Command Header Input"
		'
		'FormP2KCommandCalc
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(474, 484)
		Me.Controls.Add(Me.LabelTestCommandHeaderInput)
		Me.Controls.Add(Me.TextBoxTestCommandHeaderInput)
		Me.Controls.Add(Me.ButtonDecodeTestCommandHeader)
		Me.Controls.Add(Me.RichTextBoxHeaderParsing)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblDataTextBox)
		Me.Controls.Add(Me.TextBoxLargeStringEntry)
		Me.Controls.Add(Me.chkcopydatawhendone)
		Me.Controls.Add(Me.optUSB)
		Me.Controls.Add(Me.OptSerial)
		Me.Controls.Add(Me.cmdCalculate)
		Me.Controls.Add(Me.txtDataString)
		Me.Controls.Add(Me.txtCheckSum)
		Me.Controls.Add(Me.txtOpCode)
		Me.Controls.Add(Me.lblDataString)
		Me.Controls.Add(Me.lblChecksum)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.lblOpCode)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FormP2KCommandCalc"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Command Calculator"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
