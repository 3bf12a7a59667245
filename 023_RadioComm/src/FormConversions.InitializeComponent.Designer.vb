Partial Class FormConversions
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmDecTo6_9 = New System.Windows.Forms.GroupBox()
        Me.cmdGo6_9 = New System.Windows.Forms.Button()
        Me.txtResult6_9 = New System.Windows.Forms.TextBox()
        Me.txtDec6_9 = New System.Windows.Forms.TextBox()
        Me.lblResult6_9 = New System.Windows.Forms.Label()
        Me.lblDec6_9 = New System.Windows.Forms.Label()
        Me.frm6_9toDec = New System.Windows.Forms.GroupBox()
        Me.txt6_9Dec = New System.Windows.Forms.TextBox()
        Me.txtResult6_9Dec = New System.Windows.Forms.TextBox()
        Me.cmdGo6_9Dec = New System.Windows.Forms.Button()
        Me.lbl6_9Dec = New System.Windows.Forms.Label()
        Me.lblResult6_9Dec = New System.Windows.Forms.Label()
        Me.cmdClear6_9 = New System.Windows.Forms.Button()
        Me.frmDecTo5_2 = New System.Windows.Forms.GroupBox()
        Me.txtDec5_2 = New System.Windows.Forms.TextBox()
        Me.txtResult5_2 = New System.Windows.Forms.TextBox()
        Me.cmdGo5_2 = New System.Windows.Forms.Button()
        Me.lblDec5_2 = New System.Windows.Forms.Label()
        Me.lblResult5_2 = New System.Windows.Forms.Label()
        Me.frm5_2ToDec = New System.Windows.Forms.GroupBox()
        Me.cmdGo5_2Dec = New System.Windows.Forms.Button()
        Me.txtResult5_2Dec = New System.Windows.Forms.TextBox()
        Me.txt5_2Dec = New System.Windows.Forms.TextBox()
        Me.lblResult5_2Dec = New System.Windows.Forms.Label()
        Me.lbl5_2Dec = New System.Windows.Forms.Label()
        Me.cmdClear5_2 = New System.Windows.Forms.Button()
        Me.cmdClearUARFCN = New System.Windows.Forms.Button()
        Me.frmBaseConv = New System.Windows.Forms.GroupBox()
        Me.txtBaseConv = New System.Windows.Forms.TextBox()
        Me.optBaseDec = New System.Windows.Forms.RadioButton()
        Me.optBaseHex = New System.Windows.Forms.RadioButton()
        Me.optBaseBin = New System.Windows.Forms.RadioButton()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.frmSelectRange = New System.Windows.Forms.GroupBox()
        Me.optiDEN = New System.Windows.Forms.RadioButton()
        Me.optCDMA1800 = New System.Windows.Forms.RadioButton()
        Me.optAMPS = New System.Windows.Forms.RadioButton()
        Me.optTDMA1900 = New System.Windows.Forms.RadioButton()
        Me.optTDMA800 = New System.Windows.Forms.RadioButton()
        Me.optGSM450 = New System.Windows.Forms.RadioButton()
        Me.optGSM850 = New System.Windows.Forms.RadioButton()
        Me.optGSM900 = New System.Windows.Forms.RadioButton()
        Me.optGSM1800 = New System.Windows.Forms.RadioButton()
        Me.optGSM1900 = New System.Windows.Forms.RadioButton()
        Me.optCDMA800 = New System.Windows.Forms.RadioButton()
        Me.optCDMA1900 = New System.Windows.Forms.RadioButton()
        Me.frmChan2Freq = New System.Windows.Forms.GroupBox()
        Me.txtChan2FreqRx = New System.Windows.Forms.TextBox()
        Me.txtChan2FreqChan = New System.Windows.Forms.TextBox()
        Me.cmdChan2Freq = New System.Windows.Forms.Button()
        Me.txtChan2FreqTx = New System.Windows.Forms.TextBox()
        Me.lblChan2Freq = New System.Windows.Forms.Label()
        Me.lblChan2FreqRx = New System.Windows.Forms.Label()
        Me.lblChan2FreqTx = New System.Windows.Forms.Label()
        Me.frmFreq2Chan = New System.Windows.Forms.GroupBox()
        Me.txtFreq2ChanFreq = New System.Windows.Forms.TextBox()
        Me.txtFreq2ChanResult = New System.Windows.Forms.TextBox()
        Me.cmdFreq2Chan = New System.Windows.Forms.Button()
        Me.optRx = New System.Windows.Forms.RadioButton()
        Me.optTx = New System.Windows.Forms.RadioButton()
        Me.lblFreq2Chan = New System.Windows.Forms.Label()
        Me.lblFreq2ChanResult = New System.Windows.Forms.Label()
        Me.cmdClear11_4 = New System.Windows.Forms.Button()
        Me.cmdClear4_11 = New System.Windows.Forms.Button()
        Me.frm4_11ToDec = New System.Windows.Forms.GroupBox()
        Me.txt4_11Dec = New System.Windows.Forms.TextBox()
        Me.txtResult4_11Dec = New System.Windows.Forms.TextBox()
        Me.cmdGo4_11Dec = New System.Windows.Forms.Button()
        Me.lbl4_11Dec = New System.Windows.Forms.Label()
        Me.lblResult4_11Dec = New System.Windows.Forms.Label()
        Me.frm11_4ToDec = New System.Windows.Forms.GroupBox()
        Me.cmdGo11_4Dec = New System.Windows.Forms.Button()
        Me.txtResult11_4Dec = New System.Windows.Forms.TextBox()
        Me.txt11_4Dec = New System.Windows.Forms.TextBox()
        Me.lblResult11_4Dec = New System.Windows.Forms.Label()
        Me.lbl11_4Dec = New System.Windows.Forms.Label()
        Me.frmDecTo4_11 = New System.Windows.Forms.GroupBox()
        Me.cmdGo4_11 = New System.Windows.Forms.Button()
        Me.txtResult4_11 = New System.Windows.Forms.TextBox()
        Me.txtDec4_11 = New System.Windows.Forms.TextBox()
        Me.lblResult4_11 = New System.Windows.Forms.Label()
        Me.lblDec4_11 = New System.Windows.Forms.Label()
        Me.frmDecTo11_4 = New System.Windows.Forms.GroupBox()
        Me.txtDec11_4 = New System.Windows.Forms.TextBox()
        Me.txtResult11_4 = New System.Windows.Forms.TextBox()
        Me.cmdGo11_4 = New System.Windows.Forms.Button()
        Me.lblDec11_4 = New System.Windows.Forms.Label()
        Me.lblResult11_4 = New System.Windows.Forms.Label()
        Me.frmUARFCN2Freq = New System.Windows.Forms.GroupBox()
        Me.cmdUARFCN2Freq = New System.Windows.Forms.Button()
        Me.txtUARFCN2FreqChan = New System.Windows.Forms.TextBox()
        Me.txtUARFCN2Freq = New System.Windows.Forms.TextBox()
        Me.lblUARFCN2FreqRx = New System.Windows.Forms.Label()
        Me.lblUARFCN2Freq = New System.Windows.Forms.Label()
        Me.frmFreq2UARFCN = New System.Windows.Forms.GroupBox()
        Me.cmdFreq2UARFCN = New System.Windows.Forms.Button()
        Me.txtFreq2UARFCNResult = New System.Windows.Forms.TextBox()
        Me.txtFreq2UARFCNFreq = New System.Windows.Forms.TextBox()
        Me.lblFreq2UARFCNResult = New System.Windows.Forms.Label()
        Me.lblFreq2UARFCN = New System.Windows.Forms.Label()
        Me.frmHex2ASCII = New System.Windows.Forms.GroupBox()
        Me.cmdASCIIToHex = New System.Windows.Forms.Button()
        Me.txtHexToASCII = New System.Windows.Forms.TextBox()
        Me.cmdHexToASCII = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdClearHexToASCII = New System.Windows.Forms.Button()
        Me.frmDecTo6_9.SuspendLayout()
        Me.frm6_9toDec.SuspendLayout()
        Me.frmDecTo5_2.SuspendLayout()
        Me.frm5_2ToDec.SuspendLayout()
        Me.frmBaseConv.SuspendLayout()
        Me.frmSelectRange.SuspendLayout()
        Me.frmChan2Freq.SuspendLayout()
        Me.frmFreq2Chan.SuspendLayout()
        Me.frm4_11ToDec.SuspendLayout()
        Me.frm11_4ToDec.SuspendLayout()
        Me.frmDecTo4_11.SuspendLayout()
        Me.frmDecTo11_4.SuspendLayout()
        Me.frmUARFCN2Freq.SuspendLayout()
        Me.frmFreq2UARFCN.SuspendLayout()
        Me.frmHex2ASCII.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmDecTo6_9
        '
        Me.frmDecTo6_9.BackColor = System.Drawing.SystemColors.Control
        Me.frmDecTo6_9.Controls.Add(Me.cmdGo6_9)
        Me.frmDecTo6_9.Controls.Add(Me.txtResult6_9)
        Me.frmDecTo6_9.Controls.Add(Me.txtDec6_9)
        Me.frmDecTo6_9.Controls.Add(Me.lblResult6_9)
        Me.frmDecTo6_9.Controls.Add(Me.lblDec6_9)
        Me.frmDecTo6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDecTo6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDecTo6_9.Location = New System.Drawing.Point(216, 352)
        Me.frmDecTo6_9.Name = "frmDecTo6_9"
        Me.frmDecTo6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo6_9.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo6_9.TabIndex = 94
        Me.frmDecTo6_9.TabStop = False
        Me.frmDecTo6_9.Text = "Decimal to 6.9 Format"
        '
        'cmdGo6_9
        '
        Me.cmdGo6_9.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo6_9.Location = New System.Drawing.Point(16, 40)
        Me.cmdGo6_9.Name = "cmdGo6_9"
        Me.cmdGo6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo6_9.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo6_9.TabIndex = 97
        Me.cmdGo6_9.Text = "Go"
        '
        'txtResult6_9
        '
        Me.txtResult6_9.AcceptsReturn = True
        Me.txtResult6_9.AutoSize = False
        Me.txtResult6_9.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult6_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult6_9.Enabled = False
        Me.txtResult6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult6_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult6_9.Location = New System.Drawing.Point(120, 40)
        Me.txtResult6_9.MaxLength = 0
        Me.txtResult6_9.Name = "txtResult6_9"
        Me.txtResult6_9.ReadOnly = True
        Me.txtResult6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult6_9.Size = New System.Drawing.Size(41, 19)
        Me.txtResult6_9.TabIndex = 96
        Me.txtResult6_9.Text = ""
        Me.txtResult6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDec6_9
        '
        Me.txtDec6_9.AcceptsReturn = True
        Me.txtDec6_9.AutoSize = False
        Me.txtDec6_9.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec6_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec6_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec6_9.Location = New System.Drawing.Point(120, 16)
        Me.txtDec6_9.MaxLength = 0
        Me.txtDec6_9.Name = "txtDec6_9"
        Me.txtDec6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec6_9.Size = New System.Drawing.Size(40, 19)
        Me.txtDec6_9.TabIndex = 95
        Me.txtDec6_9.Text = ""
        Me.txtDec6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResult6_9
        '
        Me.lblResult6_9.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult6_9.Location = New System.Drawing.Point(59, 44)
        Me.lblResult6_9.Name = "lblResult6_9"
        Me.lblResult6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult6_9.Size = New System.Drawing.Size(53, 17)
        Me.lblResult6_9.TabIndex = 99
        Me.lblResult6_9.Text = "6.9 Result: "
        Me.lblResult6_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDec6_9
        '
        Me.lblDec6_9.BackColor = System.Drawing.SystemColors.Control
        Me.lblDec6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDec6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDec6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDec6_9.Location = New System.Drawing.Point(8, 19)
        Me.lblDec6_9.Name = "lblDec6_9"
        Me.lblDec6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDec6_9.Size = New System.Drawing.Size(107, 17)
        Me.lblDec6_9.TabIndex = 98
        Me.lblDec6_9.Text = "Enter Decimal Value: "
        Me.lblDec6_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frm6_9toDec
        '
        Me.frm6_9toDec.BackColor = System.Drawing.SystemColors.Control
        Me.frm6_9toDec.Controls.Add(Me.txt6_9Dec)
        Me.frm6_9toDec.Controls.Add(Me.txtResult6_9Dec)
        Me.frm6_9toDec.Controls.Add(Me.cmdGo6_9Dec)
        Me.frm6_9toDec.Controls.Add(Me.lbl6_9Dec)
        Me.frm6_9toDec.Controls.Add(Me.lblResult6_9Dec)
        Me.frm6_9toDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm6_9toDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm6_9toDec.Location = New System.Drawing.Point(384, 352)
        Me.frm6_9toDec.Name = "frm6_9toDec"
        Me.frm6_9toDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm6_9toDec.Size = New System.Drawing.Size(169, 67)
        Me.frm6_9toDec.TabIndex = 88
        Me.frm6_9toDec.TabStop = False
        Me.frm6_9toDec.Text = "6.9 Format to Decimal"
        '
        'txt6_9Dec
        '
        Me.txt6_9Dec.AcceptsReturn = True
        Me.txt6_9Dec.AutoSize = False
        Me.txt6_9Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt6_9Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6_9Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6_9Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt6_9Dec.MaxLength = 0
        Me.txt6_9Dec.Name = "txt6_9Dec"
        Me.txt6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt6_9Dec.Size = New System.Drawing.Size(40, 19)
        Me.txt6_9Dec.TabIndex = 91
        Me.txt6_9Dec.Text = ""
        Me.txt6_9Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult6_9Dec
        '
        Me.txtResult6_9Dec.AcceptsReturn = True
        Me.txtResult6_9Dec.AutoSize = False
        Me.txtResult6_9Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult6_9Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult6_9Dec.Enabled = False
        Me.txtResult6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult6_9Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult6_9Dec.Location = New System.Drawing.Point(120, 40)
        Me.txtResult6_9Dec.MaxLength = 0
        Me.txtResult6_9Dec.Name = "txtResult6_9Dec"
        Me.txtResult6_9Dec.ReadOnly = True
        Me.txtResult6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult6_9Dec.Size = New System.Drawing.Size(41, 19)
        Me.txtResult6_9Dec.TabIndex = 90
        Me.txtResult6_9Dec.Text = ""
        Me.txtResult6_9Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGo6_9Dec
        '
        Me.cmdGo6_9Dec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo6_9Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo6_9Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo6_9Dec.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo6_9Dec.Name = "cmdGo6_9Dec"
        Me.cmdGo6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo6_9Dec.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo6_9Dec.TabIndex = 89
        Me.cmdGo6_9Dec.Text = "Go"
        '
        'lbl6_9Dec
        '
        Me.lbl6_9Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_9Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_9Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl6_9Dec.Location = New System.Drawing.Point(8, 19)
        Me.lbl6_9Dec.Name = "lbl6_9Dec"
        Me.lbl6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl6_9Dec.Size = New System.Drawing.Size(107, 17)
        Me.lbl6_9Dec.TabIndex = 93
        Me.lbl6_9Dec.Text = "Enter 6.9 Number: "
        Me.lbl6_9Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResult6_9Dec
        '
        Me.lblResult6_9Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult6_9Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult6_9Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult6_9Dec.Location = New System.Drawing.Point(59, 44)
        Me.lblResult6_9Dec.Name = "lblResult6_9Dec"
        Me.lblResult6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult6_9Dec.Size = New System.Drawing.Size(57, 17)
        Me.lblResult6_9Dec.TabIndex = 92
        Me.lblResult6_9Dec.Text = "Dec Result: "
        Me.lblResult6_9Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClear6_9
        '
        Me.cmdClear6_9.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear6_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear6_9.Location = New System.Drawing.Point(560, 376)
        Me.cmdClear6_9.Name = "cmdClear6_9"
        Me.cmdClear6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear6_9.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear6_9.TabIndex = 87
        Me.cmdClear6_9.Text = "Clear"
        '
        'frmDecTo5_2
        '
        Me.frmDecTo5_2.BackColor = System.Drawing.SystemColors.Control
        Me.frmDecTo5_2.Controls.Add(Me.txtDec5_2)
        Me.frmDecTo5_2.Controls.Add(Me.txtResult5_2)
        Me.frmDecTo5_2.Controls.Add(Me.cmdGo5_2)
        Me.frmDecTo5_2.Controls.Add(Me.lblDec5_2)
        Me.frmDecTo5_2.Controls.Add(Me.lblResult5_2)
        Me.frmDecTo5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDecTo5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDecTo5_2.Location = New System.Drawing.Point(216, 280)
        Me.frmDecTo5_2.Name = "frmDecTo5_2"
        Me.frmDecTo5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo5_2.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo5_2.TabIndex = 81
        Me.frmDecTo5_2.TabStop = False
        Me.frmDecTo5_2.Text = "Decimal to 5.2 Format"
        '
        'txtDec5_2
        '
        Me.txtDec5_2.AcceptsReturn = True
        Me.txtDec5_2.AutoSize = False
        Me.txtDec5_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec5_2.Location = New System.Drawing.Point(120, 16)
        Me.txtDec5_2.MaxLength = 0
        Me.txtDec5_2.Name = "txtDec5_2"
        Me.txtDec5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec5_2.Size = New System.Drawing.Size(40, 19)
        Me.txtDec5_2.TabIndex = 84
        Me.txtDec5_2.Text = ""
        Me.txtDec5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult5_2
        '
        Me.txtResult5_2.AcceptsReturn = True
        Me.txtResult5_2.AutoSize = False
        Me.txtResult5_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult5_2.Enabled = False
        Me.txtResult5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult5_2.Location = New System.Drawing.Point(120, 40)
        Me.txtResult5_2.MaxLength = 0
        Me.txtResult5_2.Name = "txtResult5_2"
        Me.txtResult5_2.ReadOnly = True
        Me.txtResult5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult5_2.Size = New System.Drawing.Size(41, 19)
        Me.txtResult5_2.TabIndex = 83
        Me.txtResult5_2.Text = ""
        Me.txtResult5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGo5_2
        '
        Me.cmdGo5_2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo5_2.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo5_2.Name = "cmdGo5_2"
        Me.cmdGo5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo5_2.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo5_2.TabIndex = 82
        Me.cmdGo5_2.Text = "Go"
        '
        'lblDec5_2
        '
        Me.lblDec5_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDec5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDec5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDec5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDec5_2.Location = New System.Drawing.Point(8, 19)
        Me.lblDec5_2.Name = "lblDec5_2"
        Me.lblDec5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDec5_2.Size = New System.Drawing.Size(107, 17)
        Me.lblDec5_2.TabIndex = 86
        Me.lblDec5_2.Text = "Enter Decimal Value: "
        Me.lblDec5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResult5_2
        '
        Me.lblResult5_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult5_2.Location = New System.Drawing.Point(59, 44)
        Me.lblResult5_2.Name = "lblResult5_2"
        Me.lblResult5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult5_2.Size = New System.Drawing.Size(53, 17)
        Me.lblResult5_2.TabIndex = 85
        Me.lblResult5_2.Text = "5.2 Result: "
        Me.lblResult5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frm5_2ToDec
        '
        Me.frm5_2ToDec.BackColor = System.Drawing.SystemColors.Control
        Me.frm5_2ToDec.Controls.Add(Me.cmdGo5_2Dec)
        Me.frm5_2ToDec.Controls.Add(Me.txtResult5_2Dec)
        Me.frm5_2ToDec.Controls.Add(Me.txt5_2Dec)
        Me.frm5_2ToDec.Controls.Add(Me.lblResult5_2Dec)
        Me.frm5_2ToDec.Controls.Add(Me.lbl5_2Dec)
        Me.frm5_2ToDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm5_2ToDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm5_2ToDec.Location = New System.Drawing.Point(384, 280)
        Me.frm5_2ToDec.Name = "frm5_2ToDec"
        Me.frm5_2ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm5_2ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm5_2ToDec.TabIndex = 75
        Me.frm5_2ToDec.TabStop = False
        Me.frm5_2ToDec.Text = "5.2 Format to Decimal"
        '
        'cmdGo5_2Dec
        '
        Me.cmdGo5_2Dec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo5_2Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo5_2Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo5_2Dec.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo5_2Dec.Name = "cmdGo5_2Dec"
        Me.cmdGo5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo5_2Dec.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo5_2Dec.TabIndex = 78
        Me.cmdGo5_2Dec.Text = "Go"
        '
        'txtResult5_2Dec
        '
        Me.txtResult5_2Dec.AcceptsReturn = True
        Me.txtResult5_2Dec.AutoSize = False
        Me.txtResult5_2Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult5_2Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult5_2Dec.Enabled = False
        Me.txtResult5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult5_2Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult5_2Dec.Location = New System.Drawing.Point(120, 40)
        Me.txtResult5_2Dec.MaxLength = 0
        Me.txtResult5_2Dec.Name = "txtResult5_2Dec"
        Me.txtResult5_2Dec.ReadOnly = True
        Me.txtResult5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult5_2Dec.Size = New System.Drawing.Size(41, 19)
        Me.txtResult5_2Dec.TabIndex = 77
        Me.txtResult5_2Dec.Text = ""
        Me.txtResult5_2Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5_2Dec
        '
        Me.txt5_2Dec.AcceptsReturn = True
        Me.txt5_2Dec.AutoSize = False
        Me.txt5_2Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt5_2Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5_2Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt5_2Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt5_2Dec.MaxLength = 0
        Me.txt5_2Dec.Name = "txt5_2Dec"
        Me.txt5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt5_2Dec.Size = New System.Drawing.Size(40, 19)
        Me.txt5_2Dec.TabIndex = 76
        Me.txt5_2Dec.Text = ""
        Me.txt5_2Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResult5_2Dec
        '
        Me.lblResult5_2Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult5_2Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult5_2Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult5_2Dec.Location = New System.Drawing.Point(59, 44)
        Me.lblResult5_2Dec.Name = "lblResult5_2Dec"
        Me.lblResult5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult5_2Dec.Size = New System.Drawing.Size(57, 17)
        Me.lblResult5_2Dec.TabIndex = 80
        Me.lblResult5_2Dec.Text = "Dec Result: "
        Me.lblResult5_2Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl5_2Dec
        '
        Me.lbl5_2Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_2Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_2Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl5_2Dec.Location = New System.Drawing.Point(8, 19)
        Me.lbl5_2Dec.Name = "lbl5_2Dec"
        Me.lbl5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5_2Dec.Size = New System.Drawing.Size(107, 17)
        Me.lbl5_2Dec.TabIndex = 79
        Me.lbl5_2Dec.Text = "Enter 5.2 Number: "
        Me.lbl5_2Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClear5_2
        '
        Me.cmdClear5_2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear5_2.Location = New System.Drawing.Point(560, 304)
        Me.cmdClear5_2.Name = "cmdClear5_2"
        Me.cmdClear5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear5_2.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear5_2.TabIndex = 74
        Me.cmdClear5_2.Text = "Clear"
        '
        'cmdClearUARFCN
        '
        Me.cmdClearUARFCN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearUARFCN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearUARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearUARFCN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearUARFCN.Location = New System.Drawing.Point(560, 240)
        Me.cmdClearUARFCN.Name = "cmdClearUARFCN"
        Me.cmdClearUARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearUARFCN.Size = New System.Drawing.Size(49, 25)
        Me.cmdClearUARFCN.TabIndex = 68
        Me.cmdClearUARFCN.Text = "Clear"
        '
        'frmBaseConv
        '
        Me.frmBaseConv.BackColor = System.Drawing.SystemColors.Control
        Me.frmBaseConv.Controls.Add(Me.txtBaseConv)
        Me.frmBaseConv.Controls.Add(Me.optBaseDec)
        Me.frmBaseConv.Controls.Add(Me.optBaseHex)
        Me.frmBaseConv.Controls.Add(Me.optBaseBin)
        Me.frmBaseConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBaseConv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBaseConv.Location = New System.Drawing.Point(16, 0)
        Me.frmBaseConv.Name = "frmBaseConv"
        Me.frmBaseConv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBaseConv.Size = New System.Drawing.Size(433, 73)
        Me.frmBaseConv.TabIndex = 63
        Me.frmBaseConv.TabStop = False
        Me.frmBaseConv.Text = "Base Conversion"
        '
        'txtBaseConv
        '
        Me.txtBaseConv.AcceptsReturn = True
        Me.txtBaseConv.AutoSize = False
        Me.txtBaseConv.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseConv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaseConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseConv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBaseConv.Location = New System.Drawing.Point(8, 22)
        Me.txtBaseConv.MaxLength = 0
        Me.txtBaseConv.Name = "txtBaseConv"
        Me.txtBaseConv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBaseConv.Size = New System.Drawing.Size(418, 19)
        Me.txtBaseConv.TabIndex = 67
        Me.txtBaseConv.Text = "0"
        Me.txtBaseConv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'optBaseDec
        '
        Me.optBaseDec.BackColor = System.Drawing.SystemColors.Control
        Me.optBaseDec.Checked = True
        Me.optBaseDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBaseDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBaseDec.Location = New System.Drawing.Point(112, 48)
        Me.optBaseDec.Name = "optBaseDec"
        Me.optBaseDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBaseDec.Size = New System.Drawing.Size(65, 13)
        Me.optBaseDec.TabIndex = 66
        Me.optBaseDec.TabStop = True
        Me.optBaseDec.Text = "Decimal"
        '
        'optBaseHex
        '
        Me.optBaseHex.BackColor = System.Drawing.SystemColors.Control
        Me.optBaseHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBaseHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBaseHex.Location = New System.Drawing.Point(184, 48)
        Me.optBaseHex.Name = "optBaseHex"
        Me.optBaseHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBaseHex.Size = New System.Drawing.Size(89, 13)
        Me.optBaseHex.TabIndex = 65
        Me.optBaseHex.TabStop = True
        Me.optBaseHex.Text = "Hexadecimal"
        '
        'optBaseBin
        '
        Me.optBaseBin.BackColor = System.Drawing.SystemColors.Control
        Me.optBaseBin.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBaseBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseBin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBaseBin.Location = New System.Drawing.Point(280, 48)
        Me.optBaseBin.Name = "optBaseBin"
        Me.optBaseBin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBaseBin.Size = New System.Drawing.Size(54, 13)
        Me.optBaseBin.TabIndex = 64
        Me.optBaseBin.TabStop = True
        Me.optBaseBin.Text = "Binary"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(560, 120)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear.TabIndex = 62
        Me.cmdClear.Text = "Clear"
        '
        'frmSelectRange
        '
        Me.frmSelectRange.BackColor = System.Drawing.SystemColors.Control
        Me.frmSelectRange.Controls.Add(Me.optiDEN)
        Me.frmSelectRange.Controls.Add(Me.optCDMA1800)
        Me.frmSelectRange.Controls.Add(Me.optAMPS)
        Me.frmSelectRange.Controls.Add(Me.optTDMA1900)
        Me.frmSelectRange.Controls.Add(Me.optTDMA800)
        Me.frmSelectRange.Controls.Add(Me.optGSM450)
        Me.frmSelectRange.Controls.Add(Me.optGSM850)
        Me.frmSelectRange.Controls.Add(Me.optGSM900)
        Me.frmSelectRange.Controls.Add(Me.optGSM1800)
        Me.frmSelectRange.Controls.Add(Me.optGSM1900)
        Me.frmSelectRange.Controls.Add(Me.optCDMA800)
        Me.frmSelectRange.Controls.Add(Me.optCDMA1900)
        Me.frmSelectRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelectRange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSelectRange.Location = New System.Drawing.Point(16, 88)
        Me.frmSelectRange.Name = "frmSelectRange"
        Me.frmSelectRange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSelectRange.Size = New System.Drawing.Size(201, 115)
        Me.frmSelectRange.TabIndex = 54
        Me.frmSelectRange.TabStop = False
        Me.frmSelectRange.Text = "Channel Range"
        '
        'optiDEN
        '
        Me.optiDEN.BackColor = System.Drawing.SystemColors.Control
        Me.optiDEN.Cursor = System.Windows.Forms.Cursors.Default
        Me.optiDEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optiDEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optiDEN.Location = New System.Drawing.Point(112, 96)
        Me.optiDEN.Name = "optiDEN"
        Me.optiDEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optiDEN.Size = New System.Drawing.Size(81, 16)
        Me.optiDEN.TabIndex = 73
        Me.optiDEN.TabStop = True
        Me.optiDEN.Text = "iDEN"
        '
        'optCDMA1800
        '
        Me.optCDMA1800.BackColor = System.Drawing.SystemColors.Control
        Me.optCDMA1800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCDMA1800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCDMA1800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCDMA1800.Location = New System.Drawing.Point(112, 16)
        Me.optCDMA1800.Name = "optCDMA1800"
        Me.optCDMA1800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCDMA1800.Size = New System.Drawing.Size(81, 16)
        Me.optCDMA1800.TabIndex = 72
        Me.optCDMA1800.TabStop = True
        Me.optCDMA1800.Text = "CDMA 1800"
        '
        'optAMPS
        '
        Me.optAMPS.BackColor = System.Drawing.SystemColors.Control
        Me.optAMPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAMPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAMPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAMPS.Location = New System.Drawing.Point(112, 80)
        Me.optAMPS.Name = "optAMPS"
        Me.optAMPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAMPS.Size = New System.Drawing.Size(81, 16)
        Me.optAMPS.TabIndex = 71
        Me.optAMPS.TabStop = True
        Me.optAMPS.Text = "AMPS"
        '
        'optTDMA1900
        '
        Me.optTDMA1900.BackColor = System.Drawing.SystemColors.Control
        Me.optTDMA1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTDMA1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTDMA1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTDMA1900.Location = New System.Drawing.Point(112, 64)
        Me.optTDMA1900.Name = "optTDMA1900"
        Me.optTDMA1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTDMA1900.Size = New System.Drawing.Size(81, 16)
        Me.optTDMA1900.TabIndex = 70
        Me.optTDMA1900.TabStop = True
        Me.optTDMA1900.Text = "TDMA 1900"
        '
        'optTDMA800
        '
        Me.optTDMA800.BackColor = System.Drawing.SystemColors.Control
        Me.optTDMA800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTDMA800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTDMA800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTDMA800.Location = New System.Drawing.Point(112, 48)
        Me.optTDMA800.Name = "optTDMA800"
        Me.optTDMA800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTDMA800.Size = New System.Drawing.Size(81, 16)
        Me.optTDMA800.TabIndex = 69
        Me.optTDMA800.TabStop = True
        Me.optTDMA800.Text = "TDMA 800"
        '
        'optGSM450
        '
        Me.optGSM450.BackColor = System.Drawing.SystemColors.Control
        Me.optGSM450.Checked = True
        Me.optGSM450.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGSM450.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGSM450.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGSM450.Location = New System.Drawing.Point(8, 16)
        Me.optGSM450.Name = "optGSM450"
        Me.optGSM450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGSM450.Size = New System.Drawing.Size(81, 16)
        Me.optGSM450.TabIndex = 61
        Me.optGSM450.TabStop = True
        Me.optGSM450.Text = "GSM 450"
        '
        'optGSM850
        '
        Me.optGSM850.BackColor = System.Drawing.SystemColors.Control
        Me.optGSM850.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGSM850.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGSM850.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGSM850.Location = New System.Drawing.Point(8, 32)
        Me.optGSM850.Name = "optGSM850"
        Me.optGSM850.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGSM850.Size = New System.Drawing.Size(81, 16)
        Me.optGSM850.TabIndex = 60
        Me.optGSM850.TabStop = True
        Me.optGSM850.Text = "GSM 850"
        '
        'optGSM900
        '
        Me.optGSM900.BackColor = System.Drawing.SystemColors.Control
        Me.optGSM900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGSM900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGSM900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGSM900.Location = New System.Drawing.Point(8, 48)
        Me.optGSM900.Name = "optGSM900"
        Me.optGSM900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGSM900.Size = New System.Drawing.Size(81, 16)
        Me.optGSM900.TabIndex = 59
        Me.optGSM900.TabStop = True
        Me.optGSM900.Text = "GSM 900"
        '
        'optGSM1800
        '
        Me.optGSM1800.BackColor = System.Drawing.SystemColors.Control
        Me.optGSM1800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGSM1800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGSM1800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGSM1800.Location = New System.Drawing.Point(8, 64)
        Me.optGSM1800.Name = "optGSM1800"
        Me.optGSM1800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGSM1800.Size = New System.Drawing.Size(81, 16)
        Me.optGSM1800.TabIndex = 58
        Me.optGSM1800.TabStop = True
        Me.optGSM1800.Text = "GSM 1800"
        '
        'optGSM1900
        '
        Me.optGSM1900.BackColor = System.Drawing.SystemColors.Control
        Me.optGSM1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGSM1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGSM1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGSM1900.Location = New System.Drawing.Point(8, 80)
        Me.optGSM1900.Name = "optGSM1900"
        Me.optGSM1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGSM1900.Size = New System.Drawing.Size(81, 16)
        Me.optGSM1900.TabIndex = 57
        Me.optGSM1900.TabStop = True
        Me.optGSM1900.Text = "GSM 1900"
        '
        'optCDMA800
        '
        Me.optCDMA800.BackColor = System.Drawing.SystemColors.Control
        Me.optCDMA800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCDMA800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCDMA800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCDMA800.Location = New System.Drawing.Point(8, 96)
        Me.optCDMA800.Name = "optCDMA800"
        Me.optCDMA800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCDMA800.Size = New System.Drawing.Size(81, 16)
        Me.optCDMA800.TabIndex = 56
        Me.optCDMA800.TabStop = True
        Me.optCDMA800.Text = "CDMA 800"
        '
        'optCDMA1900
        '
        Me.optCDMA1900.BackColor = System.Drawing.SystemColors.Control
        Me.optCDMA1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCDMA1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCDMA1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCDMA1900.Location = New System.Drawing.Point(112, 32)
        Me.optCDMA1900.Name = "optCDMA1900"
        Me.optCDMA1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCDMA1900.Size = New System.Drawing.Size(81, 16)
        Me.optCDMA1900.TabIndex = 55
        Me.optCDMA1900.TabStop = True
        Me.optCDMA1900.Text = "CDMA 1900"
        '
        'frmChan2Freq
        '
        Me.frmChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.frmChan2Freq.Controls.Add(Me.txtChan2FreqRx)
        Me.frmChan2Freq.Controls.Add(Me.txtChan2FreqChan)
        Me.frmChan2Freq.Controls.Add(Me.cmdChan2Freq)
        Me.frmChan2Freq.Controls.Add(Me.txtChan2FreqTx)
        Me.frmChan2Freq.Controls.Add(Me.lblChan2Freq)
        Me.frmChan2Freq.Controls.Add(Me.lblChan2FreqRx)
        Me.frmChan2Freq.Controls.Add(Me.lblChan2FreqTx)
        Me.frmChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmChan2Freq.Location = New System.Drawing.Point(216, 88)
        Me.frmChan2Freq.Name = "frmChan2Freq"
        Me.frmChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmChan2Freq.Size = New System.Drawing.Size(169, 115)
        Me.frmChan2Freq.TabIndex = 46
        Me.frmChan2Freq.TabStop = False
        Me.frmChan2Freq.Text = "Channel to Frequency"
        '
        'txtChan2FreqRx
        '
        Me.txtChan2FreqRx.AcceptsReturn = True
        Me.txtChan2FreqRx.AutoSize = False
        Me.txtChan2FreqRx.BackColor = System.Drawing.SystemColors.Window
        Me.txtChan2FreqRx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChan2FreqRx.Enabled = False
        Me.txtChan2FreqRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChan2FreqRx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChan2FreqRx.Location = New System.Drawing.Point(104, 40)
        Me.txtChan2FreqRx.MaxLength = 0
        Me.txtChan2FreqRx.Name = "txtChan2FreqRx"
        Me.txtChan2FreqRx.ReadOnly = True
        Me.txtChan2FreqRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChan2FreqRx.Size = New System.Drawing.Size(57, 19)
        Me.txtChan2FreqRx.TabIndex = 50
        Me.txtChan2FreqRx.Text = ""
        Me.txtChan2FreqRx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChan2FreqChan
        '
        Me.txtChan2FreqChan.AcceptsReturn = True
        Me.txtChan2FreqChan.AutoSize = False
        Me.txtChan2FreqChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtChan2FreqChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChan2FreqChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChan2FreqChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChan2FreqChan.Location = New System.Drawing.Point(120, 16)
        Me.txtChan2FreqChan.MaxLength = 4
        Me.txtChan2FreqChan.Name = "txtChan2FreqChan"
        Me.txtChan2FreqChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChan2FreqChan.Size = New System.Drawing.Size(40, 19)
        Me.txtChan2FreqChan.TabIndex = 49
        Me.txtChan2FreqChan.Text = ""
        Me.txtChan2FreqChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdChan2Freq
        '
        Me.cmdChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChan2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChan2Freq.Location = New System.Drawing.Point(56, 88)
        Me.cmdChan2Freq.Name = "cmdChan2Freq"
        Me.cmdChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChan2Freq.Size = New System.Drawing.Size(41, 19)
        Me.cmdChan2Freq.TabIndex = 48
        Me.cmdChan2Freq.Text = "Go"
        '
        'txtChan2FreqTx
        '
        Me.txtChan2FreqTx.AcceptsReturn = True
        Me.txtChan2FreqTx.AutoSize = False
        Me.txtChan2FreqTx.BackColor = System.Drawing.SystemColors.Window
        Me.txtChan2FreqTx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChan2FreqTx.Enabled = False
        Me.txtChan2FreqTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChan2FreqTx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChan2FreqTx.Location = New System.Drawing.Point(104, 64)
        Me.txtChan2FreqTx.MaxLength = 0
        Me.txtChan2FreqTx.Name = "txtChan2FreqTx"
        Me.txtChan2FreqTx.ReadOnly = True
        Me.txtChan2FreqTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChan2FreqTx.Size = New System.Drawing.Size(57, 19)
        Me.txtChan2FreqTx.TabIndex = 47
        Me.txtChan2FreqTx.Text = ""
        Me.txtChan2FreqTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblChan2Freq
        '
        Me.lblChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2Freq.Location = New System.Drawing.Point(16, 19)
        Me.lblChan2Freq.Name = "lblChan2Freq"
        Me.lblChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2Freq.Size = New System.Drawing.Size(97, 17)
        Me.lblChan2Freq.TabIndex = 53
        Me.lblChan2Freq.Text = "Enter Channel:"
        Me.lblChan2Freq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblChan2FreqRx
        '
        Me.lblChan2FreqRx.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2FreqRx.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2FreqRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2FreqRx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2FreqRx.Location = New System.Drawing.Point(48, 43)
        Me.lblChan2FreqRx.Name = "lblChan2FreqRx"
        Me.lblChan2FreqRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2FreqRx.Size = New System.Drawing.Size(48, 17)
        Me.lblChan2FreqRx.TabIndex = 52
        Me.lblChan2FreqRx.Text = "Freq Rx:"
        Me.lblChan2FreqRx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblChan2FreqTx
        '
        Me.lblChan2FreqTx.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2FreqTx.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2FreqTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2FreqTx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2FreqTx.Location = New System.Drawing.Point(56, 67)
        Me.lblChan2FreqTx.Name = "lblChan2FreqTx"
        Me.lblChan2FreqTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2FreqTx.Size = New System.Drawing.Size(41, 17)
        Me.lblChan2FreqTx.TabIndex = 51
        Me.lblChan2FreqTx.Text = "Freq Tx:"
        Me.lblChan2FreqTx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmFreq2Chan
        '
        Me.frmFreq2Chan.BackColor = System.Drawing.SystemColors.Control
        Me.frmFreq2Chan.Controls.Add(Me.txtFreq2ChanFreq)
        Me.frmFreq2Chan.Controls.Add(Me.txtFreq2ChanResult)
        Me.frmFreq2Chan.Controls.Add(Me.cmdFreq2Chan)
        Me.frmFreq2Chan.Controls.Add(Me.optRx)
        Me.frmFreq2Chan.Controls.Add(Me.optTx)
        Me.frmFreq2Chan.Controls.Add(Me.lblFreq2Chan)
        Me.frmFreq2Chan.Controls.Add(Me.lblFreq2ChanResult)
        Me.frmFreq2Chan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFreq2Chan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFreq2Chan.Location = New System.Drawing.Point(384, 88)
        Me.frmFreq2Chan.Name = "frmFreq2Chan"
        Me.frmFreq2Chan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFreq2Chan.Size = New System.Drawing.Size(169, 115)
        Me.frmFreq2Chan.TabIndex = 38
        Me.frmFreq2Chan.TabStop = False
        Me.frmFreq2Chan.Text = "Frequency to Channel"
        '
        'txtFreq2ChanFreq
        '
        Me.txtFreq2ChanFreq.AcceptsReturn = True
        Me.txtFreq2ChanFreq.AutoSize = False
        Me.txtFreq2ChanFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2ChanFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2ChanFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2ChanFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2ChanFreq.Location = New System.Drawing.Point(104, 16)
        Me.txtFreq2ChanFreq.MaxLength = 0
        Me.txtFreq2ChanFreq.Name = "txtFreq2ChanFreq"
        Me.txtFreq2ChanFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2ChanFreq.Size = New System.Drawing.Size(56, 19)
        Me.txtFreq2ChanFreq.TabIndex = 43
        Me.txtFreq2ChanFreq.Text = ""
        Me.txtFreq2ChanFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreq2ChanResult
        '
        Me.txtFreq2ChanResult.AcceptsReturn = True
        Me.txtFreq2ChanResult.AutoSize = False
        Me.txtFreq2ChanResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2ChanResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2ChanResult.Enabled = False
        Me.txtFreq2ChanResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2ChanResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2ChanResult.Location = New System.Drawing.Point(120, 40)
        Me.txtFreq2ChanResult.MaxLength = 0
        Me.txtFreq2ChanResult.Name = "txtFreq2ChanResult"
        Me.txtFreq2ChanResult.ReadOnly = True
        Me.txtFreq2ChanResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2ChanResult.Size = New System.Drawing.Size(41, 19)
        Me.txtFreq2ChanResult.TabIndex = 42
        Me.txtFreq2ChanResult.Text = ""
        Me.txtFreq2ChanResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFreq2Chan
        '
        Me.cmdFreq2Chan.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFreq2Chan.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFreq2Chan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFreq2Chan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFreq2Chan.Location = New System.Drawing.Point(64, 80)
        Me.cmdFreq2Chan.Name = "cmdFreq2Chan"
        Me.cmdFreq2Chan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFreq2Chan.Size = New System.Drawing.Size(41, 19)
        Me.cmdFreq2Chan.TabIndex = 41
        Me.cmdFreq2Chan.Text = "Go"
        '
        'optRx
        '
        Me.optRx.BackColor = System.Drawing.SystemColors.Control
        Me.optRx.Checked = True
        Me.optRx.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRx.Location = New System.Drawing.Point(16, 42)
        Me.optRx.Name = "optRx"
        Me.optRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRx.Size = New System.Drawing.Size(41, 17)
        Me.optRx.TabIndex = 40
        Me.optRx.TabStop = True
        Me.optRx.Text = "Rx"
        '
        'optTx
        '
        Me.optTx.BackColor = System.Drawing.SystemColors.Control
        Me.optTx.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTx.Location = New System.Drawing.Point(16, 56)
        Me.optTx.Name = "optTx"
        Me.optTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTx.Size = New System.Drawing.Size(41, 17)
        Me.optTx.TabIndex = 39
        Me.optTx.TabStop = True
        Me.optTx.Text = "Tx"
        '
        'lblFreq2Chan
        '
        Me.lblFreq2Chan.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2Chan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2Chan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2Chan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2Chan.Location = New System.Drawing.Point(16, 19)
        Me.lblFreq2Chan.Name = "lblFreq2Chan"
        Me.lblFreq2Chan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2Chan.Size = New System.Drawing.Size(81, 17)
        Me.lblFreq2Chan.TabIndex = 45
        Me.lblFreq2Chan.Text = "Enter Freq:"
        Me.lblFreq2Chan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFreq2ChanResult
        '
        Me.lblFreq2ChanResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2ChanResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2ChanResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2ChanResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2ChanResult.Location = New System.Drawing.Point(72, 44)
        Me.lblFreq2ChanResult.Name = "lblFreq2ChanResult"
        Me.lblFreq2ChanResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2ChanResult.Size = New System.Drawing.Size(41, 17)
        Me.lblFreq2ChanResult.TabIndex = 44
        Me.lblFreq2ChanResult.Text = "Chan:"
        Me.lblFreq2ChanResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClear11_4
        '
        Me.cmdClear11_4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear11_4.Location = New System.Drawing.Point(560, 448)
        Me.cmdClear11_4.Name = "cmdClear11_4"
        Me.cmdClear11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear11_4.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear11_4.TabIndex = 37
        Me.cmdClear11_4.Text = "Clear"
        '
        'cmdClear4_11
        '
        Me.cmdClear4_11.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear4_11.Location = New System.Drawing.Point(560, 520)
        Me.cmdClear4_11.Name = "cmdClear4_11"
        Me.cmdClear4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear4_11.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear4_11.TabIndex = 36
        Me.cmdClear4_11.Text = "Clear"
        '
        'frm4_11ToDec
        '
        Me.frm4_11ToDec.BackColor = System.Drawing.SystemColors.Control
        Me.frm4_11ToDec.Controls.Add(Me.txt4_11Dec)
        Me.frm4_11ToDec.Controls.Add(Me.txtResult4_11Dec)
        Me.frm4_11ToDec.Controls.Add(Me.cmdGo4_11Dec)
        Me.frm4_11ToDec.Controls.Add(Me.lbl4_11Dec)
        Me.frm4_11ToDec.Controls.Add(Me.lblResult4_11Dec)
        Me.frm4_11ToDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm4_11ToDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm4_11ToDec.Location = New System.Drawing.Point(384, 496)
        Me.frm4_11ToDec.Name = "frm4_11ToDec"
        Me.frm4_11ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm4_11ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm4_11ToDec.TabIndex = 30
        Me.frm4_11ToDec.TabStop = False
        Me.frm4_11ToDec.Text = "4.11 Format to Decimal"
        '
        'txt4_11Dec
        '
        Me.txt4_11Dec.AcceptsReturn = True
        Me.txt4_11Dec.AutoSize = False
        Me.txt4_11Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt4_11Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4_11Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4_11Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt4_11Dec.MaxLength = 0
        Me.txt4_11Dec.Name = "txt4_11Dec"
        Me.txt4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt4_11Dec.Size = New System.Drawing.Size(40, 19)
        Me.txt4_11Dec.TabIndex = 33
        Me.txt4_11Dec.Text = ""
        Me.txt4_11Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult4_11Dec
        '
        Me.txtResult4_11Dec.AcceptsReturn = True
        Me.txtResult4_11Dec.AutoSize = False
        Me.txtResult4_11Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult4_11Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult4_11Dec.Enabled = False
        Me.txtResult4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult4_11Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult4_11Dec.Location = New System.Drawing.Point(120, 40)
        Me.txtResult4_11Dec.MaxLength = 0
        Me.txtResult4_11Dec.Name = "txtResult4_11Dec"
        Me.txtResult4_11Dec.ReadOnly = True
        Me.txtResult4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult4_11Dec.Size = New System.Drawing.Size(41, 19)
        Me.txtResult4_11Dec.TabIndex = 32
        Me.txtResult4_11Dec.Text = ""
        Me.txtResult4_11Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGo4_11Dec
        '
        Me.cmdGo4_11Dec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo4_11Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo4_11Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo4_11Dec.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo4_11Dec.Name = "cmdGo4_11Dec"
        Me.cmdGo4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo4_11Dec.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo4_11Dec.TabIndex = 31
        Me.cmdGo4_11Dec.Text = "Go"
        '
        'lbl4_11Dec
        '
        Me.lbl4_11Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_11Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_11Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl4_11Dec.Location = New System.Drawing.Point(8, 19)
        Me.lbl4_11Dec.Name = "lbl4_11Dec"
        Me.lbl4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl4_11Dec.Size = New System.Drawing.Size(107, 17)
        Me.lbl4_11Dec.TabIndex = 35
        Me.lbl4_11Dec.Text = "Enter 4.11 Number: "
        Me.lbl4_11Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResult4_11Dec
        '
        Me.lblResult4_11Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult4_11Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult4_11Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult4_11Dec.Location = New System.Drawing.Point(59, 44)
        Me.lblResult4_11Dec.Name = "lblResult4_11Dec"
        Me.lblResult4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult4_11Dec.Size = New System.Drawing.Size(57, 17)
        Me.lblResult4_11Dec.TabIndex = 34
        Me.lblResult4_11Dec.Text = "Dec Result: "
        Me.lblResult4_11Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frm11_4ToDec
        '
        Me.frm11_4ToDec.BackColor = System.Drawing.SystemColors.Control
        Me.frm11_4ToDec.Controls.Add(Me.cmdGo11_4Dec)
        Me.frm11_4ToDec.Controls.Add(Me.txtResult11_4Dec)
        Me.frm11_4ToDec.Controls.Add(Me.txt11_4Dec)
        Me.frm11_4ToDec.Controls.Add(Me.lblResult11_4Dec)
        Me.frm11_4ToDec.Controls.Add(Me.lbl11_4Dec)
        Me.frm11_4ToDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm11_4ToDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm11_4ToDec.Location = New System.Drawing.Point(384, 424)
        Me.frm11_4ToDec.Name = "frm11_4ToDec"
        Me.frm11_4ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm11_4ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm11_4ToDec.TabIndex = 24
        Me.frm11_4ToDec.TabStop = False
        Me.frm11_4ToDec.Text = "11.4 Format to Decimal"
        '
        'cmdGo11_4Dec
        '
        Me.cmdGo11_4Dec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo11_4Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo11_4Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo11_4Dec.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo11_4Dec.Name = "cmdGo11_4Dec"
        Me.cmdGo11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo11_4Dec.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo11_4Dec.TabIndex = 27
        Me.cmdGo11_4Dec.Text = "Go"
        '
        'txtResult11_4Dec
        '
        Me.txtResult11_4Dec.AcceptsReturn = True
        Me.txtResult11_4Dec.AutoSize = False
        Me.txtResult11_4Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult11_4Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult11_4Dec.Enabled = False
        Me.txtResult11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult11_4Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult11_4Dec.Location = New System.Drawing.Point(120, 40)
        Me.txtResult11_4Dec.MaxLength = 0
        Me.txtResult11_4Dec.Name = "txtResult11_4Dec"
        Me.txtResult11_4Dec.ReadOnly = True
        Me.txtResult11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult11_4Dec.Size = New System.Drawing.Size(41, 19)
        Me.txtResult11_4Dec.TabIndex = 26
        Me.txtResult11_4Dec.Text = ""
        Me.txtResult11_4Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11_4Dec
        '
        Me.txt11_4Dec.AcceptsReturn = True
        Me.txt11_4Dec.AutoSize = False
        Me.txt11_4Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt11_4Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11_4Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt11_4Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt11_4Dec.MaxLength = 0
        Me.txt11_4Dec.Name = "txt11_4Dec"
        Me.txt11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt11_4Dec.Size = New System.Drawing.Size(40, 19)
        Me.txt11_4Dec.TabIndex = 25
        Me.txt11_4Dec.Text = ""
        Me.txt11_4Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResult11_4Dec
        '
        Me.lblResult11_4Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult11_4Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult11_4Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult11_4Dec.Location = New System.Drawing.Point(59, 44)
        Me.lblResult11_4Dec.Name = "lblResult11_4Dec"
        Me.lblResult11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult11_4Dec.Size = New System.Drawing.Size(57, 17)
        Me.lblResult11_4Dec.TabIndex = 29
        Me.lblResult11_4Dec.Text = "Dec Result: "
        Me.lblResult11_4Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl11_4Dec
        '
        Me.lbl11_4Dec.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_4Dec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_4Dec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl11_4Dec.Location = New System.Drawing.Point(8, 19)
        Me.lbl11_4Dec.Name = "lbl11_4Dec"
        Me.lbl11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl11_4Dec.Size = New System.Drawing.Size(107, 17)
        Me.lbl11_4Dec.TabIndex = 28
        Me.lbl11_4Dec.Text = "Enter 11.4 Number: "
        Me.lbl11_4Dec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDecTo4_11
        '
        Me.frmDecTo4_11.BackColor = System.Drawing.SystemColors.Control
        Me.frmDecTo4_11.Controls.Add(Me.cmdGo4_11)
        Me.frmDecTo4_11.Controls.Add(Me.txtResult4_11)
        Me.frmDecTo4_11.Controls.Add(Me.txtDec4_11)
        Me.frmDecTo4_11.Controls.Add(Me.lblResult4_11)
        Me.frmDecTo4_11.Controls.Add(Me.lblDec4_11)
        Me.frmDecTo4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDecTo4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDecTo4_11.Location = New System.Drawing.Point(216, 496)
        Me.frmDecTo4_11.Name = "frmDecTo4_11"
        Me.frmDecTo4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo4_11.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo4_11.TabIndex = 18
        Me.frmDecTo4_11.TabStop = False
        Me.frmDecTo4_11.Text = "Decimal to 4.11 Format"
        '
        'cmdGo4_11
        '
        Me.cmdGo4_11.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo4_11.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo4_11.Name = "cmdGo4_11"
        Me.cmdGo4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo4_11.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo4_11.TabIndex = 21
        Me.cmdGo4_11.Text = "Go"
        '
        'txtResult4_11
        '
        Me.txtResult4_11.AcceptsReturn = True
        Me.txtResult4_11.AutoSize = False
        Me.txtResult4_11.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult4_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult4_11.Enabled = False
        Me.txtResult4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult4_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult4_11.Location = New System.Drawing.Point(120, 40)
        Me.txtResult4_11.MaxLength = 0
        Me.txtResult4_11.Name = "txtResult4_11"
        Me.txtResult4_11.ReadOnly = True
        Me.txtResult4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult4_11.Size = New System.Drawing.Size(41, 19)
        Me.txtResult4_11.TabIndex = 20
        Me.txtResult4_11.Text = ""
        Me.txtResult4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDec4_11
        '
        Me.txtDec4_11.AcceptsReturn = True
        Me.txtDec4_11.AutoSize = False
        Me.txtDec4_11.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec4_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec4_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec4_11.Location = New System.Drawing.Point(120, 16)
        Me.txtDec4_11.MaxLength = 0
        Me.txtDec4_11.Name = "txtDec4_11"
        Me.txtDec4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec4_11.Size = New System.Drawing.Size(40, 19)
        Me.txtDec4_11.TabIndex = 19
        Me.txtDec4_11.Text = ""
        Me.txtDec4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResult4_11
        '
        Me.lblResult4_11.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult4_11.Location = New System.Drawing.Point(59, 44)
        Me.lblResult4_11.Name = "lblResult4_11"
        Me.lblResult4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult4_11.Size = New System.Drawing.Size(57, 17)
        Me.lblResult4_11.TabIndex = 23
        Me.lblResult4_11.Text = "4.11 Result: "
        Me.lblResult4_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDec4_11
        '
        Me.lblDec4_11.BackColor = System.Drawing.SystemColors.Control
        Me.lblDec4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDec4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDec4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDec4_11.Location = New System.Drawing.Point(8, 19)
        Me.lblDec4_11.Name = "lblDec4_11"
        Me.lblDec4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDec4_11.Size = New System.Drawing.Size(107, 17)
        Me.lblDec4_11.TabIndex = 22
        Me.lblDec4_11.Text = "Enter Decimal Value: "
        Me.lblDec4_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDecTo11_4
        '
        Me.frmDecTo11_4.BackColor = System.Drawing.SystemColors.Control
        Me.frmDecTo11_4.Controls.Add(Me.txtDec11_4)
        Me.frmDecTo11_4.Controls.Add(Me.txtResult11_4)
        Me.frmDecTo11_4.Controls.Add(Me.cmdGo11_4)
        Me.frmDecTo11_4.Controls.Add(Me.lblDec11_4)
        Me.frmDecTo11_4.Controls.Add(Me.lblResult11_4)
        Me.frmDecTo11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDecTo11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDecTo11_4.Location = New System.Drawing.Point(216, 424)
        Me.frmDecTo11_4.Name = "frmDecTo11_4"
        Me.frmDecTo11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo11_4.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo11_4.TabIndex = 12
        Me.frmDecTo11_4.TabStop = False
        Me.frmDecTo11_4.Text = "Decimal to 11.4 Format"
        '
        'txtDec11_4
        '
        Me.txtDec11_4.AcceptsReturn = True
        Me.txtDec11_4.AutoSize = False
        Me.txtDec11_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec11_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec11_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec11_4.Location = New System.Drawing.Point(120, 16)
        Me.txtDec11_4.MaxLength = 0
        Me.txtDec11_4.Name = "txtDec11_4"
        Me.txtDec11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec11_4.Size = New System.Drawing.Size(40, 19)
        Me.txtDec11_4.TabIndex = 15
        Me.txtDec11_4.Text = ""
        Me.txtDec11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult11_4
        '
        Me.txtResult11_4.AcceptsReturn = True
        Me.txtResult11_4.AutoSize = False
        Me.txtResult11_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtResult11_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult11_4.Enabled = False
        Me.txtResult11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult11_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult11_4.Location = New System.Drawing.Point(120, 40)
        Me.txtResult11_4.MaxLength = 0
        Me.txtResult11_4.Name = "txtResult11_4"
        Me.txtResult11_4.ReadOnly = True
        Me.txtResult11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult11_4.Size = New System.Drawing.Size(41, 19)
        Me.txtResult11_4.TabIndex = 14
        Me.txtResult11_4.Text = ""
        Me.txtResult11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGo11_4
        '
        Me.cmdGo11_4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo11_4.Location = New System.Drawing.Point(12, 40)
        Me.cmdGo11_4.Name = "cmdGo11_4"
        Me.cmdGo11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo11_4.Size = New System.Drawing.Size(41, 19)
        Me.cmdGo11_4.TabIndex = 13
        Me.cmdGo11_4.Text = "Go"
        '
        'lblDec11_4
        '
        Me.lblDec11_4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDec11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDec11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDec11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDec11_4.Location = New System.Drawing.Point(8, 19)
        Me.lblDec11_4.Name = "lblDec11_4"
        Me.lblDec11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDec11_4.Size = New System.Drawing.Size(107, 17)
        Me.lblDec11_4.TabIndex = 17
        Me.lblDec11_4.Text = "Enter Decimal Value: "
        Me.lblDec11_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResult11_4
        '
        Me.lblResult11_4.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult11_4.Location = New System.Drawing.Point(59, 44)
        Me.lblResult11_4.Name = "lblResult11_4"
        Me.lblResult11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult11_4.Size = New System.Drawing.Size(57, 17)
        Me.lblResult11_4.TabIndex = 16
        Me.lblResult11_4.Text = "11.4 Result: "
        Me.lblResult11_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmUARFCN2Freq
        '
        Me.frmUARFCN2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.frmUARFCN2Freq.Controls.Add(Me.cmdUARFCN2Freq)
        Me.frmUARFCN2Freq.Controls.Add(Me.txtUARFCN2FreqChan)
        Me.frmUARFCN2Freq.Controls.Add(Me.txtUARFCN2Freq)
        Me.frmUARFCN2Freq.Controls.Add(Me.lblUARFCN2FreqRx)
        Me.frmUARFCN2Freq.Controls.Add(Me.lblUARFCN2Freq)
        Me.frmUARFCN2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmUARFCN2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmUARFCN2Freq.Location = New System.Drawing.Point(216, 208)
        Me.frmUARFCN2Freq.Name = "frmUARFCN2Freq"
        Me.frmUARFCN2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmUARFCN2Freq.Size = New System.Drawing.Size(169, 67)
        Me.frmUARFCN2Freq.TabIndex = 6
        Me.frmUARFCN2Freq.TabStop = False
        Me.frmUARFCN2Freq.Text = "UARFCN to Frequency"
        '
        'cmdUARFCN2Freq
        '
        Me.cmdUARFCN2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUARFCN2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUARFCN2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUARFCN2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUARFCN2Freq.Location = New System.Drawing.Point(16, 40)
        Me.cmdUARFCN2Freq.Name = "cmdUARFCN2Freq"
        Me.cmdUARFCN2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUARFCN2Freq.Size = New System.Drawing.Size(41, 19)
        Me.cmdUARFCN2Freq.TabIndex = 9
        Me.cmdUARFCN2Freq.Text = "Go"
        '
        'txtUARFCN2FreqChan
        '
        Me.txtUARFCN2FreqChan.AcceptsReturn = True
        Me.txtUARFCN2FreqChan.AutoSize = False
        Me.txtUARFCN2FreqChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtUARFCN2FreqChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUARFCN2FreqChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUARFCN2FreqChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUARFCN2FreqChan.Location = New System.Drawing.Point(120, 16)
        Me.txtUARFCN2FreqChan.MaxLength = 5
        Me.txtUARFCN2FreqChan.Name = "txtUARFCN2FreqChan"
        Me.txtUARFCN2FreqChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUARFCN2FreqChan.Size = New System.Drawing.Size(40, 19)
        Me.txtUARFCN2FreqChan.TabIndex = 8
        Me.txtUARFCN2FreqChan.Text = ""
        Me.txtUARFCN2FreqChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUARFCN2Freq
        '
        Me.txtUARFCN2Freq.AcceptsReturn = True
        Me.txtUARFCN2Freq.AutoSize = False
        Me.txtUARFCN2Freq.BackColor = System.Drawing.SystemColors.Window
        Me.txtUARFCN2Freq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUARFCN2Freq.Enabled = False
        Me.txtUARFCN2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUARFCN2Freq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUARFCN2Freq.Location = New System.Drawing.Point(104, 40)
        Me.txtUARFCN2Freq.MaxLength = 0
        Me.txtUARFCN2Freq.Name = "txtUARFCN2Freq"
        Me.txtUARFCN2Freq.ReadOnly = True
        Me.txtUARFCN2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUARFCN2Freq.Size = New System.Drawing.Size(57, 19)
        Me.txtUARFCN2Freq.TabIndex = 7
        Me.txtUARFCN2Freq.Text = ""
        Me.txtUARFCN2Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUARFCN2FreqRx
        '
        Me.lblUARFCN2FreqRx.BackColor = System.Drawing.SystemColors.Control
        Me.lblUARFCN2FreqRx.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUARFCN2FreqRx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUARFCN2FreqRx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUARFCN2FreqRx.Location = New System.Drawing.Point(56, 43)
        Me.lblUARFCN2FreqRx.Name = "lblUARFCN2FreqRx"
        Me.lblUARFCN2FreqRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUARFCN2FreqRx.Size = New System.Drawing.Size(41, 17)
        Me.lblUARFCN2FreqRx.TabIndex = 11
        Me.lblUARFCN2FreqRx.Text = "Freq:"
        Me.lblUARFCN2FreqRx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUARFCN2Freq
        '
        Me.lblUARFCN2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.lblUARFCN2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUARFCN2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUARFCN2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUARFCN2Freq.Location = New System.Drawing.Point(16, 19)
        Me.lblUARFCN2Freq.Name = "lblUARFCN2Freq"
        Me.lblUARFCN2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUARFCN2Freq.Size = New System.Drawing.Size(97, 17)
        Me.lblUARFCN2Freq.TabIndex = 10
        Me.lblUARFCN2Freq.Text = "Enter UARFCN:"
        Me.lblUARFCN2Freq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmFreq2UARFCN
        '
        Me.frmFreq2UARFCN.BackColor = System.Drawing.SystemColors.Control
        Me.frmFreq2UARFCN.Controls.Add(Me.cmdFreq2UARFCN)
        Me.frmFreq2UARFCN.Controls.Add(Me.txtFreq2UARFCNResult)
        Me.frmFreq2UARFCN.Controls.Add(Me.txtFreq2UARFCNFreq)
        Me.frmFreq2UARFCN.Controls.Add(Me.lblFreq2UARFCNResult)
        Me.frmFreq2UARFCN.Controls.Add(Me.lblFreq2UARFCN)
        Me.frmFreq2UARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFreq2UARFCN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFreq2UARFCN.Location = New System.Drawing.Point(384, 208)
        Me.frmFreq2UARFCN.Name = "frmFreq2UARFCN"
        Me.frmFreq2UARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFreq2UARFCN.Size = New System.Drawing.Size(169, 67)
        Me.frmFreq2UARFCN.TabIndex = 0
        Me.frmFreq2UARFCN.TabStop = False
        Me.frmFreq2UARFCN.Text = "Frequency to UARFCN"
        '
        'cmdFreq2UARFCN
        '
        Me.cmdFreq2UARFCN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFreq2UARFCN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFreq2UARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFreq2UARFCN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFreq2UARFCN.Location = New System.Drawing.Point(16, 40)
        Me.cmdFreq2UARFCN.Name = "cmdFreq2UARFCN"
        Me.cmdFreq2UARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFreq2UARFCN.Size = New System.Drawing.Size(41, 19)
        Me.cmdFreq2UARFCN.TabIndex = 3
        Me.cmdFreq2UARFCN.Text = "Go"
        '
        'txtFreq2UARFCNResult
        '
        Me.txtFreq2UARFCNResult.AcceptsReturn = True
        Me.txtFreq2UARFCNResult.AutoSize = False
        Me.txtFreq2UARFCNResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2UARFCNResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2UARFCNResult.Enabled = False
        Me.txtFreq2UARFCNResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2UARFCNResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2UARFCNResult.Location = New System.Drawing.Point(120, 40)
        Me.txtFreq2UARFCNResult.MaxLength = 0
        Me.txtFreq2UARFCNResult.Name = "txtFreq2UARFCNResult"
        Me.txtFreq2UARFCNResult.ReadOnly = True
        Me.txtFreq2UARFCNResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2UARFCNResult.Size = New System.Drawing.Size(41, 19)
        Me.txtFreq2UARFCNResult.TabIndex = 2
        Me.txtFreq2UARFCNResult.Text = ""
        Me.txtFreq2UARFCNResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreq2UARFCNFreq
        '
        Me.txtFreq2UARFCNFreq.AcceptsReturn = True
        Me.txtFreq2UARFCNFreq.AutoSize = False
        Me.txtFreq2UARFCNFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2UARFCNFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2UARFCNFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2UARFCNFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2UARFCNFreq.Location = New System.Drawing.Point(104, 16)
        Me.txtFreq2UARFCNFreq.MaxLength = 0
        Me.txtFreq2UARFCNFreq.Name = "txtFreq2UARFCNFreq"
        Me.txtFreq2UARFCNFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2UARFCNFreq.Size = New System.Drawing.Size(56, 19)
        Me.txtFreq2UARFCNFreq.TabIndex = 1
        Me.txtFreq2UARFCNFreq.Text = ""
        Me.txtFreq2UARFCNFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFreq2UARFCNResult
        '
        Me.lblFreq2UARFCNResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2UARFCNResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2UARFCNResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2UARFCNResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2UARFCNResult.Location = New System.Drawing.Point(64, 43)
        Me.lblFreq2UARFCNResult.Name = "lblFreq2UARFCNResult"
        Me.lblFreq2UARFCNResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2UARFCNResult.Size = New System.Drawing.Size(49, 17)
        Me.lblFreq2UARFCNResult.TabIndex = 5
        Me.lblFreq2UARFCNResult.Text = "UARFCN:"
        Me.lblFreq2UARFCNResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFreq2UARFCN
        '
        Me.lblFreq2UARFCN.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2UARFCN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2UARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2UARFCN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2UARFCN.Location = New System.Drawing.Point(16, 19)
        Me.lblFreq2UARFCN.Name = "lblFreq2UARFCN"
        Me.lblFreq2UARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2UARFCN.Size = New System.Drawing.Size(81, 17)
        Me.lblFreq2UARFCN.TabIndex = 4
        Me.lblFreq2UARFCN.Text = "Enter Freq:"
        Me.lblFreq2UARFCN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmHex2ASCII
        '
        Me.frmHex2ASCII.BackColor = System.Drawing.SystemColors.Control
        Me.frmHex2ASCII.Controls.Add(Me.cmdASCIIToHex)
        Me.frmHex2ASCII.Controls.Add(Me.txtHexToASCII)
        Me.frmHex2ASCII.Controls.Add(Me.cmdHexToASCII)
        Me.frmHex2ASCII.Controls.Add(Me.Label1)
        Me.frmHex2ASCII.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmHex2ASCII.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmHex2ASCII.Location = New System.Drawing.Point(8, 576)
        Me.frmHex2ASCII.Name = "frmHex2ASCII"
        Me.frmHex2ASCII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmHex2ASCII.Size = New System.Drawing.Size(544, 104)
        Me.frmHex2ASCII.TabIndex = 95
        Me.frmHex2ASCII.TabStop = False
        Me.frmHex2ASCII.Text = "Hex to ASCII / ASCII to Hex"
        '
        'cmdASCIIToHex
        '
        Me.cmdASCIIToHex.BackColor = System.Drawing.SystemColors.Control
        Me.cmdASCIIToHex.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdASCIIToHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdASCIIToHex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdASCIIToHex.Location = New System.Drawing.Point(288, 80)
        Me.cmdASCIIToHex.Name = "cmdASCIIToHex"
        Me.cmdASCIIToHex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdASCIIToHex.Size = New System.Drawing.Size(72, 19)
        Me.cmdASCIIToHex.TabIndex = 18
        Me.cmdASCIIToHex.Text = "ASCII to Hex"
        '
        'txtHexToASCII
        '
        Me.txtHexToASCII.AcceptsReturn = True
        Me.txtHexToASCII.AutoSize = False
        Me.txtHexToASCII.BackColor = System.Drawing.SystemColors.Window
        Me.txtHexToASCII.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHexToASCII.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHexToASCII.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHexToASCII.Location = New System.Drawing.Point(120, 16)
        Me.txtHexToASCII.MaxLength = 0
        Me.txtHexToASCII.Multiline = True
        Me.txtHexToASCII.Name = "txtHexToASCII"
        Me.txtHexToASCII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHexToASCII.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHexToASCII.Size = New System.Drawing.Size(416, 56)
        Me.txtHexToASCII.TabIndex = 15
        Me.txtHexToASCII.Text = ""
        Me.txtHexToASCII.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHexToASCII
        '
        Me.cmdHexToASCII.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHexToASCII.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHexToASCII.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHexToASCII.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHexToASCII.Location = New System.Drawing.Point(184, 80)
        Me.cmdHexToASCII.Name = "cmdHexToASCII"
        Me.cmdHexToASCII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHexToASCII.Size = New System.Drawing.Size(72, 19)
        Me.cmdHexToASCII.TabIndex = 13
        Me.cmdHexToASCII.Text = "Hex to ASCII"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(107, 29)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Enter Data to be converted:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClearHexToASCII
        '
        Me.cmdClearHexToASCII.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearHexToASCII.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearHexToASCII.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearHexToASCII.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearHexToASCII.Location = New System.Drawing.Point(560, 592)
        Me.cmdClearHexToASCII.Name = "cmdClearHexToASCII"
        Me.cmdClearHexToASCII.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearHexToASCII.Size = New System.Drawing.Size(49, 25)
        Me.cmdClearHexToASCII.TabIndex = 96
        Me.cmdClearHexToASCII.Text = "Clear"
        '
        'FormConversions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(624, 687)
        Me.Controls.Add(Me.cmdClearHexToASCII)
        Me.Controls.Add(Me.frmHex2ASCII)
        Me.Controls.Add(Me.frmDecTo6_9)
        Me.Controls.Add(Me.frm6_9toDec)
        Me.Controls.Add(Me.cmdClear6_9)
        Me.Controls.Add(Me.frmDecTo5_2)
        Me.Controls.Add(Me.frm5_2ToDec)
        Me.Controls.Add(Me.cmdClear5_2)
        Me.Controls.Add(Me.cmdClearUARFCN)
        Me.Controls.Add(Me.frmBaseConv)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.frmSelectRange)
        Me.Controls.Add(Me.frmChan2Freq)
        Me.Controls.Add(Me.frmFreq2Chan)
        Me.Controls.Add(Me.cmdClear11_4)
        Me.Controls.Add(Me.cmdClear4_11)
        Me.Controls.Add(Me.frm4_11ToDec)
        Me.Controls.Add(Me.frm11_4ToDec)
        Me.Controls.Add(Me.frmDecTo4_11)
        Me.Controls.Add(Me.frmDecTo11_4)
        Me.Controls.Add(Me.frmUARFCN2Freq)
        Me.Controls.Add(Me.frmFreq2UARFCN)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "FormConversions"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Conversions"
        Me.frmDecTo6_9.ResumeLayout(False)
        Me.frm6_9toDec.ResumeLayout(False)
        Me.frmDecTo5_2.ResumeLayout(False)
        Me.frm5_2ToDec.ResumeLayout(False)
        Me.frmBaseConv.ResumeLayout(False)
        Me.frmSelectRange.ResumeLayout(False)
        Me.frmChan2Freq.ResumeLayout(False)
        Me.frmFreq2Chan.ResumeLayout(False)
        Me.frm4_11ToDec.ResumeLayout(False)
        Me.frm11_4ToDec.ResumeLayout(False)
        Me.frmDecTo4_11.ResumeLayout(False)
        Me.frmDecTo11_4.ResumeLayout(False)
        Me.frmUARFCN2Freq.ResumeLayout(False)
        Me.frmFreq2UARFCN.ResumeLayout(False)
        Me.frmHex2ASCII.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
