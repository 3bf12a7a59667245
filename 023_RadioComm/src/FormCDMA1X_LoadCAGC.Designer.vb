Partial Friend Class FormCDMA1X_LoadCAGC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdRestoreValues = New System.Windows.Forms.Button
		Me.cmdSaveValues = New System.Windows.Forms.Button
		Me.cmdLoadCAGC = New System.Windows.Forms.Button
		Me.optLoadCustom = New System.Windows.Forms.RadioButton
		Me.optLoadStraightLine = New System.Windows.Forms.RadioButton
		Me.txtTxSlp35 = New System.Windows.Forms.TextBox
		Me.txtTxSlp34 = New System.Windows.Forms.TextBox
		Me.txtTxSlp33 = New System.Windows.Forms.TextBox
		Me.txtTxSlp32 = New System.Windows.Forms.TextBox
		Me.txtTxSlp31 = New System.Windows.Forms.TextBox
		Me.txtTxSlp30 = New System.Windows.Forms.TextBox
		Me.txtTxSlp29 = New System.Windows.Forms.TextBox
		Me.txtTxSlp28 = New System.Windows.Forms.TextBox
		Me.txtTxSlp27 = New System.Windows.Forms.TextBox
		Me.txtTxSlp26 = New System.Windows.Forms.TextBox
		Me.txtTxSlp25 = New System.Windows.Forms.TextBox
		Me.txtTxSlp24 = New System.Windows.Forms.TextBox
		Me.txtTxSlp23 = New System.Windows.Forms.TextBox
		Me.txtTxSlp22 = New System.Windows.Forms.TextBox
		Me.txtTxSlp21 = New System.Windows.Forms.TextBox
		Me.txtTxSlp20 = New System.Windows.Forms.TextBox
		Me.txtTxSlp19 = New System.Windows.Forms.TextBox
		Me.txtTxSlp18 = New System.Windows.Forms.TextBox
		Me.txtTxSlp17 = New System.Windows.Forms.TextBox
		Me.txtTxSlp16 = New System.Windows.Forms.TextBox
		Me.txtTxSlp15 = New System.Windows.Forms.TextBox
		Me.txtTxSlp14 = New System.Windows.Forms.TextBox
		Me.txtTxSlp13 = New System.Windows.Forms.TextBox
		Me.txtTxSlp12 = New System.Windows.Forms.TextBox
		Me.txtTxSlp11 = New System.Windows.Forms.TextBox
		Me.txtTxSlp10 = New System.Windows.Forms.TextBox
		Me.txtTxSlp9 = New System.Windows.Forms.TextBox
		Me.txtTxSlp8 = New System.Windows.Forms.TextBox
		Me.txtTxSlp7 = New System.Windows.Forms.TextBox
		Me.txtTxSlp6 = New System.Windows.Forms.TextBox
		Me.txtTxSlp5 = New System.Windows.Forms.TextBox
		Me.txtTxSlp4 = New System.Windows.Forms.TextBox
		Me.txtTxSlp3 = New System.Windows.Forms.TextBox
		Me.txtTxSlp2 = New System.Windows.Forms.TextBox
		Me.txtTxSlp1 = New System.Windows.Forms.TextBox
		Me.txtTxSlp0 = New System.Windows.Forms.TextBox
		Me.txtTxOffset = New System.Windows.Forms.TextBox
		Me.txtRxSlp15 = New System.Windows.Forms.TextBox
		Me.txtRxSlp14 = New System.Windows.Forms.TextBox
		Me.txtRxSlp13 = New System.Windows.Forms.TextBox
		Me.txtRxSlp12 = New System.Windows.Forms.TextBox
		Me.txtRxSlp11 = New System.Windows.Forms.TextBox
		Me.txtRxSlp10 = New System.Windows.Forms.TextBox
		Me.txtRxSlp9 = New System.Windows.Forms.TextBox
		Me.txtRxSlp8 = New System.Windows.Forms.TextBox
		Me.txtRxSlp7 = New System.Windows.Forms.TextBox
		Me.txtRxSlp6 = New System.Windows.Forms.TextBox
		Me.txtRxSlp5 = New System.Windows.Forms.TextBox
		Me.txtRxSlp4 = New System.Windows.Forms.TextBox
		Me.txtRxSlp3 = New System.Windows.Forms.TextBox
		Me.txtRxSlp2 = New System.Windows.Forms.TextBox
		Me.txtRxSlp1 = New System.Windows.Forms.TextBox
		Me.txtRxSlp0 = New System.Windows.Forms.TextBox
		Me.txtRxOffset = New System.Windows.Forms.TextBox
		Me.Line3 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.lblTxSlp35 = New System.Windows.Forms.Label
		Me.lblTxSlp34 = New System.Windows.Forms.Label
		Me.lblTxSlp33 = New System.Windows.Forms.Label
		Me.lblTxSlp32 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.lblTxSlp31 = New System.Windows.Forms.Label
		Me.lblTxSlp30 = New System.Windows.Forms.Label
		Me.lblTxSlp29 = New System.Windows.Forms.Label
		Me.lblTxSlp28 = New System.Windows.Forms.Label
		Me.lblTxSlp27 = New System.Windows.Forms.Label
		Me.lblTxSlp26 = New System.Windows.Forms.Label
		Me.lblTxSlp25 = New System.Windows.Forms.Label
		Me.lblTxSlp24 = New System.Windows.Forms.Label
		Me.lblTxSlp23 = New System.Windows.Forms.Label
		Me.lblTxSlp22 = New System.Windows.Forms.Label
		Me.lblTxSlp21 = New System.Windows.Forms.Label
		Me.lblTxSlp20 = New System.Windows.Forms.Label
		Me.lblTxSlp19 = New System.Windows.Forms.Label
		Me.lblTxSlp18 = New System.Windows.Forms.Label
		Me.lblTxSlp17 = New System.Windows.Forms.Label
		Me.lblTxSlp16 = New System.Windows.Forms.Label
		Me.lblTxSlp15 = New System.Windows.Forms.Label
		Me.lblTxSlp14 = New System.Windows.Forms.Label
		Me.lblTxSlp13 = New System.Windows.Forms.Label
		Me.lblTxSlp12 = New System.Windows.Forms.Label
		Me.lblTxSlp11 = New System.Windows.Forms.Label
		Me.lblTxSlp10 = New System.Windows.Forms.Label
		Me.lblTxSlp9 = New System.Windows.Forms.Label
		Me.lblTxSlp8 = New System.Windows.Forms.Label
		Me.lblTxSlp7 = New System.Windows.Forms.Label
		Me.lblTxSlp6 = New System.Windows.Forms.Label
		Me.lblTxSlp5 = New System.Windows.Forms.Label
		Me.lblTxSlp4 = New System.Windows.Forms.Label
		Me.lblTxSlp3 = New System.Windows.Forms.Label
		Me.lblTxSlp2 = New System.Windows.Forms.Label
		Me.lblTxSlp1 = New System.Windows.Forms.Label
		Me.lblTxSlp0 = New System.Windows.Forms.Label
		Me.lblTxOffset = New System.Windows.Forms.Label
		Me.lblRxSlp15 = New System.Windows.Forms.Label
		Me.lblRxSlp14 = New System.Windows.Forms.Label
		Me.lblRxSlp13 = New System.Windows.Forms.Label
		Me.lblRxSlp12 = New System.Windows.Forms.Label
		Me.lblRxSlp11 = New System.Windows.Forms.Label
		Me.lblRxSlp10 = New System.Windows.Forms.Label
		Me.lblRxSlp9 = New System.Windows.Forms.Label
		Me.lblRxSlp8 = New System.Windows.Forms.Label
		Me.lblRxSlp7 = New System.Windows.Forms.Label
		Me.lblRxSlp6 = New System.Windows.Forms.Label
		Me.lblRxSlp5 = New System.Windows.Forms.Label
		Me.lblRxSlp4 = New System.Windows.Forms.Label
		Me.lblRxSlp3 = New System.Windows.Forms.Label
		Me.lblRxSlp2 = New System.Windows.Forms.Label
		Me.lblRxSlp1 = New System.Windows.Forms.Label
		Me.lblRxSlp0 = New System.Windows.Forms.Label
		Me.lblRxOffset = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cmdRestoreValues
		'
		Me.cmdRestoreValues.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRestoreValues.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRestoreValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRestoreValues.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRestoreValues.Location = New System.Drawing.Point(512, 376)
		Me.cmdRestoreValues.Name = "cmdRestoreValues"
		Me.cmdRestoreValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRestoreValues.Size = New System.Drawing.Size(89, 33)
		Me.cmdRestoreValues.TabIndex = 112
		Me.cmdRestoreValues.Text = "Restore Custom          Values"
		Me.cmdRestoreValues.Visible = False
		'
		'cmdSaveValues
		'
		Me.cmdSaveValues.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSaveValues.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSaveValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSaveValues.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSaveValues.Location = New System.Drawing.Point(512, 344)
		Me.cmdSaveValues.Name = "cmdSaveValues"
		Me.cmdSaveValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSaveValues.Size = New System.Drawing.Size(89, 33)
		Me.cmdSaveValues.TabIndex = 111
		Me.cmdSaveValues.Text = "  Save Custom            Values"
		Me.cmdSaveValues.Visible = False
		'
		'cmdLoadCAGC
		'
		Me.cmdLoadCAGC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLoadCAGC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLoadCAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLoadCAGC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLoadCAGC.Location = New System.Drawing.Point(520, 224)
		Me.cmdLoadCAGC.Name = "cmdLoadCAGC"
		Me.cmdLoadCAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLoadCAGC.Size = New System.Drawing.Size(73, 25)
		Me.cmdLoadCAGC.TabIndex = 110
		Me.cmdLoadCAGC.Text = "LoadCAGC"
		'
		'optLoadCustom
		'
		Me.optLoadCustom.BackColor = System.Drawing.SystemColors.Control
		Me.optLoadCustom.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLoadCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLoadCustom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLoadCustom.Location = New System.Drawing.Point(496, 192)
		Me.optLoadCustom.Name = "optLoadCustom"
		Me.optLoadCustom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLoadCustom.Size = New System.Drawing.Size(129, 17)
		Me.optLoadCustom.TabIndex = 109
		Me.optLoadCustom.TabStop = True
		Me.optLoadCustom.Text = "Load Custom Values"
		'
		'optLoadStraightLine
		'
		Me.optLoadStraightLine.BackColor = System.Drawing.SystemColors.Control
		Me.optLoadStraightLine.Checked = True
		Me.optLoadStraightLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLoadStraightLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optLoadStraightLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLoadStraightLine.Location = New System.Drawing.Point(496, 160)
		Me.optLoadStraightLine.Name = "optLoadStraightLine"
		Me.optLoadStraightLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLoadStraightLine.Size = New System.Drawing.Size(129, 25)
		Me.optLoadStraightLine.TabIndex = 108
		Me.optLoadStraightLine.TabStop = True
		Me.optLoadStraightLine.Text = "Load Straight Line Values"
		'
		'txtTxSlp35
		'
		Me.txtTxSlp35.AcceptsReturn = True
		Me.txtTxSlp35.AutoSize = False
		Me.txtTxSlp35.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp35.Enabled = False
		Me.txtTxSlp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp35.Location = New System.Drawing.Point(584, 112)
		Me.txtTxSlp35.MaxLength = 0
		Me.txtTxSlp35.Name = "txtTxSlp35"
		Me.txtTxSlp35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp35.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp35.TabIndex = 107
		Me.txtTxSlp35.Text = "0"
		Me.txtTxSlp35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp34
		'
		Me.txtTxSlp34.AcceptsReturn = True
		Me.txtTxSlp34.AutoSize = False
		Me.txtTxSlp34.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp34.Enabled = False
		Me.txtTxSlp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp34.Location = New System.Drawing.Point(584, 88)
		Me.txtTxSlp34.MaxLength = 0
		Me.txtTxSlp34.Name = "txtTxSlp34"
		Me.txtTxSlp34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp34.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp34.TabIndex = 105
		Me.txtTxSlp34.Text = "0"
		Me.txtTxSlp34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp33
		'
		Me.txtTxSlp33.AcceptsReturn = True
		Me.txtTxSlp33.AutoSize = False
		Me.txtTxSlp33.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp33.Enabled = False
		Me.txtTxSlp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp33.Location = New System.Drawing.Point(584, 64)
		Me.txtTxSlp33.MaxLength = 0
		Me.txtTxSlp33.Name = "txtTxSlp33"
		Me.txtTxSlp33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp33.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp33.TabIndex = 103
		Me.txtTxSlp33.Text = "16"
		Me.txtTxSlp33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp32
		'
		Me.txtTxSlp32.AcceptsReturn = True
		Me.txtTxSlp32.AutoSize = False
		Me.txtTxSlp32.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp32.Enabled = False
		Me.txtTxSlp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp32.Location = New System.Drawing.Point(584, 40)
		Me.txtTxSlp32.MaxLength = 0
		Me.txtTxSlp32.Name = "txtTxSlp32"
		Me.txtTxSlp32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp32.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp32.TabIndex = 101
		Me.txtTxSlp32.Text = "16"
		Me.txtTxSlp32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp31
		'
		Me.txtTxSlp31.AcceptsReturn = True
		Me.txtTxSlp31.AutoSize = False
		Me.txtTxSlp31.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp31.Enabled = False
		Me.txtTxSlp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp31.Location = New System.Drawing.Point(432, 400)
		Me.txtTxSlp31.MaxLength = 0
		Me.txtTxSlp31.Name = "txtTxSlp31"
		Me.txtTxSlp31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp31.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp31.TabIndex = 99
		Me.txtTxSlp31.Text = "16"
		Me.txtTxSlp31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp30
		'
		Me.txtTxSlp30.AcceptsReturn = True
		Me.txtTxSlp30.AutoSize = False
		Me.txtTxSlp30.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp30.Enabled = False
		Me.txtTxSlp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp30.Location = New System.Drawing.Point(432, 376)
		Me.txtTxSlp30.MaxLength = 0
		Me.txtTxSlp30.Name = "txtTxSlp30"
		Me.txtTxSlp30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp30.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp30.TabIndex = 97
		Me.txtTxSlp30.Text = "16"
		Me.txtTxSlp30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp29
		'
		Me.txtTxSlp29.AcceptsReturn = True
		Me.txtTxSlp29.AutoSize = False
		Me.txtTxSlp29.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp29.Enabled = False
		Me.txtTxSlp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp29.Location = New System.Drawing.Point(432, 352)
		Me.txtTxSlp29.MaxLength = 0
		Me.txtTxSlp29.Name = "txtTxSlp29"
		Me.txtTxSlp29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp29.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp29.TabIndex = 95
		Me.txtTxSlp29.Text = "16"
		Me.txtTxSlp29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp28
		'
		Me.txtTxSlp28.AcceptsReturn = True
		Me.txtTxSlp28.AutoSize = False
		Me.txtTxSlp28.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp28.Enabled = False
		Me.txtTxSlp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp28.Location = New System.Drawing.Point(432, 328)
		Me.txtTxSlp28.MaxLength = 0
		Me.txtTxSlp28.Name = "txtTxSlp28"
		Me.txtTxSlp28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp28.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp28.TabIndex = 93
		Me.txtTxSlp28.Text = "16"
		Me.txtTxSlp28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp27
		'
		Me.txtTxSlp27.AcceptsReturn = True
		Me.txtTxSlp27.AutoSize = False
		Me.txtTxSlp27.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp27.Enabled = False
		Me.txtTxSlp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp27.Location = New System.Drawing.Point(432, 304)
		Me.txtTxSlp27.MaxLength = 0
		Me.txtTxSlp27.Name = "txtTxSlp27"
		Me.txtTxSlp27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp27.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp27.TabIndex = 91
		Me.txtTxSlp27.Text = "16"
		Me.txtTxSlp27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp26
		'
		Me.txtTxSlp26.AcceptsReturn = True
		Me.txtTxSlp26.AutoSize = False
		Me.txtTxSlp26.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp26.Enabled = False
		Me.txtTxSlp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp26.Location = New System.Drawing.Point(432, 280)
		Me.txtTxSlp26.MaxLength = 0
		Me.txtTxSlp26.Name = "txtTxSlp26"
		Me.txtTxSlp26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp26.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp26.TabIndex = 89
		Me.txtTxSlp26.Text = "16"
		Me.txtTxSlp26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp25
		'
		Me.txtTxSlp25.AcceptsReturn = True
		Me.txtTxSlp25.AutoSize = False
		Me.txtTxSlp25.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp25.Enabled = False
		Me.txtTxSlp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp25.Location = New System.Drawing.Point(432, 256)
		Me.txtTxSlp25.MaxLength = 0
		Me.txtTxSlp25.Name = "txtTxSlp25"
		Me.txtTxSlp25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp25.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp25.TabIndex = 87
		Me.txtTxSlp25.Text = "16"
		Me.txtTxSlp25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp24
		'
		Me.txtTxSlp24.AcceptsReturn = True
		Me.txtTxSlp24.AutoSize = False
		Me.txtTxSlp24.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp24.Enabled = False
		Me.txtTxSlp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp24.Location = New System.Drawing.Point(432, 232)
		Me.txtTxSlp24.MaxLength = 0
		Me.txtTxSlp24.Name = "txtTxSlp24"
		Me.txtTxSlp24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp24.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp24.TabIndex = 85
		Me.txtTxSlp24.Text = "16"
		Me.txtTxSlp24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp23
		'
		Me.txtTxSlp23.AcceptsReturn = True
		Me.txtTxSlp23.AutoSize = False
		Me.txtTxSlp23.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp23.Enabled = False
		Me.txtTxSlp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp23.Location = New System.Drawing.Point(432, 208)
		Me.txtTxSlp23.MaxLength = 0
		Me.txtTxSlp23.Name = "txtTxSlp23"
		Me.txtTxSlp23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp23.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp23.TabIndex = 83
		Me.txtTxSlp23.Text = "16"
		Me.txtTxSlp23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp22
		'
		Me.txtTxSlp22.AcceptsReturn = True
		Me.txtTxSlp22.AutoSize = False
		Me.txtTxSlp22.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp22.Enabled = False
		Me.txtTxSlp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp22.Location = New System.Drawing.Point(432, 184)
		Me.txtTxSlp22.MaxLength = 0
		Me.txtTxSlp22.Name = "txtTxSlp22"
		Me.txtTxSlp22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp22.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp22.TabIndex = 81
		Me.txtTxSlp22.Text = "16"
		Me.txtTxSlp22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp21
		'
		Me.txtTxSlp21.AcceptsReturn = True
		Me.txtTxSlp21.AutoSize = False
		Me.txtTxSlp21.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp21.Enabled = False
		Me.txtTxSlp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp21.Location = New System.Drawing.Point(432, 160)
		Me.txtTxSlp21.MaxLength = 0
		Me.txtTxSlp21.Name = "txtTxSlp21"
		Me.txtTxSlp21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp21.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp21.TabIndex = 79
		Me.txtTxSlp21.Text = "16"
		Me.txtTxSlp21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp20
		'
		Me.txtTxSlp20.AcceptsReturn = True
		Me.txtTxSlp20.AutoSize = False
		Me.txtTxSlp20.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp20.Enabled = False
		Me.txtTxSlp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp20.Location = New System.Drawing.Point(432, 136)
		Me.txtTxSlp20.MaxLength = 0
		Me.txtTxSlp20.Name = "txtTxSlp20"
		Me.txtTxSlp20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp20.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp20.TabIndex = 77
		Me.txtTxSlp20.Text = "16"
		Me.txtTxSlp20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp19
		'
		Me.txtTxSlp19.AcceptsReturn = True
		Me.txtTxSlp19.AutoSize = False
		Me.txtTxSlp19.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp19.Enabled = False
		Me.txtTxSlp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp19.Location = New System.Drawing.Point(432, 112)
		Me.txtTxSlp19.MaxLength = 0
		Me.txtTxSlp19.Name = "txtTxSlp19"
		Me.txtTxSlp19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp19.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp19.TabIndex = 75
		Me.txtTxSlp19.Text = "16"
		Me.txtTxSlp19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp18
		'
		Me.txtTxSlp18.AcceptsReturn = True
		Me.txtTxSlp18.AutoSize = False
		Me.txtTxSlp18.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp18.Enabled = False
		Me.txtTxSlp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp18.Location = New System.Drawing.Point(432, 88)
		Me.txtTxSlp18.MaxLength = 0
		Me.txtTxSlp18.Name = "txtTxSlp18"
		Me.txtTxSlp18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp18.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp18.TabIndex = 73
		Me.txtTxSlp18.Text = "16"
		Me.txtTxSlp18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp17
		'
		Me.txtTxSlp17.AcceptsReturn = True
		Me.txtTxSlp17.AutoSize = False
		Me.txtTxSlp17.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp17.Enabled = False
		Me.txtTxSlp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp17.Location = New System.Drawing.Point(432, 64)
		Me.txtTxSlp17.MaxLength = 0
		Me.txtTxSlp17.Name = "txtTxSlp17"
		Me.txtTxSlp17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp17.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp17.TabIndex = 71
		Me.txtTxSlp17.Text = "16"
		Me.txtTxSlp17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp16
		'
		Me.txtTxSlp16.AcceptsReturn = True
		Me.txtTxSlp16.AutoSize = False
		Me.txtTxSlp16.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp16.Enabled = False
		Me.txtTxSlp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp16.Location = New System.Drawing.Point(432, 40)
		Me.txtTxSlp16.MaxLength = 0
		Me.txtTxSlp16.Name = "txtTxSlp16"
		Me.txtTxSlp16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp16.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp16.TabIndex = 69
		Me.txtTxSlp16.Text = "16"
		Me.txtTxSlp16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp15
		'
		Me.txtTxSlp15.AcceptsReturn = True
		Me.txtTxSlp15.AutoSize = False
		Me.txtTxSlp15.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp15.Enabled = False
		Me.txtTxSlp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp15.Location = New System.Drawing.Point(280, 400)
		Me.txtTxSlp15.MaxLength = 0
		Me.txtTxSlp15.Name = "txtTxSlp15"
		Me.txtTxSlp15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp15.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp15.TabIndex = 67
		Me.txtTxSlp15.Text = "16"
		Me.txtTxSlp15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp14
		'
		Me.txtTxSlp14.AcceptsReturn = True
		Me.txtTxSlp14.AutoSize = False
		Me.txtTxSlp14.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp14.Enabled = False
		Me.txtTxSlp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp14.Location = New System.Drawing.Point(280, 376)
		Me.txtTxSlp14.MaxLength = 0
		Me.txtTxSlp14.Name = "txtTxSlp14"
		Me.txtTxSlp14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp14.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp14.TabIndex = 65
		Me.txtTxSlp14.Text = "16"
		Me.txtTxSlp14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp13
		'
		Me.txtTxSlp13.AcceptsReturn = True
		Me.txtTxSlp13.AutoSize = False
		Me.txtTxSlp13.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp13.Enabled = False
		Me.txtTxSlp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp13.Location = New System.Drawing.Point(280, 352)
		Me.txtTxSlp13.MaxLength = 0
		Me.txtTxSlp13.Name = "txtTxSlp13"
		Me.txtTxSlp13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp13.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp13.TabIndex = 63
		Me.txtTxSlp13.Text = "16"
		Me.txtTxSlp13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp12
		'
		Me.txtTxSlp12.AcceptsReturn = True
		Me.txtTxSlp12.AutoSize = False
		Me.txtTxSlp12.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp12.Enabled = False
		Me.txtTxSlp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp12.Location = New System.Drawing.Point(280, 328)
		Me.txtTxSlp12.MaxLength = 0
		Me.txtTxSlp12.Name = "txtTxSlp12"
		Me.txtTxSlp12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp12.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp12.TabIndex = 61
		Me.txtTxSlp12.Text = "16"
		Me.txtTxSlp12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp11
		'
		Me.txtTxSlp11.AcceptsReturn = True
		Me.txtTxSlp11.AutoSize = False
		Me.txtTxSlp11.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp11.Enabled = False
		Me.txtTxSlp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp11.Location = New System.Drawing.Point(280, 304)
		Me.txtTxSlp11.MaxLength = 0
		Me.txtTxSlp11.Name = "txtTxSlp11"
		Me.txtTxSlp11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp11.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp11.TabIndex = 59
		Me.txtTxSlp11.Text = "16"
		Me.txtTxSlp11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp10
		'
		Me.txtTxSlp10.AcceptsReturn = True
		Me.txtTxSlp10.AutoSize = False
		Me.txtTxSlp10.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp10.Enabled = False
		Me.txtTxSlp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp10.Location = New System.Drawing.Point(280, 280)
		Me.txtTxSlp10.MaxLength = 0
		Me.txtTxSlp10.Name = "txtTxSlp10"
		Me.txtTxSlp10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp10.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp10.TabIndex = 57
		Me.txtTxSlp10.Text = "16"
		Me.txtTxSlp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp9
		'
		Me.txtTxSlp9.AcceptsReturn = True
		Me.txtTxSlp9.AutoSize = False
		Me.txtTxSlp9.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp9.Enabled = False
		Me.txtTxSlp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp9.Location = New System.Drawing.Point(280, 256)
		Me.txtTxSlp9.MaxLength = 0
		Me.txtTxSlp9.Name = "txtTxSlp9"
		Me.txtTxSlp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp9.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp9.TabIndex = 55
		Me.txtTxSlp9.Text = "16"
		Me.txtTxSlp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp8
		'
		Me.txtTxSlp8.AcceptsReturn = True
		Me.txtTxSlp8.AutoSize = False
		Me.txtTxSlp8.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp8.Enabled = False
		Me.txtTxSlp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp8.Location = New System.Drawing.Point(280, 232)
		Me.txtTxSlp8.MaxLength = 0
		Me.txtTxSlp8.Name = "txtTxSlp8"
		Me.txtTxSlp8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp8.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp8.TabIndex = 53
		Me.txtTxSlp8.Text = "16"
		Me.txtTxSlp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp7
		'
		Me.txtTxSlp7.AcceptsReturn = True
		Me.txtTxSlp7.AutoSize = False
		Me.txtTxSlp7.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp7.Enabled = False
		Me.txtTxSlp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp7.Location = New System.Drawing.Point(280, 208)
		Me.txtTxSlp7.MaxLength = 0
		Me.txtTxSlp7.Name = "txtTxSlp7"
		Me.txtTxSlp7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp7.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp7.TabIndex = 51
		Me.txtTxSlp7.Text = "16"
		Me.txtTxSlp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp6
		'
		Me.txtTxSlp6.AcceptsReturn = True
		Me.txtTxSlp6.AutoSize = False
		Me.txtTxSlp6.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp6.Enabled = False
		Me.txtTxSlp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp6.Location = New System.Drawing.Point(280, 184)
		Me.txtTxSlp6.MaxLength = 0
		Me.txtTxSlp6.Name = "txtTxSlp6"
		Me.txtTxSlp6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp6.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp6.TabIndex = 49
		Me.txtTxSlp6.Text = "16"
		Me.txtTxSlp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp5
		'
		Me.txtTxSlp5.AcceptsReturn = True
		Me.txtTxSlp5.AutoSize = False
		Me.txtTxSlp5.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp5.Enabled = False
		Me.txtTxSlp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp5.Location = New System.Drawing.Point(280, 160)
		Me.txtTxSlp5.MaxLength = 0
		Me.txtTxSlp5.Name = "txtTxSlp5"
		Me.txtTxSlp5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp5.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp5.TabIndex = 47
		Me.txtTxSlp5.Text = "16"
		Me.txtTxSlp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp4
		'
		Me.txtTxSlp4.AcceptsReturn = True
		Me.txtTxSlp4.AutoSize = False
		Me.txtTxSlp4.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp4.Enabled = False
		Me.txtTxSlp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp4.Location = New System.Drawing.Point(280, 136)
		Me.txtTxSlp4.MaxLength = 0
		Me.txtTxSlp4.Name = "txtTxSlp4"
		Me.txtTxSlp4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp4.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp4.TabIndex = 45
		Me.txtTxSlp4.Text = "16"
		Me.txtTxSlp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp3
		'
		Me.txtTxSlp3.AcceptsReturn = True
		Me.txtTxSlp3.AutoSize = False
		Me.txtTxSlp3.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp3.Enabled = False
		Me.txtTxSlp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp3.Location = New System.Drawing.Point(280, 112)
		Me.txtTxSlp3.MaxLength = 0
		Me.txtTxSlp3.Name = "txtTxSlp3"
		Me.txtTxSlp3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp3.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp3.TabIndex = 43
		Me.txtTxSlp3.Text = "16"
		Me.txtTxSlp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp2
		'
		Me.txtTxSlp2.AcceptsReturn = True
		Me.txtTxSlp2.AutoSize = False
		Me.txtTxSlp2.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp2.Enabled = False
		Me.txtTxSlp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp2.Location = New System.Drawing.Point(280, 88)
		Me.txtTxSlp2.MaxLength = 0
		Me.txtTxSlp2.Name = "txtTxSlp2"
		Me.txtTxSlp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp2.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp2.TabIndex = 41
		Me.txtTxSlp2.Text = "16"
		Me.txtTxSlp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp1
		'
		Me.txtTxSlp1.AcceptsReturn = True
		Me.txtTxSlp1.AutoSize = False
		Me.txtTxSlp1.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp1.Enabled = False
		Me.txtTxSlp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp1.Location = New System.Drawing.Point(280, 64)
		Me.txtTxSlp1.MaxLength = 0
		Me.txtTxSlp1.Name = "txtTxSlp1"
		Me.txtTxSlp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp1.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp1.TabIndex = 39
		Me.txtTxSlp1.Text = "0"
		Me.txtTxSlp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxSlp0
		'
		Me.txtTxSlp0.AcceptsReturn = True
		Me.txtTxSlp0.AutoSize = False
		Me.txtTxSlp0.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxSlp0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxSlp0.Enabled = False
		Me.txtTxSlp0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxSlp0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxSlp0.Location = New System.Drawing.Point(280, 40)
		Me.txtTxSlp0.MaxLength = 0
		Me.txtTxSlp0.Name = "txtTxSlp0"
		Me.txtTxSlp0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxSlp0.Size = New System.Drawing.Size(41, 19)
		Me.txtTxSlp0.TabIndex = 37
		Me.txtTxSlp0.Text = "0"
		Me.txtTxSlp0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTxOffset
		'
		Me.txtTxOffset.AcceptsReturn = True
		Me.txtTxOffset.AutoSize = False
		Me.txtTxOffset.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxOffset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxOffset.Enabled = False
		Me.txtTxOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxOffset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxOffset.Location = New System.Drawing.Point(280, 8)
		Me.txtTxOffset.MaxLength = 0
		Me.txtTxOffset.Name = "txtTxOffset"
		Me.txtTxOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxOffset.Size = New System.Drawing.Size(41, 19)
		Me.txtTxOffset.TabIndex = 35
		Me.txtTxOffset.Text = "0"
		Me.txtTxOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp15
		'
		Me.txtRxSlp15.AcceptsReturn = True
		Me.txtRxSlp15.AutoSize = False
		Me.txtRxSlp15.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp15.Enabled = False
		Me.txtRxSlp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp15.Location = New System.Drawing.Point(104, 400)
		Me.txtRxSlp15.MaxLength = 0
		Me.txtRxSlp15.Name = "txtRxSlp15"
		Me.txtRxSlp15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp15.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp15.TabIndex = 33
		Me.txtRxSlp15.Text = "16"
		Me.txtRxSlp15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp14
		'
		Me.txtRxSlp14.AcceptsReturn = True
		Me.txtRxSlp14.AutoSize = False
		Me.txtRxSlp14.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp14.Enabled = False
		Me.txtRxSlp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp14.Location = New System.Drawing.Point(104, 376)
		Me.txtRxSlp14.MaxLength = 0
		Me.txtRxSlp14.Name = "txtRxSlp14"
		Me.txtRxSlp14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp14.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp14.TabIndex = 31
		Me.txtRxSlp14.Text = "16"
		Me.txtRxSlp14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp13
		'
		Me.txtRxSlp13.AcceptsReturn = True
		Me.txtRxSlp13.AutoSize = False
		Me.txtRxSlp13.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp13.Enabled = False
		Me.txtRxSlp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp13.Location = New System.Drawing.Point(104, 352)
		Me.txtRxSlp13.MaxLength = 0
		Me.txtRxSlp13.Name = "txtRxSlp13"
		Me.txtRxSlp13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp13.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp13.TabIndex = 29
		Me.txtRxSlp13.Text = "16"
		Me.txtRxSlp13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp12
		'
		Me.txtRxSlp12.AcceptsReturn = True
		Me.txtRxSlp12.AutoSize = False
		Me.txtRxSlp12.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp12.Enabled = False
		Me.txtRxSlp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp12.Location = New System.Drawing.Point(104, 328)
		Me.txtRxSlp12.MaxLength = 0
		Me.txtRxSlp12.Name = "txtRxSlp12"
		Me.txtRxSlp12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp12.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp12.TabIndex = 27
		Me.txtRxSlp12.Text = "16"
		Me.txtRxSlp12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp11
		'
		Me.txtRxSlp11.AcceptsReturn = True
		Me.txtRxSlp11.AutoSize = False
		Me.txtRxSlp11.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp11.Enabled = False
		Me.txtRxSlp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp11.Location = New System.Drawing.Point(104, 304)
		Me.txtRxSlp11.MaxLength = 0
		Me.txtRxSlp11.Name = "txtRxSlp11"
		Me.txtRxSlp11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp11.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp11.TabIndex = 25
		Me.txtRxSlp11.Text = "16"
		Me.txtRxSlp11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp10
		'
		Me.txtRxSlp10.AcceptsReturn = True
		Me.txtRxSlp10.AutoSize = False
		Me.txtRxSlp10.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp10.Enabled = False
		Me.txtRxSlp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp10.Location = New System.Drawing.Point(104, 280)
		Me.txtRxSlp10.MaxLength = 0
		Me.txtRxSlp10.Name = "txtRxSlp10"
		Me.txtRxSlp10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp10.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp10.TabIndex = 23
		Me.txtRxSlp10.Text = "16"
		Me.txtRxSlp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp9
		'
		Me.txtRxSlp9.AcceptsReturn = True
		Me.txtRxSlp9.AutoSize = False
		Me.txtRxSlp9.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp9.Enabled = False
		Me.txtRxSlp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp9.Location = New System.Drawing.Point(104, 256)
		Me.txtRxSlp9.MaxLength = 0
		Me.txtRxSlp9.Name = "txtRxSlp9"
		Me.txtRxSlp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp9.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp9.TabIndex = 21
		Me.txtRxSlp9.Text = "16"
		Me.txtRxSlp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp8
		'
		Me.txtRxSlp8.AcceptsReturn = True
		Me.txtRxSlp8.AutoSize = False
		Me.txtRxSlp8.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp8.Enabled = False
		Me.txtRxSlp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp8.Location = New System.Drawing.Point(104, 232)
		Me.txtRxSlp8.MaxLength = 0
		Me.txtRxSlp8.Name = "txtRxSlp8"
		Me.txtRxSlp8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp8.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp8.TabIndex = 19
		Me.txtRxSlp8.Text = "16"
		Me.txtRxSlp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp7
		'
		Me.txtRxSlp7.AcceptsReturn = True
		Me.txtRxSlp7.AutoSize = False
		Me.txtRxSlp7.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp7.Enabled = False
		Me.txtRxSlp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp7.Location = New System.Drawing.Point(104, 208)
		Me.txtRxSlp7.MaxLength = 0
		Me.txtRxSlp7.Name = "txtRxSlp7"
		Me.txtRxSlp7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp7.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp7.TabIndex = 17
		Me.txtRxSlp7.Text = "16"
		Me.txtRxSlp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp6
		'
		Me.txtRxSlp6.AcceptsReturn = True
		Me.txtRxSlp6.AutoSize = False
		Me.txtRxSlp6.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp6.Enabled = False
		Me.txtRxSlp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp6.Location = New System.Drawing.Point(104, 184)
		Me.txtRxSlp6.MaxLength = 0
		Me.txtRxSlp6.Name = "txtRxSlp6"
		Me.txtRxSlp6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp6.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp6.TabIndex = 15
		Me.txtRxSlp6.Text = "16"
		Me.txtRxSlp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp5
		'
		Me.txtRxSlp5.AcceptsReturn = True
		Me.txtRxSlp5.AutoSize = False
		Me.txtRxSlp5.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp5.Enabled = False
		Me.txtRxSlp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp5.Location = New System.Drawing.Point(104, 160)
		Me.txtRxSlp5.MaxLength = 0
		Me.txtRxSlp5.Name = "txtRxSlp5"
		Me.txtRxSlp5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp5.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp5.TabIndex = 13
		Me.txtRxSlp5.Text = "16"
		Me.txtRxSlp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp4
		'
		Me.txtRxSlp4.AcceptsReturn = True
		Me.txtRxSlp4.AutoSize = False
		Me.txtRxSlp4.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp4.Enabled = False
		Me.txtRxSlp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp4.Location = New System.Drawing.Point(104, 136)
		Me.txtRxSlp4.MaxLength = 0
		Me.txtRxSlp4.Name = "txtRxSlp4"
		Me.txtRxSlp4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp4.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp4.TabIndex = 11
		Me.txtRxSlp4.Text = "16"
		Me.txtRxSlp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp3
		'
		Me.txtRxSlp3.AcceptsReturn = True
		Me.txtRxSlp3.AutoSize = False
		Me.txtRxSlp3.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp3.Enabled = False
		Me.txtRxSlp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp3.Location = New System.Drawing.Point(104, 112)
		Me.txtRxSlp3.MaxLength = 0
		Me.txtRxSlp3.Name = "txtRxSlp3"
		Me.txtRxSlp3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp3.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp3.TabIndex = 9
		Me.txtRxSlp3.Text = "16"
		Me.txtRxSlp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp2
		'
		Me.txtRxSlp2.AcceptsReturn = True
		Me.txtRxSlp2.AutoSize = False
		Me.txtRxSlp2.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp2.Enabled = False
		Me.txtRxSlp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp2.Location = New System.Drawing.Point(104, 88)
		Me.txtRxSlp2.MaxLength = 0
		Me.txtRxSlp2.Name = "txtRxSlp2"
		Me.txtRxSlp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp2.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp2.TabIndex = 7
		Me.txtRxSlp2.Text = "16"
		Me.txtRxSlp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp1
		'
		Me.txtRxSlp1.AcceptsReturn = True
		Me.txtRxSlp1.AutoSize = False
		Me.txtRxSlp1.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp1.Enabled = False
		Me.txtRxSlp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp1.Location = New System.Drawing.Point(104, 64)
		Me.txtRxSlp1.MaxLength = 0
		Me.txtRxSlp1.Name = "txtRxSlp1"
		Me.txtRxSlp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp1.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp1.TabIndex = 5
		Me.txtRxSlp1.Text = "16"
		Me.txtRxSlp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxSlp0
		'
		Me.txtRxSlp0.AcceptsReturn = True
		Me.txtRxSlp0.AutoSize = False
		Me.txtRxSlp0.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxSlp0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxSlp0.Enabled = False
		Me.txtRxSlp0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxSlp0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxSlp0.Location = New System.Drawing.Point(104, 40)
		Me.txtRxSlp0.MaxLength = 0
		Me.txtRxSlp0.Name = "txtRxSlp0"
		Me.txtRxSlp0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxSlp0.Size = New System.Drawing.Size(41, 19)
		Me.txtRxSlp0.TabIndex = 3
		Me.txtRxSlp0.Text = "16"
		Me.txtRxSlp0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRxOffset
		'
		Me.txtRxOffset.AcceptsReturn = True
		Me.txtRxOffset.AutoSize = False
		Me.txtRxOffset.BackColor = System.Drawing.SystemColors.Window
		Me.txtRxOffset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRxOffset.Enabled = False
		Me.txtRxOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRxOffset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRxOffset.Location = New System.Drawing.Point(104, 8)
		Me.txtRxOffset.MaxLength = 0
		Me.txtRxOffset.Name = "txtRxOffset"
		Me.txtRxOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRxOffset.Size = New System.Drawing.Size(41, 19)
		Me.txtRxOffset.TabIndex = 1
		Me.txtRxOffset.Text = "0"
		Me.txtRxOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line3.Location = New System.Drawing.Point(488, 144)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(1, 276)
		Me.Line3.TabIndex = 113
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(488, 144)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(136, 1)
		Me.Line2.TabIndex = 114
		'
		'lblTxSlp35
		'
		Me.lblTxSlp35.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp35.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp35.Location = New System.Drawing.Point(488, 113)
		Me.lblTxSlp35.Name = "lblTxSlp35"
		Me.lblTxSlp35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp35.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp35.TabIndex = 106
		Me.lblTxSlp35.Text = "Tx Slope (35):"
		Me.lblTxSlp35.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp34
		'
		Me.lblTxSlp34.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp34.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp34.Location = New System.Drawing.Point(488, 89)
		Me.lblTxSlp34.Name = "lblTxSlp34"
		Me.lblTxSlp34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp34.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp34.TabIndex = 104
		Me.lblTxSlp34.Text = "Tx Slope (34):"
		Me.lblTxSlp34.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp33
		'
		Me.lblTxSlp33.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp33.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp33.Location = New System.Drawing.Point(488, 65)
		Me.lblTxSlp33.Name = "lblTxSlp33"
		Me.lblTxSlp33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp33.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp33.TabIndex = 102
		Me.lblTxSlp33.Text = "Tx Slope (33):"
		Me.lblTxSlp33.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp32
		'
		Me.lblTxSlp32.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp32.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp32.Location = New System.Drawing.Point(488, 41)
		Me.lblTxSlp32.Name = "lblTxSlp32"
		Me.lblTxSlp32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp32.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp32.TabIndex = 100
		Me.lblTxSlp32.Text = "Tx Slope (32):"
		Me.lblTxSlp32.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(168, 8)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(1, 412)
		Me.Line1.TabIndex = 115
		'
		'lblTxSlp31
		'
		Me.lblTxSlp31.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp31.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp31.Location = New System.Drawing.Point(336, 401)
		Me.lblTxSlp31.Name = "lblTxSlp31"
		Me.lblTxSlp31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp31.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp31.TabIndex = 98
		Me.lblTxSlp31.Text = "Tx Slope (31):"
		Me.lblTxSlp31.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp30
		'
		Me.lblTxSlp30.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp30.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp30.Location = New System.Drawing.Point(336, 377)
		Me.lblTxSlp30.Name = "lblTxSlp30"
		Me.lblTxSlp30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp30.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp30.TabIndex = 96
		Me.lblTxSlp30.Text = "Tx Slope (30):"
		Me.lblTxSlp30.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp29
		'
		Me.lblTxSlp29.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp29.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp29.Location = New System.Drawing.Point(336, 353)
		Me.lblTxSlp29.Name = "lblTxSlp29"
		Me.lblTxSlp29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp29.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp29.TabIndex = 94
		Me.lblTxSlp29.Text = "Tx Slope (29):"
		Me.lblTxSlp29.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp28
		'
		Me.lblTxSlp28.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp28.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp28.Location = New System.Drawing.Point(336, 329)
		Me.lblTxSlp28.Name = "lblTxSlp28"
		Me.lblTxSlp28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp28.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp28.TabIndex = 92
		Me.lblTxSlp28.Text = "Tx Slope (28):"
		Me.lblTxSlp28.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp27
		'
		Me.lblTxSlp27.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp27.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp27.Location = New System.Drawing.Point(336, 304)
		Me.lblTxSlp27.Name = "lblTxSlp27"
		Me.lblTxSlp27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp27.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp27.TabIndex = 90
		Me.lblTxSlp27.Text = "Tx Slope (27):"
		Me.lblTxSlp27.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp26
		'
		Me.lblTxSlp26.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp26.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp26.Location = New System.Drawing.Point(336, 281)
		Me.lblTxSlp26.Name = "lblTxSlp26"
		Me.lblTxSlp26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp26.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp26.TabIndex = 88
		Me.lblTxSlp26.Text = "Tx Slope (26):"
		Me.lblTxSlp26.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp25
		'
		Me.lblTxSlp25.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp25.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp25.Location = New System.Drawing.Point(336, 257)
		Me.lblTxSlp25.Name = "lblTxSlp25"
		Me.lblTxSlp25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp25.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp25.TabIndex = 86
		Me.lblTxSlp25.Text = "Tx Slope (25):"
		Me.lblTxSlp25.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp24
		'
		Me.lblTxSlp24.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp24.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp24.Location = New System.Drawing.Point(336, 233)
		Me.lblTxSlp24.Name = "lblTxSlp24"
		Me.lblTxSlp24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp24.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp24.TabIndex = 84
		Me.lblTxSlp24.Text = "Tx Slope (24):"
		Me.lblTxSlp24.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp23
		'
		Me.lblTxSlp23.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp23.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp23.Location = New System.Drawing.Point(336, 209)
		Me.lblTxSlp23.Name = "lblTxSlp23"
		Me.lblTxSlp23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp23.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp23.TabIndex = 82
		Me.lblTxSlp23.Text = "Tx Slope (23):"
		Me.lblTxSlp23.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp22
		'
		Me.lblTxSlp22.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp22.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp22.Location = New System.Drawing.Point(336, 185)
		Me.lblTxSlp22.Name = "lblTxSlp22"
		Me.lblTxSlp22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp22.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp22.TabIndex = 80
		Me.lblTxSlp22.Text = "Tx Slope (22):"
		Me.lblTxSlp22.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp21
		'
		Me.lblTxSlp21.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp21.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp21.Location = New System.Drawing.Point(336, 161)
		Me.lblTxSlp21.Name = "lblTxSlp21"
		Me.lblTxSlp21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp21.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp21.TabIndex = 78
		Me.lblTxSlp21.Text = "Tx Slope (21):"
		Me.lblTxSlp21.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp20
		'
		Me.lblTxSlp20.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp20.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp20.Location = New System.Drawing.Point(336, 137)
		Me.lblTxSlp20.Name = "lblTxSlp20"
		Me.lblTxSlp20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp20.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp20.TabIndex = 76
		Me.lblTxSlp20.Text = "Tx Slope (20):"
		Me.lblTxSlp20.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp19
		'
		Me.lblTxSlp19.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp19.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp19.Location = New System.Drawing.Point(336, 113)
		Me.lblTxSlp19.Name = "lblTxSlp19"
		Me.lblTxSlp19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp19.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp19.TabIndex = 74
		Me.lblTxSlp19.Text = "Tx Slope (19):"
		Me.lblTxSlp19.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp18
		'
		Me.lblTxSlp18.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp18.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp18.Location = New System.Drawing.Point(336, 89)
		Me.lblTxSlp18.Name = "lblTxSlp18"
		Me.lblTxSlp18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp18.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp18.TabIndex = 72
		Me.lblTxSlp18.Text = "Tx Slope (18):"
		Me.lblTxSlp18.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp17
		'
		Me.lblTxSlp17.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp17.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp17.Location = New System.Drawing.Point(336, 65)
		Me.lblTxSlp17.Name = "lblTxSlp17"
		Me.lblTxSlp17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp17.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp17.TabIndex = 70
		Me.lblTxSlp17.Text = "Tx Slope (17):"
		Me.lblTxSlp17.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp16
		'
		Me.lblTxSlp16.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp16.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp16.Location = New System.Drawing.Point(336, 41)
		Me.lblTxSlp16.Name = "lblTxSlp16"
		Me.lblTxSlp16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp16.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp16.TabIndex = 68
		Me.lblTxSlp16.Text = "Tx Slope (16):"
		Me.lblTxSlp16.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp15
		'
		Me.lblTxSlp15.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp15.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp15.Location = New System.Drawing.Point(184, 400)
		Me.lblTxSlp15.Name = "lblTxSlp15"
		Me.lblTxSlp15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp15.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp15.TabIndex = 66
		Me.lblTxSlp15.Text = "Tx Slope (15):"
		Me.lblTxSlp15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp14
		'
		Me.lblTxSlp14.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp14.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp14.Location = New System.Drawing.Point(184, 376)
		Me.lblTxSlp14.Name = "lblTxSlp14"
		Me.lblTxSlp14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp14.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp14.TabIndex = 64
		Me.lblTxSlp14.Text = "Tx Slope (14):"
		Me.lblTxSlp14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp13
		'
		Me.lblTxSlp13.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp13.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp13.Location = New System.Drawing.Point(184, 352)
		Me.lblTxSlp13.Name = "lblTxSlp13"
		Me.lblTxSlp13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp13.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp13.TabIndex = 62
		Me.lblTxSlp13.Text = "Tx Slope (13):"
		Me.lblTxSlp13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp12
		'
		Me.lblTxSlp12.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp12.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp12.Location = New System.Drawing.Point(184, 328)
		Me.lblTxSlp12.Name = "lblTxSlp12"
		Me.lblTxSlp12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp12.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp12.TabIndex = 60
		Me.lblTxSlp12.Text = "Tx Slope (12):"
		Me.lblTxSlp12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp11
		'
		Me.lblTxSlp11.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp11.Location = New System.Drawing.Point(184, 304)
		Me.lblTxSlp11.Name = "lblTxSlp11"
		Me.lblTxSlp11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp11.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp11.TabIndex = 58
		Me.lblTxSlp11.Text = "Tx Slope (11):"
		Me.lblTxSlp11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp10
		'
		Me.lblTxSlp10.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp10.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp10.Location = New System.Drawing.Point(184, 280)
		Me.lblTxSlp10.Name = "lblTxSlp10"
		Me.lblTxSlp10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp10.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp10.TabIndex = 56
		Me.lblTxSlp10.Text = "Tx Slope (10):"
		Me.lblTxSlp10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp9
		'
		Me.lblTxSlp9.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp9.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp9.Location = New System.Drawing.Point(184, 256)
		Me.lblTxSlp9.Name = "lblTxSlp9"
		Me.lblTxSlp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp9.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp9.TabIndex = 54
		Me.lblTxSlp9.Text = "Tx Slope (9):"
		Me.lblTxSlp9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp8
		'
		Me.lblTxSlp8.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp8.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp8.Location = New System.Drawing.Point(184, 232)
		Me.lblTxSlp8.Name = "lblTxSlp8"
		Me.lblTxSlp8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp8.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp8.TabIndex = 52
		Me.lblTxSlp8.Text = "Tx Slope (8):"
		Me.lblTxSlp8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp7
		'
		Me.lblTxSlp7.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp7.Location = New System.Drawing.Point(184, 208)
		Me.lblTxSlp7.Name = "lblTxSlp7"
		Me.lblTxSlp7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp7.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp7.TabIndex = 50
		Me.lblTxSlp7.Text = "Tx Slope (7):"
		Me.lblTxSlp7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp6
		'
		Me.lblTxSlp6.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp6.Location = New System.Drawing.Point(184, 184)
		Me.lblTxSlp6.Name = "lblTxSlp6"
		Me.lblTxSlp6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp6.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp6.TabIndex = 48
		Me.lblTxSlp6.Text = "Tx Slope (6):"
		Me.lblTxSlp6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp5
		'
		Me.lblTxSlp5.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp5.Location = New System.Drawing.Point(184, 160)
		Me.lblTxSlp5.Name = "lblTxSlp5"
		Me.lblTxSlp5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp5.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp5.TabIndex = 46
		Me.lblTxSlp5.Text = "Tx Slope (5):"
		Me.lblTxSlp5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp4
		'
		Me.lblTxSlp4.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp4.Location = New System.Drawing.Point(184, 136)
		Me.lblTxSlp4.Name = "lblTxSlp4"
		Me.lblTxSlp4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp4.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp4.TabIndex = 44
		Me.lblTxSlp4.Text = "Tx Slope (4):"
		Me.lblTxSlp4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp3
		'
		Me.lblTxSlp3.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp3.Location = New System.Drawing.Point(184, 112)
		Me.lblTxSlp3.Name = "lblTxSlp3"
		Me.lblTxSlp3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp3.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp3.TabIndex = 42
		Me.lblTxSlp3.Text = "Tx Slope (3):"
		Me.lblTxSlp3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp2
		'
		Me.lblTxSlp2.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp2.Location = New System.Drawing.Point(184, 88)
		Me.lblTxSlp2.Name = "lblTxSlp2"
		Me.lblTxSlp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp2.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp2.TabIndex = 40
		Me.lblTxSlp2.Text = "Tx Slope (2):"
		Me.lblTxSlp2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp1
		'
		Me.lblTxSlp1.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp1.Location = New System.Drawing.Point(184, 64)
		Me.lblTxSlp1.Name = "lblTxSlp1"
		Me.lblTxSlp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp1.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp1.TabIndex = 38
		Me.lblTxSlp1.Text = "Tx Slope (1):"
		Me.lblTxSlp1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxSlp0
		'
		Me.lblTxSlp0.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxSlp0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxSlp0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxSlp0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxSlp0.Location = New System.Drawing.Point(184, 41)
		Me.lblTxSlp0.Name = "lblTxSlp0"
		Me.lblTxSlp0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxSlp0.Size = New System.Drawing.Size(89, 17)
		Me.lblTxSlp0.TabIndex = 36
		Me.lblTxSlp0.Text = "Tx Slope (0):"
		Me.lblTxSlp0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblTxOffset
		'
		Me.lblTxOffset.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxOffset.Location = New System.Drawing.Point(184, 8)
		Me.lblTxOffset.Name = "lblTxOffset"
		Me.lblTxOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxOffset.Size = New System.Drawing.Size(89, 17)
		Me.lblTxOffset.TabIndex = 34
		Me.lblTxOffset.Text = "Tx Lin Offset:"
		Me.lblTxOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp15
		'
		Me.lblRxSlp15.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp15.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp15.Location = New System.Drawing.Point(8, 401)
		Me.lblRxSlp15.Name = "lblRxSlp15"
		Me.lblRxSlp15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp15.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp15.TabIndex = 32
		Me.lblRxSlp15.Text = "Rx Slope (15):"
		Me.lblRxSlp15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp14
		'
		Me.lblRxSlp14.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp14.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp14.Location = New System.Drawing.Point(8, 377)
		Me.lblRxSlp14.Name = "lblRxSlp14"
		Me.lblRxSlp14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp14.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp14.TabIndex = 30
		Me.lblRxSlp14.Text = "Rx Slope (14):"
		Me.lblRxSlp14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp13
		'
		Me.lblRxSlp13.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp13.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp13.Location = New System.Drawing.Point(8, 353)
		Me.lblRxSlp13.Name = "lblRxSlp13"
		Me.lblRxSlp13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp13.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp13.TabIndex = 28
		Me.lblRxSlp13.Text = "Rx Slope (13):"
		Me.lblRxSlp13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp12
		'
		Me.lblRxSlp12.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp12.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp12.Location = New System.Drawing.Point(8, 329)
		Me.lblRxSlp12.Name = "lblRxSlp12"
		Me.lblRxSlp12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp12.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp12.TabIndex = 26
		Me.lblRxSlp12.Text = "Rx Slope (12):"
		Me.lblRxSlp12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp11
		'
		Me.lblRxSlp11.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp11.Location = New System.Drawing.Point(8, 304)
		Me.lblRxSlp11.Name = "lblRxSlp11"
		Me.lblRxSlp11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp11.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp11.TabIndex = 24
		Me.lblRxSlp11.Text = "Rx Slope (11):"
		Me.lblRxSlp11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp10
		'
		Me.lblRxSlp10.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp10.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp10.Location = New System.Drawing.Point(8, 281)
		Me.lblRxSlp10.Name = "lblRxSlp10"
		Me.lblRxSlp10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp10.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp10.TabIndex = 22
		Me.lblRxSlp10.Text = "Rx Slope (10):"
		Me.lblRxSlp10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp9
		'
		Me.lblRxSlp9.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp9.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp9.Location = New System.Drawing.Point(8, 257)
		Me.lblRxSlp9.Name = "lblRxSlp9"
		Me.lblRxSlp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp9.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp9.TabIndex = 20
		Me.lblRxSlp9.Text = "Rx Slope (9):"
		Me.lblRxSlp9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp8
		'
		Me.lblRxSlp8.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp8.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp8.Location = New System.Drawing.Point(8, 233)
		Me.lblRxSlp8.Name = "lblRxSlp8"
		Me.lblRxSlp8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp8.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp8.TabIndex = 18
		Me.lblRxSlp8.Text = "Rx Slope (8):"
		Me.lblRxSlp8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp7
		'
		Me.lblRxSlp7.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp7.Location = New System.Drawing.Point(8, 209)
		Me.lblRxSlp7.Name = "lblRxSlp7"
		Me.lblRxSlp7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp7.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp7.TabIndex = 16
		Me.lblRxSlp7.Text = "Rx Slope (7):"
		Me.lblRxSlp7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp6
		'
		Me.lblRxSlp6.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp6.Location = New System.Drawing.Point(8, 185)
		Me.lblRxSlp6.Name = "lblRxSlp6"
		Me.lblRxSlp6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp6.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp6.TabIndex = 14
		Me.lblRxSlp6.Text = "Rx Slope (6):"
		Me.lblRxSlp6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp5
		'
		Me.lblRxSlp5.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp5.Location = New System.Drawing.Point(8, 161)
		Me.lblRxSlp5.Name = "lblRxSlp5"
		Me.lblRxSlp5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp5.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp5.TabIndex = 12
		Me.lblRxSlp5.Text = "Rx Slope (5):"
		Me.lblRxSlp5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp4
		'
		Me.lblRxSlp4.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp4.Location = New System.Drawing.Point(8, 137)
		Me.lblRxSlp4.Name = "lblRxSlp4"
		Me.lblRxSlp4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp4.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp4.TabIndex = 10
		Me.lblRxSlp4.Text = "Rx Slope (4):"
		Me.lblRxSlp4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp3
		'
		Me.lblRxSlp3.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp3.Location = New System.Drawing.Point(8, 113)
		Me.lblRxSlp3.Name = "lblRxSlp3"
		Me.lblRxSlp3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp3.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp3.TabIndex = 8
		Me.lblRxSlp3.Text = "Rx Slope (3):"
		Me.lblRxSlp3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp2
		'
		Me.lblRxSlp2.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp2.Location = New System.Drawing.Point(8, 89)
		Me.lblRxSlp2.Name = "lblRxSlp2"
		Me.lblRxSlp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp2.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp2.TabIndex = 6
		Me.lblRxSlp2.Text = "Rx Slope (2):"
		Me.lblRxSlp2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp1
		'
		Me.lblRxSlp1.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp1.Location = New System.Drawing.Point(8, 65)
		Me.lblRxSlp1.Name = "lblRxSlp1"
		Me.lblRxSlp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp1.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp1.TabIndex = 4
		Me.lblRxSlp1.Text = "Rx Slope (1):"
		Me.lblRxSlp1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxSlp0
		'
		Me.lblRxSlp0.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxSlp0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxSlp0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxSlp0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxSlp0.Location = New System.Drawing.Point(8, 41)
		Me.lblRxSlp0.Name = "lblRxSlp0"
		Me.lblRxSlp0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxSlp0.Size = New System.Drawing.Size(89, 17)
		Me.lblRxSlp0.TabIndex = 2
		Me.lblRxSlp0.Text = "Rx Slope (0):"
		Me.lblRxSlp0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblRxOffset
		'
		Me.lblRxOffset.BackColor = System.Drawing.SystemColors.Control
		Me.lblRxOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRxOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRxOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRxOffset.Location = New System.Drawing.Point(8, 8)
		Me.lblRxOffset.Name = "lblRxOffset"
		Me.lblRxOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRxOffset.Size = New System.Drawing.Size(89, 17)
		Me.lblRxOffset.TabIndex = 0
		Me.lblRxOffset.Text = "Rx Lin Offset:"
		Me.lblRxOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'FormCDMA1X_LoadCAGC
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(631, 424)
		Me.Controls.Add(Me.cmdRestoreValues)
		Me.Controls.Add(Me.cmdSaveValues)
		Me.Controls.Add(Me.cmdLoadCAGC)
		Me.Controls.Add(Me.optLoadCustom)
		Me.Controls.Add(Me.optLoadStraightLine)
		Me.Controls.Add(Me.txtTxSlp35)
		Me.Controls.Add(Me.txtTxSlp34)
		Me.Controls.Add(Me.txtTxSlp33)
		Me.Controls.Add(Me.txtTxSlp32)
		Me.Controls.Add(Me.txtTxSlp31)
		Me.Controls.Add(Me.txtTxSlp30)
		Me.Controls.Add(Me.txtTxSlp29)
		Me.Controls.Add(Me.txtTxSlp28)
		Me.Controls.Add(Me.txtTxSlp27)
		Me.Controls.Add(Me.txtTxSlp26)
		Me.Controls.Add(Me.txtTxSlp25)
		Me.Controls.Add(Me.txtTxSlp24)
		Me.Controls.Add(Me.txtTxSlp23)
		Me.Controls.Add(Me.txtTxSlp22)
		Me.Controls.Add(Me.txtTxSlp21)
		Me.Controls.Add(Me.txtTxSlp20)
		Me.Controls.Add(Me.txtTxSlp19)
		Me.Controls.Add(Me.txtTxSlp18)
		Me.Controls.Add(Me.txtTxSlp17)
		Me.Controls.Add(Me.txtTxSlp16)
		Me.Controls.Add(Me.txtTxSlp15)
		Me.Controls.Add(Me.txtTxSlp14)
		Me.Controls.Add(Me.txtTxSlp13)
		Me.Controls.Add(Me.txtTxSlp12)
		Me.Controls.Add(Me.txtTxSlp11)
		Me.Controls.Add(Me.txtTxSlp10)
		Me.Controls.Add(Me.txtTxSlp9)
		Me.Controls.Add(Me.txtTxSlp8)
		Me.Controls.Add(Me.txtTxSlp7)
		Me.Controls.Add(Me.txtTxSlp6)
		Me.Controls.Add(Me.txtTxSlp5)
		Me.Controls.Add(Me.txtTxSlp4)
		Me.Controls.Add(Me.txtTxSlp3)
		Me.Controls.Add(Me.txtTxSlp2)
		Me.Controls.Add(Me.txtTxSlp1)
		Me.Controls.Add(Me.txtTxSlp0)
		Me.Controls.Add(Me.txtTxOffset)
		Me.Controls.Add(Me.txtRxSlp15)
		Me.Controls.Add(Me.txtRxSlp14)
		Me.Controls.Add(Me.txtRxSlp13)
		Me.Controls.Add(Me.txtRxSlp12)
		Me.Controls.Add(Me.txtRxSlp11)
		Me.Controls.Add(Me.txtRxSlp10)
		Me.Controls.Add(Me.txtRxSlp9)
		Me.Controls.Add(Me.txtRxSlp8)
		Me.Controls.Add(Me.txtRxSlp7)
		Me.Controls.Add(Me.txtRxSlp6)
		Me.Controls.Add(Me.txtRxSlp5)
		Me.Controls.Add(Me.txtRxSlp4)
		Me.Controls.Add(Me.txtRxSlp3)
		Me.Controls.Add(Me.txtRxSlp2)
		Me.Controls.Add(Me.txtRxSlp1)
		Me.Controls.Add(Me.txtRxSlp0)
		Me.Controls.Add(Me.txtRxOffset)
		Me.Controls.Add(Me.Line3)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.lblTxSlp35)
		Me.Controls.Add(Me.lblTxSlp34)
		Me.Controls.Add(Me.lblTxSlp33)
		Me.Controls.Add(Me.lblTxSlp32)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.lblTxSlp31)
		Me.Controls.Add(Me.lblTxSlp30)
		Me.Controls.Add(Me.lblTxSlp29)
		Me.Controls.Add(Me.lblTxSlp28)
		Me.Controls.Add(Me.lblTxSlp27)
		Me.Controls.Add(Me.lblTxSlp26)
		Me.Controls.Add(Me.lblTxSlp25)
		Me.Controls.Add(Me.lblTxSlp24)
		Me.Controls.Add(Me.lblTxSlp23)
		Me.Controls.Add(Me.lblTxSlp22)
		Me.Controls.Add(Me.lblTxSlp21)
		Me.Controls.Add(Me.lblTxSlp20)
		Me.Controls.Add(Me.lblTxSlp19)
		Me.Controls.Add(Me.lblTxSlp18)
		Me.Controls.Add(Me.lblTxSlp17)
		Me.Controls.Add(Me.lblTxSlp16)
		Me.Controls.Add(Me.lblTxSlp15)
		Me.Controls.Add(Me.lblTxSlp14)
		Me.Controls.Add(Me.lblTxSlp13)
		Me.Controls.Add(Me.lblTxSlp12)
		Me.Controls.Add(Me.lblTxSlp11)
		Me.Controls.Add(Me.lblTxSlp10)
		Me.Controls.Add(Me.lblTxSlp9)
		Me.Controls.Add(Me.lblTxSlp8)
		Me.Controls.Add(Me.lblTxSlp7)
		Me.Controls.Add(Me.lblTxSlp6)
		Me.Controls.Add(Me.lblTxSlp5)
		Me.Controls.Add(Me.lblTxSlp4)
		Me.Controls.Add(Me.lblTxSlp3)
		Me.Controls.Add(Me.lblTxSlp2)
		Me.Controls.Add(Me.lblTxSlp1)
		Me.Controls.Add(Me.lblTxSlp0)
		Me.Controls.Add(Me.lblTxOffset)
		Me.Controls.Add(Me.lblRxSlp15)
		Me.Controls.Add(Me.lblRxSlp14)
		Me.Controls.Add(Me.lblRxSlp13)
		Me.Controls.Add(Me.lblRxSlp12)
		Me.Controls.Add(Me.lblRxSlp11)
		Me.Controls.Add(Me.lblRxSlp10)
		Me.Controls.Add(Me.lblRxSlp9)
		Me.Controls.Add(Me.lblRxSlp8)
		Me.Controls.Add(Me.lblRxSlp7)
		Me.Controls.Add(Me.lblRxSlp6)
		Me.Controls.Add(Me.lblRxSlp5)
		Me.Controls.Add(Me.lblRxSlp4)
		Me.Controls.Add(Me.lblRxSlp3)
		Me.Controls.Add(Me.lblRxSlp2)
		Me.Controls.Add(Me.lblRxSlp1)
		Me.Controls.Add(Me.lblRxSlp0)
		Me.Controls.Add(Me.lblRxOffset)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 195)
		Me.MaximizeBox = False
		Me.Name = "FormCDMA1X_LoadCAGC"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "LoadCAGC"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
