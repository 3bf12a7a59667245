Partial Class FormCustomButtonsEntry
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents cmdClear As System.Windows.Forms.Button
	Public WithEvents optScriptQC As System.Windows.Forms.RadioButton
	Public WithEvents optScriptP2K As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdSet As System.Windows.Forms.Button
	Public WithEvents txtCustomButtonName As System.Windows.Forms.TextBox
	Public WithEvents cmdBrowse As System.Windows.Forms.Button
	Public WithEvents txtButtonScript As System.Windows.Forms.TextBox
    Public WithEvents lblTypeCaption As System.Windows.Forms.Label
    Public WithEvents lblBrowse As System.Windows.Forms.Label
    Public WithEvents lblSelectButton As System.Windows.Forms.Label
	Public WithEvents optCustomButton24 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton23 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton22 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton21 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton20 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton19 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton18 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton17 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton16 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton15 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton14 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton13 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton12 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton11 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton10 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton9 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton8 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton7 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton6 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton5 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton4 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton3 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton2 As System.Windows.Forms.RadioButton
	Public WithEvents optCustomButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents frmButtonColor As System.Windows.Forms.GroupBox
	Friend WithEvents optDefault As System.Windows.Forms.RadioButton
	Friend WithEvents optBlue As System.Windows.Forms.RadioButton
	Friend WithEvents optGreen As System.Windows.Forms.RadioButton
	Friend WithEvents optRed As System.Windows.Forms.RadioButton
	Friend WithEvents optYellow As System.Windows.Forms.RadioButton
	Friend WithEvents optCyan As System.Windows.Forms.RadioButton
	Friend WithEvents optPurple As System.Windows.Forms.RadioButton
	Friend WithEvents optOrange As System.Windows.Forms.RadioButton
    Public WithEvents cmdClearAll As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.optCustomButton24 = New System.Windows.Forms.RadioButton
        Me.optCustomButton23 = New System.Windows.Forms.RadioButton
        Me.optCustomButton22 = New System.Windows.Forms.RadioButton
        Me.optCustomButton21 = New System.Windows.Forms.RadioButton
        Me.cmdClear = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optScriptQC = New System.Windows.Forms.RadioButton
        Me.optScriptP2K = New System.Windows.Forms.RadioButton
        Me.cmdSet = New System.Windows.Forms.Button
        Me.txtCustomButtonName = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.txtButtonScript = New System.Windows.Forms.TextBox
        Me.optCustomButton20 = New System.Windows.Forms.RadioButton
        Me.optCustomButton19 = New System.Windows.Forms.RadioButton
        Me.optCustomButton18 = New System.Windows.Forms.RadioButton
        Me.optCustomButton17 = New System.Windows.Forms.RadioButton
        Me.optCustomButton16 = New System.Windows.Forms.RadioButton
        Me.optCustomButton15 = New System.Windows.Forms.RadioButton
        Me.optCustomButton14 = New System.Windows.Forms.RadioButton
        Me.optCustomButton13 = New System.Windows.Forms.RadioButton
        Me.optCustomButton12 = New System.Windows.Forms.RadioButton
        Me.optCustomButton11 = New System.Windows.Forms.RadioButton
        Me.optCustomButton10 = New System.Windows.Forms.RadioButton
        Me.optCustomButton9 = New System.Windows.Forms.RadioButton
        Me.optCustomButton8 = New System.Windows.Forms.RadioButton
        Me.optCustomButton7 = New System.Windows.Forms.RadioButton
        Me.optCustomButton6 = New System.Windows.Forms.RadioButton
        Me.optCustomButton5 = New System.Windows.Forms.RadioButton
        Me.optCustomButton4 = New System.Windows.Forms.RadioButton
        Me.optCustomButton3 = New System.Windows.Forms.RadioButton
        Me.optCustomButton2 = New System.Windows.Forms.RadioButton
        Me.optCustomButton1 = New System.Windows.Forms.RadioButton
        Me.lblTypeCaption = New System.Windows.Forms.Label
        Me.lblBrowse = New System.Windows.Forms.Label
        Me.lblSelectButton = New System.Windows.Forms.Label
        Me.frmButtonColor = New System.Windows.Forms.GroupBox
        Me.optOrange = New System.Windows.Forms.RadioButton
        Me.optPurple = New System.Windows.Forms.RadioButton
        Me.optCyan = New System.Windows.Forms.RadioButton
        Me.optYellow = New System.Windows.Forms.RadioButton
        Me.optRed = New System.Windows.Forms.RadioButton
        Me.optGreen = New System.Windows.Forms.RadioButton
        Me.optBlue = New System.Windows.Forms.RadioButton
        Me.optDefault = New System.Windows.Forms.RadioButton
        Me.cmdClearAll = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.frmButtonColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'optCustomButton24
        '
        Me.optCustomButton24.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton24.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton24.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton24.Location = New System.Drawing.Point(10, 515)
        Me.optCustomButton24.Name = "optCustomButton24"
        Me.optCustomButton24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton24.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton24.TabIndex = 35
        Me.optCustomButton24.TabStop = True
        Me.optCustomButton24.Text = "Blank"
        Me.optCustomButton24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton24.UseVisualStyleBackColor = False
        '
        'optCustomButton23
        '
        Me.optCustomButton23.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton23.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton23.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton23.Location = New System.Drawing.Point(10, 494)
        Me.optCustomButton23.Name = "optCustomButton23"
        Me.optCustomButton23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton23.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton23.TabIndex = 34
        Me.optCustomButton23.TabStop = True
        Me.optCustomButton23.Text = "Blank"
        Me.optCustomButton23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton23.UseVisualStyleBackColor = False
        '
        'optCustomButton22
        '
        Me.optCustomButton22.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton22.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton22.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton22.Location = New System.Drawing.Point(10, 473)
        Me.optCustomButton22.Name = "optCustomButton22"
        Me.optCustomButton22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton22.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton22.TabIndex = 33
        Me.optCustomButton22.TabStop = True
        Me.optCustomButton22.Text = "Blank"
        Me.optCustomButton22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton22.UseVisualStyleBackColor = False
        '
        'optCustomButton21
        '
        Me.optCustomButton21.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton21.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton21.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton21.Location = New System.Drawing.Point(10, 452)
        Me.optCustomButton21.Name = "optCustomButton21"
        Me.optCustomButton21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton21.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton21.TabIndex = 32
        Me.optCustomButton21.TabStop = True
        Me.optCustomButton21.Text = "Blank"
        Me.optCustomButton21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton21.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(184, 296)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(57, 27)
        Me.cmdClear.TabIndex = 31
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.optScriptQC)
        Me.Frame1.Controls.Add(Me.optScriptP2K)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(128, 216)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 57)
        Me.Frame1.TabIndex = 27
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Select Script Type"
        '
        'optScriptQC
        '
        Me.optScriptQC.BackColor = System.Drawing.SystemColors.Control
        Me.optScriptQC.Cursor = System.Windows.Forms.Cursors.Default
        Me.optScriptQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optScriptQC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optScriptQC.Location = New System.Drawing.Point(5, 35)
        Me.optScriptQC.Name = "optScriptQC"
        Me.optScriptQC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optScriptQC.Size = New System.Drawing.Size(148, 17)
        Me.optScriptQC.TabIndex = 29
        Me.optScriptQC.TabStop = True
        Me.optScriptQC.Text = "Qualcomm Commands"
        Me.optScriptQC.UseVisualStyleBackColor = False
        '
        'optScriptP2K
        '
        Me.optScriptP2K.BackColor = System.Drawing.SystemColors.Control
        Me.optScriptP2K.Checked = True
        Me.optScriptP2K.Cursor = System.Windows.Forms.Cursors.Default
        Me.optScriptP2K.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optScriptP2K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optScriptP2K.Location = New System.Drawing.Point(5, 16)
        Me.optScriptP2K.Name = "optScriptP2K"
        Me.optScriptP2K.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optScriptP2K.Size = New System.Drawing.Size(148, 17)
        Me.optScriptP2K.TabIndex = 28
        Me.optScriptP2K.TabStop = True
        Me.optScriptP2K.Text = "Motorola P2K Commands"
        Me.optScriptP2K.UseVisualStyleBackColor = False
        '
        'cmdSet
        '
        Me.cmdSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSet.Location = New System.Drawing.Point(120, 296)
        Me.cmdSet.Name = "cmdSet"
        Me.cmdSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSet.Size = New System.Drawing.Size(57, 27)
        Me.cmdSet.TabIndex = 26
        Me.cmdSet.Text = "Set"
        Me.cmdSet.UseVisualStyleBackColor = False
        '
        'txtCustomButtonName
        '
        Me.txtCustomButtonName.AcceptsReturn = True
        Me.txtCustomButtonName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustomButtonName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomButtonName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomButtonName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCustomButtonName.Location = New System.Drawing.Point(168, 176)
        Me.txtCustomButtonName.MaxLength = 0
        Me.txtCustomButtonName.Name = "txtCustomButtonName"
        Me.txtCustomButtonName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomButtonName.Size = New System.Drawing.Size(87, 20)
        Me.txtCustomButtonName.TabIndex = 25
        '
        'cmdBrowse
        '
        Me.cmdBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowse.Location = New System.Drawing.Point(264, 80)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowse.Size = New System.Drawing.Size(57, 19)
        Me.cmdBrowse.TabIndex = 22
        Me.cmdBrowse.Text = "Browse"
        Me.cmdBrowse.UseVisualStyleBackColor = False
        '
        'txtButtonScript
        '
        Me.txtButtonScript.AcceptsReturn = True
        Me.txtButtonScript.BackColor = System.Drawing.SystemColors.Window
        Me.txtButtonScript.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtButtonScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtButtonScript.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtButtonScript.Location = New System.Drawing.Point(112, 80)
        Me.txtButtonScript.MaxLength = 0
        Me.txtButtonScript.Multiline = True
        Me.txtButtonScript.Name = "txtButtonScript"
        Me.txtButtonScript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtButtonScript.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtButtonScript.Size = New System.Drawing.Size(145, 37)
        Me.txtButtonScript.TabIndex = 21
        Me.txtButtonScript.WordWrap = False
        '
        'optCustomButton20
        '
        Me.optCustomButton20.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton20.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton20.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton20.Location = New System.Drawing.Point(10, 431)
        Me.optCustomButton20.Name = "optCustomButton20"
        Me.optCustomButton20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton20.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton20.TabIndex = 19
        Me.optCustomButton20.TabStop = True
        Me.optCustomButton20.Text = "Blank"
        Me.optCustomButton20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton20.UseVisualStyleBackColor = False
        '
        'optCustomButton19
        '
        Me.optCustomButton19.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton19.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton19.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton19.Location = New System.Drawing.Point(10, 410)
        Me.optCustomButton19.Name = "optCustomButton19"
        Me.optCustomButton19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton19.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton19.TabIndex = 18
        Me.optCustomButton19.TabStop = True
        Me.optCustomButton19.Text = "Blank"
        Me.optCustomButton19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton19.UseVisualStyleBackColor = False
        '
        'optCustomButton18
        '
        Me.optCustomButton18.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton18.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton18.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton18.Location = New System.Drawing.Point(10, 389)
        Me.optCustomButton18.Name = "optCustomButton18"
        Me.optCustomButton18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton18.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton18.TabIndex = 17
        Me.optCustomButton18.TabStop = True
        Me.optCustomButton18.Text = "Blank"
        Me.optCustomButton18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton18.UseVisualStyleBackColor = False
        '
        'optCustomButton17
        '
        Me.optCustomButton17.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton17.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton17.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton17.Location = New System.Drawing.Point(10, 368)
        Me.optCustomButton17.Name = "optCustomButton17"
        Me.optCustomButton17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton17.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton17.TabIndex = 16
        Me.optCustomButton17.TabStop = True
        Me.optCustomButton17.Text = "Blank"
        Me.optCustomButton17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton17.UseVisualStyleBackColor = False
        '
        'optCustomButton16
        '
        Me.optCustomButton16.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton16.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton16.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton16.Location = New System.Drawing.Point(10, 347)
        Me.optCustomButton16.Name = "optCustomButton16"
        Me.optCustomButton16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton16.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton16.TabIndex = 15
        Me.optCustomButton16.TabStop = True
        Me.optCustomButton16.Text = "Blank"
        Me.optCustomButton16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton16.UseVisualStyleBackColor = False
        '
        'optCustomButton15
        '
        Me.optCustomButton15.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton15.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton15.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton15.Location = New System.Drawing.Point(10, 326)
        Me.optCustomButton15.Name = "optCustomButton15"
        Me.optCustomButton15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton15.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton15.TabIndex = 14
        Me.optCustomButton15.TabStop = True
        Me.optCustomButton15.Text = "Blank"
        Me.optCustomButton15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton15.UseVisualStyleBackColor = False
        '
        'optCustomButton14
        '
        Me.optCustomButton14.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton14.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton14.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton14.Location = New System.Drawing.Point(10, 305)
        Me.optCustomButton14.Name = "optCustomButton14"
        Me.optCustomButton14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton14.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton14.TabIndex = 13
        Me.optCustomButton14.TabStop = True
        Me.optCustomButton14.Text = "Blank"
        Me.optCustomButton14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton14.UseVisualStyleBackColor = False
        '
        'optCustomButton13
        '
        Me.optCustomButton13.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton13.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton13.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton13.Location = New System.Drawing.Point(10, 284)
        Me.optCustomButton13.Name = "optCustomButton13"
        Me.optCustomButton13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton13.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton13.TabIndex = 12
        Me.optCustomButton13.TabStop = True
        Me.optCustomButton13.Text = "Blank"
        Me.optCustomButton13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton13.UseVisualStyleBackColor = False
        '
        'optCustomButton12
        '
        Me.optCustomButton12.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton12.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton12.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton12.Location = New System.Drawing.Point(10, 263)
        Me.optCustomButton12.Name = "optCustomButton12"
        Me.optCustomButton12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton12.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton12.TabIndex = 11
        Me.optCustomButton12.TabStop = True
        Me.optCustomButton12.Text = "Blank"
        Me.optCustomButton12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton12.UseVisualStyleBackColor = False
        '
        'optCustomButton11
        '
        Me.optCustomButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton11.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton11.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton11.Location = New System.Drawing.Point(10, 242)
        Me.optCustomButton11.Name = "optCustomButton11"
        Me.optCustomButton11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton11.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton11.TabIndex = 10
        Me.optCustomButton11.TabStop = True
        Me.optCustomButton11.Text = "Blank"
        Me.optCustomButton11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton11.UseVisualStyleBackColor = False
        '
        'optCustomButton10
        '
        Me.optCustomButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton10.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton10.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton10.Location = New System.Drawing.Point(10, 221)
        Me.optCustomButton10.Name = "optCustomButton10"
        Me.optCustomButton10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton10.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton10.TabIndex = 9
        Me.optCustomButton10.TabStop = True
        Me.optCustomButton10.Text = "Blank"
        Me.optCustomButton10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton10.UseVisualStyleBackColor = False
        '
        'optCustomButton9
        '
        Me.optCustomButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton9.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton9.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton9.Location = New System.Drawing.Point(10, 200)
        Me.optCustomButton9.Name = "optCustomButton9"
        Me.optCustomButton9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton9.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton9.TabIndex = 8
        Me.optCustomButton9.TabStop = True
        Me.optCustomButton9.Text = "Blank"
        Me.optCustomButton9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton9.UseVisualStyleBackColor = False
        '
        'optCustomButton8
        '
        Me.optCustomButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton8.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton8.Location = New System.Drawing.Point(10, 179)
        Me.optCustomButton8.Name = "optCustomButton8"
        Me.optCustomButton8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton8.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton8.TabIndex = 7
        Me.optCustomButton8.TabStop = True
        Me.optCustomButton8.Text = "Blank"
        Me.optCustomButton8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton8.UseVisualStyleBackColor = False
        '
        'optCustomButton7
        '
        Me.optCustomButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton7.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton7.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton7.Location = New System.Drawing.Point(10, 158)
        Me.optCustomButton7.Name = "optCustomButton7"
        Me.optCustomButton7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton7.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton7.TabIndex = 6
        Me.optCustomButton7.TabStop = True
        Me.optCustomButton7.Text = "Blank"
        Me.optCustomButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton7.UseVisualStyleBackColor = False
        '
        'optCustomButton6
        '
        Me.optCustomButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton6.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton6.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton6.Location = New System.Drawing.Point(10, 137)
        Me.optCustomButton6.Name = "optCustomButton6"
        Me.optCustomButton6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton6.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton6.TabIndex = 5
        Me.optCustomButton6.TabStop = True
        Me.optCustomButton6.Text = "Blank"
        Me.optCustomButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton6.UseVisualStyleBackColor = False
        '
        'optCustomButton5
        '
        Me.optCustomButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton5.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton5.Location = New System.Drawing.Point(10, 116)
        Me.optCustomButton5.Name = "optCustomButton5"
        Me.optCustomButton5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton5.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton5.TabIndex = 4
        Me.optCustomButton5.TabStop = True
        Me.optCustomButton5.Text = "Blank"
        Me.optCustomButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton5.UseVisualStyleBackColor = False
        '
        'optCustomButton4
        '
        Me.optCustomButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton4.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton4.Location = New System.Drawing.Point(10, 95)
        Me.optCustomButton4.Name = "optCustomButton4"
        Me.optCustomButton4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton4.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton4.TabIndex = 3
        Me.optCustomButton4.TabStop = True
        Me.optCustomButton4.Text = "Blank"
        Me.optCustomButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton4.UseVisualStyleBackColor = False
        '
        'optCustomButton3
        '
        Me.optCustomButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton3.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton3.Location = New System.Drawing.Point(10, 74)
        Me.optCustomButton3.Name = "optCustomButton3"
        Me.optCustomButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton3.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton3.TabIndex = 2
        Me.optCustomButton3.TabStop = True
        Me.optCustomButton3.Text = "Blank"
        Me.optCustomButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton3.UseVisualStyleBackColor = False
        '
        'optCustomButton2
        '
        Me.optCustomButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton2.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton2.Location = New System.Drawing.Point(10, 53)
        Me.optCustomButton2.Name = "optCustomButton2"
        Me.optCustomButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton2.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton2.TabIndex = 1
        Me.optCustomButton2.TabStop = True
        Me.optCustomButton2.Text = "Blank"
        Me.optCustomButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton2.UseVisualStyleBackColor = False
        '
        'optCustomButton1
        '
        Me.optCustomButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCustomButton1.BackColor = System.Drawing.SystemColors.Control
        Me.optCustomButton1.Checked = True
        Me.optCustomButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCustomButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCustomButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCustomButton1.Location = New System.Drawing.Point(10, 32)
        Me.optCustomButton1.Name = "optCustomButton1"
        Me.optCustomButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCustomButton1.Size = New System.Drawing.Size(87, 22)
        Me.optCustomButton1.TabIndex = 0
        Me.optCustomButton1.TabStop = True
        Me.optCustomButton1.Text = "Blank"
        Me.optCustomButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCustomButton1.UseVisualStyleBackColor = False
        '
        'lblTypeCaption
        '
        Me.lblTypeCaption.BackColor = System.Drawing.SystemColors.Control
        Me.lblTypeCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTypeCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTypeCaption.Location = New System.Drawing.Point(112, 136)
        Me.lblTypeCaption.Name = "lblTypeCaption"
        Me.lblTypeCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTypeCaption.Size = New System.Drawing.Size(209, 37)
        Me.lblTypeCaption.TabIndex = 24
        Me.lblTypeCaption.Text = "Type in a Label for the Selected Button"
        Me.lblTypeCaption.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBrowse
        '
        Me.lblBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.lblBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBrowse.Location = New System.Drawing.Point(112, 32)
        Me.lblBrowse.Name = "lblBrowse"
        Me.lblBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBrowse.Size = New System.Drawing.Size(209, 41)
        Me.lblBrowse.TabIndex = 23
        Me.lblBrowse.Text = "Browse for a saved Test Command Script to Link to the Selected Button"
        Me.lblBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSelectButton
        '
        Me.lblSelectButton.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelectButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectButton.Location = New System.Drawing.Point(24, 3)
        Me.lblSelectButton.Name = "lblSelectButton"
        Me.lblSelectButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectButton.Size = New System.Drawing.Size(57, 25)
        Me.lblSelectButton.TabIndex = 20
        Me.lblSelectButton.Text = "Select Button"
        Me.lblSelectButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmButtonColor
        '
        Me.frmButtonColor.Controls.Add(Me.optOrange)
        Me.frmButtonColor.Controls.Add(Me.optPurple)
        Me.frmButtonColor.Controls.Add(Me.optCyan)
        Me.frmButtonColor.Controls.Add(Me.optYellow)
        Me.frmButtonColor.Controls.Add(Me.optRed)
        Me.frmButtonColor.Controls.Add(Me.optGreen)
        Me.frmButtonColor.Controls.Add(Me.optBlue)
        Me.frmButtonColor.Controls.Add(Me.optDefault)
        Me.frmButtonColor.Location = New System.Drawing.Point(152, 344)
        Me.frmButtonColor.Name = "frmButtonColor"
        Me.frmButtonColor.Size = New System.Drawing.Size(120, 172)
        Me.frmButtonColor.TabIndex = 36
        Me.frmButtonColor.TabStop = False
        Me.frmButtonColor.Text = "Button Color"
        '
        'optOrange
        '
        Me.optOrange.BackColor = System.Drawing.Color.Orange
        Me.optOrange.Location = New System.Drawing.Point(8, 136)
        Me.optOrange.Name = "optOrange"
        Me.optOrange.Size = New System.Drawing.Size(104, 17)
        Me.optOrange.TabIndex = 7
        Me.optOrange.Text = "Orange"
        Me.optOrange.UseVisualStyleBackColor = False
        '
        'optPurple
        '
        Me.optPurple.BackColor = System.Drawing.Color.MediumOrchid
        Me.optPurple.Location = New System.Drawing.Point(8, 118)
        Me.optPurple.Name = "optPurple"
        Me.optPurple.Size = New System.Drawing.Size(104, 17)
        Me.optPurple.TabIndex = 6
        Me.optPurple.Text = "Purple"
        Me.optPurple.UseVisualStyleBackColor = False
        '
        'optCyan
        '
        Me.optCyan.BackColor = System.Drawing.Color.Cyan
        Me.optCyan.Location = New System.Drawing.Point(8, 101)
        Me.optCyan.Name = "optCyan"
        Me.optCyan.Size = New System.Drawing.Size(104, 17)
        Me.optCyan.TabIndex = 5
        Me.optCyan.Text = "Cyan"
        Me.optCyan.UseVisualStyleBackColor = False
        '
        'optYellow
        '
        Me.optYellow.BackColor = System.Drawing.Color.Yellow
        Me.optYellow.Location = New System.Drawing.Point(8, 84)
        Me.optYellow.Name = "optYellow"
        Me.optYellow.Size = New System.Drawing.Size(104, 17)
        Me.optYellow.TabIndex = 4
        Me.optYellow.Text = "Yellow"
        Me.optYellow.UseVisualStyleBackColor = False
        '
        'optRed
        '
        Me.optRed.BackColor = System.Drawing.Color.Red
        Me.optRed.Location = New System.Drawing.Point(8, 67)
        Me.optRed.Name = "optRed"
        Me.optRed.Size = New System.Drawing.Size(104, 17)
        Me.optRed.TabIndex = 3
        Me.optRed.Text = "Red"
        Me.optRed.UseVisualStyleBackColor = False
        '
        'optGreen
        '
        Me.optGreen.BackColor = System.Drawing.Color.Green
        Me.optGreen.Location = New System.Drawing.Point(8, 50)
        Me.optGreen.Name = "optGreen"
        Me.optGreen.Size = New System.Drawing.Size(104, 17)
        Me.optGreen.TabIndex = 2
        Me.optGreen.Text = "Green"
        Me.optGreen.UseVisualStyleBackColor = False
        '
        'optBlue
        '
        Me.optBlue.BackColor = System.Drawing.Color.DodgerBlue
        Me.optBlue.Location = New System.Drawing.Point(8, 33)
        Me.optBlue.Name = "optBlue"
        Me.optBlue.Size = New System.Drawing.Size(104, 17)
        Me.optBlue.TabIndex = 1
        Me.optBlue.Text = "Blue"
        Me.optBlue.UseVisualStyleBackColor = False
        '
        'optDefault
        '
        Me.optDefault.Checked = True
        Me.optDefault.Location = New System.Drawing.Point(8, 16)
        Me.optDefault.Name = "optDefault"
        Me.optDefault.Size = New System.Drawing.Size(104, 17)
        Me.optDefault.TabIndex = 0
        Me.optDefault.TabStop = True
        Me.optDefault.Text = "Default"
        '
        'cmdClearAll
        '
        Me.cmdClearAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearAll.Location = New System.Drawing.Point(248, 296)
        Me.cmdClearAll.Name = "cmdClearAll"
        Me.cmdClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearAll.Size = New System.Drawing.Size(57, 27)
        Me.cmdClearAll.TabIndex = 37
        Me.cmdClearAll.Text = "Clear All"
        Me.cmdClearAll.UseVisualStyleBackColor = False
        '
        'FormCustomButtonsEntry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(326, 543)
        Me.Controls.Add(Me.cmdClearAll)
        Me.Controls.Add(Me.frmButtonColor)
        Me.Controls.Add(Me.optCustomButton24)
        Me.Controls.Add(Me.optCustomButton23)
        Me.Controls.Add(Me.optCustomButton22)
        Me.Controls.Add(Me.optCustomButton21)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdSet)
        Me.Controls.Add(Me.txtCustomButtonName)
        Me.Controls.Add(Me.cmdBrowse)
        Me.Controls.Add(Me.txtButtonScript)
        Me.Controls.Add(Me.optCustomButton20)
        Me.Controls.Add(Me.optCustomButton19)
        Me.Controls.Add(Me.optCustomButton18)
        Me.Controls.Add(Me.optCustomButton17)
        Me.Controls.Add(Me.optCustomButton16)
        Me.Controls.Add(Me.optCustomButton15)
        Me.Controls.Add(Me.optCustomButton14)
        Me.Controls.Add(Me.optCustomButton13)
        Me.Controls.Add(Me.optCustomButton12)
        Me.Controls.Add(Me.optCustomButton11)
        Me.Controls.Add(Me.optCustomButton10)
        Me.Controls.Add(Me.optCustomButton9)
        Me.Controls.Add(Me.optCustomButton8)
        Me.Controls.Add(Me.optCustomButton7)
        Me.Controls.Add(Me.optCustomButton6)
        Me.Controls.Add(Me.optCustomButton5)
        Me.Controls.Add(Me.optCustomButton4)
        Me.Controls.Add(Me.optCustomButton3)
        Me.Controls.Add(Me.optCustomButton2)
        Me.Controls.Add(Me.optCustomButton1)
        Me.Controls.Add(Me.lblTypeCaption)
        Me.Controls.Add(Me.lblBrowse)
        Me.Controls.Add(Me.lblSelectButton)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCustomButtonsEntry"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Custom Buttons Entry"
        Me.Frame1.ResumeLayout(False)
        Me.frmButtonColor.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
