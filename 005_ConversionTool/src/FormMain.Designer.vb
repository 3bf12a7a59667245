Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPageStrings = New System.Windows.Forms.TabPage
        Me.lblFunction = New System.Windows.Forms.Label
        Me.cmdExecute = New System.Windows.Forms.Button
        Me.cmboFunction = New System.Windows.Forms.ComboBox
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.frmString2Length = New System.Windows.Forms.GroupBox
        Me.txtString2Length = New System.Windows.Forms.TextBox
        Me.frmString1Length = New System.Windows.Forms.GroupBox
        Me.txtString1Length = New System.Windows.Forms.TextBox
        Me.frmString2 = New System.Windows.Forms.GroupBox
        Me.txtString2 = New System.Windows.Forms.TextBox
        Me.frmString1 = New System.Windows.Forms.GroupBox
        Me.txtString1 = New System.Windows.Forms.TextBox
        Me.TabPageChanFreq = New System.Windows.Forms.TabPage
        Me.cmdClearMediaFLO = New System.Windows.Forms.Button
        Me.frmMFChan2Freq = New System.Windows.Forms.GroupBox
        Me.rbMFChan2FreqHex = New System.Windows.Forms.RadioButton
        Me.rbMFChan2FreqDec = New System.Windows.Forms.RadioButton
        Me.cmdMFChan2Freq = New System.Windows.Forms.Button
        Me.txtMFChan2FreqChan = New System.Windows.Forms.TextBox
        Me.txtMFChan2FreqFreq = New System.Windows.Forms.TextBox
        Me.lblMFChan2FreqResult = New System.Windows.Forms.Label
        Me.lblMFChan2Freq = New System.Windows.Forms.Label
        Me.frmFreq2MFChan = New System.Windows.Forms.GroupBox
        Me.rbFreq2MFChanHex = New System.Windows.Forms.RadioButton
        Me.rbFreq2MFChanDec = New System.Windows.Forms.RadioButton
        Me.cmdFreq2MFChan = New System.Windows.Forms.Button
        Me.txtFreq2MFChanChan = New System.Windows.Forms.TextBox
        Me.txtFreq2MFChanFreq = New System.Windows.Forms.TextBox
        Me.lblFreq2MFChanResult = New System.Windows.Forms.Label
        Me.lblFreq2MFChan = New System.Windows.Forms.Label
        Me.frmSelectRange = New System.Windows.Forms.GroupBox
        Me.cmboBandSelect = New System.Windows.Forms.ComboBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.frmChan2Freq = New System.Windows.Forms.GroupBox
        Me.txtChan2FreqRx = New System.Windows.Forms.TextBox
        Me.txtChan2FreqChan = New System.Windows.Forms.TextBox
        Me.cmdChan2Freq = New System.Windows.Forms.Button
        Me.txtChan2FreqTx = New System.Windows.Forms.TextBox
        Me.lblChan2Freq = New System.Windows.Forms.Label
        Me.lblChan2FreqRx = New System.Windows.Forms.Label
        Me.lblChan2FreqTx = New System.Windows.Forms.Label
        Me.frmFreq2Chan = New System.Windows.Forms.GroupBox
        Me.txtFreq2ChanFreq = New System.Windows.Forms.TextBox
        Me.txtFreq2ChanResult = New System.Windows.Forms.TextBox
        Me.cmdFreq2Chan = New System.Windows.Forms.Button
        Me.optRx = New System.Windows.Forms.RadioButton
        Me.optTx = New System.Windows.Forms.RadioButton
        Me.lblFreq2Chan = New System.Windows.Forms.Label
        Me.lblFreq2ChanResult = New System.Windows.Forms.Label
        Me.TabPageGeneral = New System.Windows.Forms.TabPage
        Me.frmDecTo6_9 = New System.Windows.Forms.GroupBox
        Me.cmdGo6_9 = New System.Windows.Forms.Button
        Me.txtResult6_9 = New System.Windows.Forms.TextBox
        Me.txtDec6_9 = New System.Windows.Forms.TextBox
        Me.lblResult6_9 = New System.Windows.Forms.Label
        Me.lblDec6_9 = New System.Windows.Forms.Label
        Me.frm6_9toDec = New System.Windows.Forms.GroupBox
        Me.txt6_9Dec = New System.Windows.Forms.TextBox
        Me.txtResult6_9Dec = New System.Windows.Forms.TextBox
        Me.cmdGo6_9Dec = New System.Windows.Forms.Button
        Me.lbl6_9Dec = New System.Windows.Forms.Label
        Me.lblResult6_9Dec = New System.Windows.Forms.Label
        Me.cmdClear6_9 = New System.Windows.Forms.Button
        Me.frmDecTo5_2 = New System.Windows.Forms.GroupBox
        Me.txtDec5_2 = New System.Windows.Forms.TextBox
        Me.txtResult5_2 = New System.Windows.Forms.TextBox
        Me.cmdGo5_2 = New System.Windows.Forms.Button
        Me.lblDec5_2 = New System.Windows.Forms.Label
        Me.lblResult5_2 = New System.Windows.Forms.Label
        Me.frm5_2ToDec = New System.Windows.Forms.GroupBox
        Me.cmdGo5_2Dec = New System.Windows.Forms.Button
        Me.txtResult5_2Dec = New System.Windows.Forms.TextBox
        Me.txt5_2Dec = New System.Windows.Forms.TextBox
        Me.lblResult5_2Dec = New System.Windows.Forms.Label
        Me.lbl5_2Dec = New System.Windows.Forms.Label
        Me.cmdClear5_2 = New System.Windows.Forms.Button
        Me.cmdClear11_4 = New System.Windows.Forms.Button
        Me.cmdClear4_11 = New System.Windows.Forms.Button
        Me.frm4_11ToDec = New System.Windows.Forms.GroupBox
        Me.txt4_11Dec = New System.Windows.Forms.TextBox
        Me.txtResult4_11Dec = New System.Windows.Forms.TextBox
        Me.cmdGo4_11Dec = New System.Windows.Forms.Button
        Me.lbl4_11Dec = New System.Windows.Forms.Label
        Me.lblResult4_11Dec = New System.Windows.Forms.Label
        Me.frm11_4ToDec = New System.Windows.Forms.GroupBox
        Me.cmdGo11_4Dec = New System.Windows.Forms.Button
        Me.txtResult11_4Dec = New System.Windows.Forms.TextBox
        Me.txt11_4Dec = New System.Windows.Forms.TextBox
        Me.lblResult11_4Dec = New System.Windows.Forms.Label
        Me.lbl11_4Dec = New System.Windows.Forms.Label
        Me.frmDecTo4_11 = New System.Windows.Forms.GroupBox
        Me.cmdGo4_11 = New System.Windows.Forms.Button
        Me.txtResult4_11 = New System.Windows.Forms.TextBox
        Me.txtDec4_11 = New System.Windows.Forms.TextBox
        Me.lblResult4_11 = New System.Windows.Forms.Label
        Me.lblDec4_11 = New System.Windows.Forms.Label
        Me.frmDecTo11_4 = New System.Windows.Forms.GroupBox
        Me.txtDec11_4 = New System.Windows.Forms.TextBox
        Me.txtResult11_4 = New System.Windows.Forms.TextBox
        Me.cmdGo11_4 = New System.Windows.Forms.Button
        Me.lblDec11_4 = New System.Windows.Forms.Label
        Me.lblResult11_4 = New System.Windows.Forms.Label
        Me.frmBaseConv = New System.Windows.Forms.GroupBox
        Me.txtBaseConv = New System.Windows.Forms.TextBox
        Me.optBaseDec = New System.Windows.Forms.RadioButton
        Me.optBaseHex = New System.Windows.Forms.RadioButton
        Me.optBaseBin = New System.Windows.Forms.RadioButton
        Me.TabControl.SuspendLayout()
        Me.TabPageStrings.SuspendLayout()
        Me.frmString2Length.SuspendLayout()
        Me.frmString1Length.SuspendLayout()
        Me.frmString2.SuspendLayout()
        Me.frmString1.SuspendLayout()
        Me.TabPageChanFreq.SuspendLayout()
        Me.frmMFChan2Freq.SuspendLayout()
        Me.frmFreq2MFChan.SuspendLayout()
        Me.frmSelectRange.SuspendLayout()
        Me.frmChan2Freq.SuspendLayout()
        Me.frmFreq2Chan.SuspendLayout()
        Me.TabPageGeneral.SuspendLayout()
        Me.frmDecTo6_9.SuspendLayout()
        Me.frm6_9toDec.SuspendLayout()
        Me.frmDecTo5_2.SuspendLayout()
        Me.frm5_2ToDec.SuspendLayout()
        Me.frm4_11ToDec.SuspendLayout()
        Me.frm11_4ToDec.SuspendLayout()
        Me.frmDecTo4_11.SuspendLayout()
        Me.frmDecTo11_4.SuspendLayout()
        Me.frmBaseConv.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPageStrings)
        Me.TabControl.Controls.Add(Me.TabPageChanFreq)
        Me.TabControl.Controls.Add(Me.TabPageGeneral)
        Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(-1, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(859, 511)
        Me.TabControl.TabIndex = 47
        '
        'TabPageStrings
        '
        Me.TabPageStrings.Controls.Add(Me.lblFunction)
        Me.TabPageStrings.Controls.Add(Me.cmdExecute)
        Me.TabPageStrings.Controls.Add(Me.cmboFunction)
        Me.TabPageStrings.Controls.Add(Me.txtDisplay)
        Me.TabPageStrings.Controls.Add(Me.frmString2Length)
        Me.TabPageStrings.Controls.Add(Me.frmString1Length)
        Me.TabPageStrings.Controls.Add(Me.frmString2)
        Me.TabPageStrings.Controls.Add(Me.frmString1)
        Me.TabPageStrings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageStrings.Location = New System.Drawing.Point(4, 24)
        Me.TabPageStrings.Name = "TabPageStrings"
        Me.TabPageStrings.Size = New System.Drawing.Size(851, 483)
        Me.TabPageStrings.TabIndex = 0
        Me.TabPageStrings.Text = "Strings"
        '
        'lblFunction
        '
        Me.lblFunction.Location = New System.Drawing.Point(8, 112)
        Me.lblFunction.Name = "lblFunction"
        Me.lblFunction.Size = New System.Drawing.Size(96, 16)
        Me.lblFunction.TabIndex = 54
        Me.lblFunction.Text = "Select Function:"
        '
        'cmdExecute
        '
        Me.cmdExecute.Location = New System.Drawing.Point(488, 128)
        Me.cmdExecute.Name = "cmdExecute"
        Me.cmdExecute.Size = New System.Drawing.Size(75, 21)
        Me.cmdExecute.TabIndex = 53
        Me.cmdExecute.Text = "Execute"
        '
        'cmboFunction
        '
        Me.cmboFunction.Items.AddRange(New Object() {"Clear All Fields", "Convert String 1 - Decimal to ASCII", "Convert String 1 - Hex to ASCII", "Convert String 1 - ASCII to Decimal", "Convert String 1 - ASCII to Hex", "Convert String 1 - ASCII to Unicode", "Convert String 1 Bit to Byte", "Convert String 1 mid( ,Start Position, ) to Byte", "Convert String 1 RDELEM Offset To Start Bit", "Convert String 1 to SEEM_GLOBAL_FLEX_TABLE", "Convert String 1 - Flex to ASCII", "Convert String 1 - Hex To Flex", "Convert SEEM_GLOBAL_FLEX_TABLE To String 2", "Compare String 1 to String 2 by Byte", "Compare String 1 to String 2 by Bit", "Display ASCII Table"})
        Me.cmboFunction.Location = New System.Drawing.Point(8, 128)
        Me.cmboFunction.Name = "cmboFunction"
        Me.cmboFunction.Size = New System.Drawing.Size(472, 21)
        Me.cmboFunction.TabIndex = 52
        Me.cmboFunction.Text = "Select function to perform"
        '
        'txtDisplay
        '
        Me.txtDisplay.AcceptsReturn = True
        Me.txtDisplay.BackColor = System.Drawing.Color.White
        Me.txtDisplay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDisplay.Location = New System.Drawing.Point(8, 160)
        Me.txtDisplay.MaxLength = 0
        Me.txtDisplay.Multiline = True
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDisplay.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDisplay.Size = New System.Drawing.Size(840, 320)
        Me.txtDisplay.TabIndex = 51
        '
        'frmString2Length
        '
        Me.frmString2Length.BackColor = System.Drawing.SystemColors.Control
        Me.frmString2Length.Controls.Add(Me.txtString2Length)
        Me.frmString2Length.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmString2Length.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmString2Length.Location = New System.Drawing.Point(736, 56)
        Me.frmString2Length.Name = "frmString2Length"
        Me.frmString2Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmString2Length.Size = New System.Drawing.Size(105, 46)
        Me.frmString2Length.TabIndex = 50
        Me.frmString2Length.TabStop = False
        Me.frmString2Length.Text = "String 2 Length"
        '
        'txtString2Length
        '
        Me.txtString2Length.AcceptsReturn = True
        Me.txtString2Length.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtString2Length.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtString2Length.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString2Length.ForeColor = System.Drawing.Color.White
        Me.txtString2Length.Location = New System.Drawing.Point(8, 16)
        Me.txtString2Length.MaxLength = 0
        Me.txtString2Length.Name = "txtString2Length"
        Me.txtString2Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtString2Length.Size = New System.Drawing.Size(89, 20)
        Me.txtString2Length.TabIndex = 8
        Me.txtString2Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmString1Length
        '
        Me.frmString1Length.BackColor = System.Drawing.SystemColors.Control
        Me.frmString1Length.Controls.Add(Me.txtString1Length)
        Me.frmString1Length.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmString1Length.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmString1Length.Location = New System.Drawing.Point(736, 0)
        Me.frmString1Length.Name = "frmString1Length"
        Me.frmString1Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmString1Length.Size = New System.Drawing.Size(105, 47)
        Me.frmString1Length.TabIndex = 49
        Me.frmString1Length.TabStop = False
        Me.frmString1Length.Text = "String 1 Length"
        '
        'txtString1Length
        '
        Me.txtString1Length.AcceptsReturn = True
        Me.txtString1Length.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtString1Length.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtString1Length.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString1Length.ForeColor = System.Drawing.Color.White
        Me.txtString1Length.Location = New System.Drawing.Point(8, 16)
        Me.txtString1Length.MaxLength = 0
        Me.txtString1Length.Name = "txtString1Length"
        Me.txtString1Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtString1Length.Size = New System.Drawing.Size(89, 20)
        Me.txtString1Length.TabIndex = 7
        Me.txtString1Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmString2
        '
        Me.frmString2.BackColor = System.Drawing.SystemColors.Control
        Me.frmString2.Controls.Add(Me.txtString2)
        Me.frmString2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmString2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmString2.Location = New System.Drawing.Point(0, 56)
        Me.frmString2.Name = "frmString2"
        Me.frmString2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmString2.Size = New System.Drawing.Size(739, 46)
        Me.frmString2.TabIndex = 48
        Me.frmString2.TabStop = False
        Me.frmString2.Text = "String 2"
        '
        'txtString2
        '
        Me.txtString2.AcceptsReturn = True
        Me.txtString2.BackColor = System.Drawing.Color.White
        Me.txtString2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtString2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtString2.Location = New System.Drawing.Point(8, 16)
        Me.txtString2.MaxLength = 0
        Me.txtString2.Name = "txtString2"
        Me.txtString2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtString2.Size = New System.Drawing.Size(720, 20)
        Me.txtString2.TabIndex = 4
        '
        'frmString1
        '
        Me.frmString1.BackColor = System.Drawing.SystemColors.Control
        Me.frmString1.Controls.Add(Me.txtString1)
        Me.frmString1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmString1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmString1.Location = New System.Drawing.Point(0, 0)
        Me.frmString1.Name = "frmString1"
        Me.frmString1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmString1.Size = New System.Drawing.Size(739, 47)
        Me.frmString1.TabIndex = 47
        Me.frmString1.TabStop = False
        Me.frmString1.Text = "String 1"
        '
        'txtString1
        '
        Me.txtString1.AcceptsReturn = True
        Me.txtString1.BackColor = System.Drawing.Color.White
        Me.txtString1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtString1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtString1.Location = New System.Drawing.Point(8, 16)
        Me.txtString1.MaxLength = 0
        Me.txtString1.Name = "txtString1"
        Me.txtString1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtString1.Size = New System.Drawing.Size(720, 20)
        Me.txtString1.TabIndex = 2
        '
        'TabPageChanFreq
        '
        Me.TabPageChanFreq.Controls.Add(Me.cmdClearMediaFLO)
        Me.TabPageChanFreq.Controls.Add(Me.frmMFChan2Freq)
        Me.TabPageChanFreq.Controls.Add(Me.frmFreq2MFChan)
        Me.TabPageChanFreq.Controls.Add(Me.frmSelectRange)
        Me.TabPageChanFreq.Location = New System.Drawing.Point(4, 24)
        Me.TabPageChanFreq.Name = "TabPageChanFreq"
        Me.TabPageChanFreq.Size = New System.Drawing.Size(851, 483)
        Me.TabPageChanFreq.TabIndex = 1
        Me.TabPageChanFreq.Text = "Chan/Freq"
        '
        'cmdClearMediaFLO
        '
        Me.cmdClearMediaFLO.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearMediaFLO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearMediaFLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearMediaFLO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearMediaFLO.Location = New System.Drawing.Point(360, 317)
        Me.cmdClearMediaFLO.Name = "cmdClearMediaFLO"
        Me.cmdClearMediaFLO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearMediaFLO.Size = New System.Drawing.Size(49, 25)
        Me.cmdClearMediaFLO.TabIndex = 78
        Me.cmdClearMediaFLO.Text = "Clear"
        Me.cmdClearMediaFLO.UseVisualStyleBackColor = False
        '
        'frmMFChan2Freq
        '
        Me.frmMFChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.frmMFChan2Freq.Controls.Add(Me.rbMFChan2FreqHex)
        Me.frmMFChan2Freq.Controls.Add(Me.rbMFChan2FreqDec)
        Me.frmMFChan2Freq.Controls.Add(Me.cmdMFChan2Freq)
        Me.frmMFChan2Freq.Controls.Add(Me.txtMFChan2FreqChan)
        Me.frmMFChan2Freq.Controls.Add(Me.txtMFChan2FreqFreq)
        Me.frmMFChan2Freq.Controls.Add(Me.lblMFChan2FreqResult)
        Me.frmMFChan2Freq.Controls.Add(Me.lblMFChan2Freq)
        Me.frmMFChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMFChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMFChan2Freq.Location = New System.Drawing.Point(16, 285)
        Me.frmMFChan2Freq.Name = "frmMFChan2Freq"
        Me.frmMFChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMFChan2Freq.Size = New System.Drawing.Size(169, 96)
        Me.frmMFChan2Freq.TabIndex = 77
        Me.frmMFChan2Freq.TabStop = False
        Me.frmMFChan2Freq.Text = "MediaFLO Chan to Frequency"
        '
        'rbMFChan2FreqHex
        '
        Me.rbMFChan2FreqHex.AutoSize = True
        Me.rbMFChan2FreqHex.Location = New System.Drawing.Point(95, 66)
        Me.rbMFChan2FreqHex.Name = "rbMFChan2FreqHex"
        Me.rbMFChan2FreqHex.Size = New System.Drawing.Size(43, 17)
        Me.rbMFChan2FreqHex.TabIndex = 13
        Me.rbMFChan2FreqHex.Text = "Hex"
        Me.rbMFChan2FreqHex.UseVisualStyleBackColor = True
        '
        'rbMFChan2FreqDec
        '
        Me.rbMFChan2FreqDec.AutoSize = True
        Me.rbMFChan2FreqDec.Checked = True
        Me.rbMFChan2FreqDec.Location = New System.Drawing.Point(31, 66)
        Me.rbMFChan2FreqDec.Name = "rbMFChan2FreqDec"
        Me.rbMFChan2FreqDec.Size = New System.Drawing.Size(44, 17)
        Me.rbMFChan2FreqDec.TabIndex = 12
        Me.rbMFChan2FreqDec.TabStop = True
        Me.rbMFChan2FreqDec.Text = "Dec"
        Me.rbMFChan2FreqDec.UseVisualStyleBackColor = True
        '
        'cmdMFChan2Freq
        '
        Me.cmdMFChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMFChan2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMFChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMFChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMFChan2Freq.Location = New System.Drawing.Point(16, 40)
        Me.cmdMFChan2Freq.Name = "cmdMFChan2Freq"
        Me.cmdMFChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMFChan2Freq.Size = New System.Drawing.Size(41, 19)
        Me.cmdMFChan2Freq.TabIndex = 9
        Me.cmdMFChan2Freq.Text = "Go"
        Me.cmdMFChan2Freq.UseVisualStyleBackColor = False
        '
        'txtMFChan2FreqChan
        '
        Me.txtMFChan2FreqChan.AcceptsReturn = True
        Me.txtMFChan2FreqChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtMFChan2FreqChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMFChan2FreqChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMFChan2FreqChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMFChan2FreqChan.Location = New System.Drawing.Point(120, 16)
        Me.txtMFChan2FreqChan.MaxLength = 5
        Me.txtMFChan2FreqChan.Name = "txtMFChan2FreqChan"
        Me.txtMFChan2FreqChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMFChan2FreqChan.Size = New System.Drawing.Size(40, 20)
        Me.txtMFChan2FreqChan.TabIndex = 8
        Me.txtMFChan2FreqChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMFChan2FreqFreq
        '
        Me.txtMFChan2FreqFreq.AcceptsReturn = True
        Me.txtMFChan2FreqFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtMFChan2FreqFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMFChan2FreqFreq.Enabled = False
        Me.txtMFChan2FreqFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMFChan2FreqFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMFChan2FreqFreq.Location = New System.Drawing.Point(104, 40)
        Me.txtMFChan2FreqFreq.MaxLength = 0
        Me.txtMFChan2FreqFreq.Name = "txtMFChan2FreqFreq"
        Me.txtMFChan2FreqFreq.ReadOnly = True
        Me.txtMFChan2FreqFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMFChan2FreqFreq.Size = New System.Drawing.Size(57, 20)
        Me.txtMFChan2FreqFreq.TabIndex = 7
        Me.txtMFChan2FreqFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMFChan2FreqResult
        '
        Me.lblMFChan2FreqResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblMFChan2FreqResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMFChan2FreqResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFChan2FreqResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMFChan2FreqResult.Location = New System.Drawing.Point(61, 43)
        Me.lblMFChan2FreqResult.Name = "lblMFChan2FreqResult"
        Me.lblMFChan2FreqResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMFChan2FreqResult.Size = New System.Drawing.Size(41, 17)
        Me.lblMFChan2FreqResult.TabIndex = 11
        Me.lblMFChan2FreqResult.Text = "Freq:"
        Me.lblMFChan2FreqResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMFChan2Freq
        '
        Me.lblMFChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.lblMFChan2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMFChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMFChan2Freq.Location = New System.Drawing.Point(16, 19)
        Me.lblMFChan2Freq.Name = "lblMFChan2Freq"
        Me.lblMFChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMFChan2Freq.Size = New System.Drawing.Size(97, 17)
        Me.lblMFChan2Freq.TabIndex = 10
        Me.lblMFChan2Freq.Text = "Enter Chan (Dec):"
        Me.lblMFChan2Freq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmFreq2MFChan
        '
        Me.frmFreq2MFChan.BackColor = System.Drawing.SystemColors.Control
        Me.frmFreq2MFChan.Controls.Add(Me.rbFreq2MFChanHex)
        Me.frmFreq2MFChan.Controls.Add(Me.rbFreq2MFChanDec)
        Me.frmFreq2MFChan.Controls.Add(Me.cmdFreq2MFChan)
        Me.frmFreq2MFChan.Controls.Add(Me.txtFreq2MFChanChan)
        Me.frmFreq2MFChan.Controls.Add(Me.txtFreq2MFChanFreq)
        Me.frmFreq2MFChan.Controls.Add(Me.lblFreq2MFChanResult)
        Me.frmFreq2MFChan.Controls.Add(Me.lblFreq2MFChan)
        Me.frmFreq2MFChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFreq2MFChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFreq2MFChan.Location = New System.Drawing.Point(184, 285)
        Me.frmFreq2MFChan.Name = "frmFreq2MFChan"
        Me.frmFreq2MFChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFreq2MFChan.Size = New System.Drawing.Size(169, 96)
        Me.frmFreq2MFChan.TabIndex = 76
        Me.frmFreq2MFChan.TabStop = False
        Me.frmFreq2MFChan.Text = "Frequency to MediaFLO Chan"
        '
        'rbFreq2MFChanHex
        '
        Me.rbFreq2MFChanHex.AutoSize = True
        Me.rbFreq2MFChanHex.Location = New System.Drawing.Point(93, 66)
        Me.rbFreq2MFChanHex.Name = "rbFreq2MFChanHex"
        Me.rbFreq2MFChanHex.Size = New System.Drawing.Size(43, 17)
        Me.rbFreq2MFChanHex.TabIndex = 15
        Me.rbFreq2MFChanHex.Text = "Hex"
        Me.rbFreq2MFChanHex.UseVisualStyleBackColor = True
        '
        'rbFreq2MFChanDec
        '
        Me.rbFreq2MFChanDec.AutoSize = True
        Me.rbFreq2MFChanDec.Checked = True
        Me.rbFreq2MFChanDec.Location = New System.Drawing.Point(29, 66)
        Me.rbFreq2MFChanDec.Name = "rbFreq2MFChanDec"
        Me.rbFreq2MFChanDec.Size = New System.Drawing.Size(44, 17)
        Me.rbFreq2MFChanDec.TabIndex = 14
        Me.rbFreq2MFChanDec.TabStop = True
        Me.rbFreq2MFChanDec.Text = "Dec"
        Me.rbFreq2MFChanDec.UseVisualStyleBackColor = True
        '
        'cmdFreq2MFChan
        '
        Me.cmdFreq2MFChan.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFreq2MFChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFreq2MFChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFreq2MFChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFreq2MFChan.Location = New System.Drawing.Point(16, 40)
        Me.cmdFreq2MFChan.Name = "cmdFreq2MFChan"
        Me.cmdFreq2MFChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFreq2MFChan.Size = New System.Drawing.Size(41, 19)
        Me.cmdFreq2MFChan.TabIndex = 3
        Me.cmdFreq2MFChan.Text = "Go"
        Me.cmdFreq2MFChan.UseVisualStyleBackColor = False
        '
        'txtFreq2MFChanChan
        '
        Me.txtFreq2MFChanChan.AcceptsReturn = True
        Me.txtFreq2MFChanChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2MFChanChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2MFChanChan.Enabled = False
        Me.txtFreq2MFChanChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2MFChanChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2MFChanChan.Location = New System.Drawing.Point(120, 40)
        Me.txtFreq2MFChanChan.MaxLength = 0
        Me.txtFreq2MFChanChan.Name = "txtFreq2MFChanChan"
        Me.txtFreq2MFChanChan.ReadOnly = True
        Me.txtFreq2MFChanChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2MFChanChan.Size = New System.Drawing.Size(41, 20)
        Me.txtFreq2MFChanChan.TabIndex = 2
        Me.txtFreq2MFChanChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreq2MFChanFreq
        '
        Me.txtFreq2MFChanFreq.AcceptsReturn = True
        Me.txtFreq2MFChanFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2MFChanFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2MFChanFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2MFChanFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2MFChanFreq.Location = New System.Drawing.Point(104, 16)
        Me.txtFreq2MFChanFreq.MaxLength = 0
        Me.txtFreq2MFChanFreq.Name = "txtFreq2MFChanFreq"
        Me.txtFreq2MFChanFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2MFChanFreq.Size = New System.Drawing.Size(56, 20)
        Me.txtFreq2MFChanFreq.TabIndex = 1
        Me.txtFreq2MFChanFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFreq2MFChanResult
        '
        Me.lblFreq2MFChanResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2MFChanResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2MFChanResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2MFChanResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2MFChanResult.Location = New System.Drawing.Point(54, 43)
        Me.lblFreq2MFChanResult.Name = "lblFreq2MFChanResult"
        Me.lblFreq2MFChanResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2MFChanResult.Size = New System.Drawing.Size(67, 17)
        Me.lblFreq2MFChanResult.TabIndex = 5
        Me.lblFreq2MFChanResult.Text = "Chan (Dec):"
        Me.lblFreq2MFChanResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFreq2MFChan
        '
        Me.lblFreq2MFChan.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2MFChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2MFChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2MFChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2MFChan.Location = New System.Drawing.Point(16, 19)
        Me.lblFreq2MFChan.Name = "lblFreq2MFChan"
        Me.lblFreq2MFChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2MFChan.Size = New System.Drawing.Size(81, 17)
        Me.lblFreq2MFChan.TabIndex = 4
        Me.lblFreq2MFChan.Text = "Enter Freq:"
        Me.lblFreq2MFChan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSelectRange
        '
        Me.frmSelectRange.BackColor = System.Drawing.SystemColors.Control
        Me.frmSelectRange.Controls.Add(Me.cmboBandSelect)
        Me.frmSelectRange.Controls.Add(Me.cmdClear)
        Me.frmSelectRange.Controls.Add(Me.frmChan2Freq)
        Me.frmSelectRange.Controls.Add(Me.frmFreq2Chan)
        Me.frmSelectRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelectRange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSelectRange.Location = New System.Drawing.Point(16, 16)
        Me.frmSelectRange.Name = "frmSelectRange"
        Me.frmSelectRange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSelectRange.Size = New System.Drawing.Size(416, 168)
        Me.frmSelectRange.TabIndex = 73
        Me.frmSelectRange.TabStop = False
        Me.frmSelectRange.Text = "Channel to Freq and Freq to Channel"
        '
        'cmboBandSelect
        '
        Me.cmboBandSelect.Items.AddRange(New Object() {"GSM 850", "GSM 900", "GSM 1800", "GSM 1900", "CDMA 800", "CDMA 1800", "CDMA 1900", "CDMA GBAND", "CDMA AWS", "TDMA 800", "TDMA 1900", "AMPS", "iDEN", "W2100 Band 1", "W1900 Band 2", "W1700 Band 4", "W850 Band 5", "W800 Band 6", "W900 Band 8"})
        Me.cmboBandSelect.Location = New System.Drawing.Point(16, 16)
        Me.cmboBandSelect.Name = "cmboBandSelect"
        Me.cmboBandSelect.Size = New System.Drawing.Size(144, 21)
        Me.cmboBandSelect.TabIndex = 78
        Me.cmboBandSelect.Text = "Select Band"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(360, 80)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear.TabIndex = 77
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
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
        Me.frmChan2Freq.Location = New System.Drawing.Point(16, 48)
        Me.frmChan2Freq.Name = "frmChan2Freq"
        Me.frmChan2Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmChan2Freq.Size = New System.Drawing.Size(169, 115)
        Me.frmChan2Freq.TabIndex = 76
        Me.frmChan2Freq.TabStop = False
        Me.frmChan2Freq.Text = "Channel to Frequency"
        '
        'txtChan2FreqRx
        '
        Me.txtChan2FreqRx.AcceptsReturn = True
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
        Me.txtChan2FreqRx.Size = New System.Drawing.Size(57, 20)
        Me.txtChan2FreqRx.TabIndex = 50
        Me.txtChan2FreqRx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChan2FreqChan
        '
        Me.txtChan2FreqChan.AcceptsReturn = True
        Me.txtChan2FreqChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtChan2FreqChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChan2FreqChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChan2FreqChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChan2FreqChan.Location = New System.Drawing.Point(104, 16)
        Me.txtChan2FreqChan.MaxLength = 0
        Me.txtChan2FreqChan.Name = "txtChan2FreqChan"
        Me.txtChan2FreqChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChan2FreqChan.Size = New System.Drawing.Size(56, 20)
        Me.txtChan2FreqChan.TabIndex = 49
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
        Me.cmdChan2Freq.UseVisualStyleBackColor = False
        '
        'txtChan2FreqTx
        '
        Me.txtChan2FreqTx.AcceptsReturn = True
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
        Me.txtChan2FreqTx.Size = New System.Drawing.Size(57, 20)
        Me.txtChan2FreqTx.TabIndex = 47
        Me.txtChan2FreqTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblChan2Freq
        '
        Me.lblChan2Freq.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2Freq.Location = New System.Drawing.Point(2, 19)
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
        Me.lblChan2FreqTx.Location = New System.Drawing.Point(48, 67)
        Me.lblChan2FreqTx.Name = "lblChan2FreqTx"
        Me.lblChan2FreqTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2FreqTx.Size = New System.Drawing.Size(49, 17)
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
        Me.frmFreq2Chan.Location = New System.Drawing.Point(184, 48)
        Me.frmFreq2Chan.Name = "frmFreq2Chan"
        Me.frmFreq2Chan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFreq2Chan.Size = New System.Drawing.Size(169, 115)
        Me.frmFreq2Chan.TabIndex = 75
        Me.frmFreq2Chan.TabStop = False
        Me.frmFreq2Chan.Text = "Frequency to Channel"
        '
        'txtFreq2ChanFreq
        '
        Me.txtFreq2ChanFreq.AcceptsReturn = True
        Me.txtFreq2ChanFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2ChanFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2ChanFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2ChanFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2ChanFreq.Location = New System.Drawing.Point(88, 16)
        Me.txtFreq2ChanFreq.MaxLength = 0
        Me.txtFreq2ChanFreq.Name = "txtFreq2ChanFreq"
        Me.txtFreq2ChanFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2ChanFreq.Size = New System.Drawing.Size(72, 20)
        Me.txtFreq2ChanFreq.TabIndex = 43
        Me.txtFreq2ChanFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreq2ChanResult
        '
        Me.txtFreq2ChanResult.AcceptsReturn = True
        Me.txtFreq2ChanResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq2ChanResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq2ChanResult.Enabled = False
        Me.txtFreq2ChanResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq2ChanResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq2ChanResult.Location = New System.Drawing.Point(100, 40)
        Me.txtFreq2ChanResult.MaxLength = 0
        Me.txtFreq2ChanResult.Name = "txtFreq2ChanResult"
        Me.txtFreq2ChanResult.ReadOnly = True
        Me.txtFreq2ChanResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq2ChanResult.Size = New System.Drawing.Size(61, 20)
        Me.txtFreq2ChanResult.TabIndex = 42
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
        Me.cmdFreq2Chan.UseVisualStyleBackColor = False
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
        Me.optRx.UseVisualStyleBackColor = False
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
        Me.optTx.UseVisualStyleBackColor = False
        '
        'lblFreq2Chan
        '
        Me.lblFreq2Chan.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq2Chan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq2Chan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq2Chan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq2Chan.Location = New System.Drawing.Point(-1, 19)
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
        Me.lblFreq2ChanResult.Location = New System.Drawing.Point(53, 44)
        Me.lblFreq2ChanResult.Name = "lblFreq2ChanResult"
        Me.lblFreq2ChanResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq2ChanResult.Size = New System.Drawing.Size(41, 17)
        Me.lblFreq2ChanResult.TabIndex = 44
        Me.lblFreq2ChanResult.Text = "Chan:"
        Me.lblFreq2ChanResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.Controls.Add(Me.frmDecTo6_9)
        Me.TabPageGeneral.Controls.Add(Me.frm6_9toDec)
        Me.TabPageGeneral.Controls.Add(Me.cmdClear6_9)
        Me.TabPageGeneral.Controls.Add(Me.frmDecTo5_2)
        Me.TabPageGeneral.Controls.Add(Me.frm5_2ToDec)
        Me.TabPageGeneral.Controls.Add(Me.cmdClear5_2)
        Me.TabPageGeneral.Controls.Add(Me.cmdClear11_4)
        Me.TabPageGeneral.Controls.Add(Me.cmdClear4_11)
        Me.TabPageGeneral.Controls.Add(Me.frm4_11ToDec)
        Me.TabPageGeneral.Controls.Add(Me.frm11_4ToDec)
        Me.TabPageGeneral.Controls.Add(Me.frmDecTo4_11)
        Me.TabPageGeneral.Controls.Add(Me.frmDecTo11_4)
        Me.TabPageGeneral.Controls.Add(Me.frmBaseConv)
        Me.TabPageGeneral.Location = New System.Drawing.Point(4, 24)
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.Size = New System.Drawing.Size(851, 483)
        Me.TabPageGeneral.TabIndex = 2
        Me.TabPageGeneral.Text = "General"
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
        Me.frmDecTo6_9.Location = New System.Drawing.Point(40, 184)
        Me.frmDecTo6_9.Name = "frmDecTo6_9"
        Me.frmDecTo6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo6_9.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo6_9.TabIndex = 106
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
        Me.cmdGo6_9.UseVisualStyleBackColor = False
        '
        'txtResult6_9
        '
        Me.txtResult6_9.AcceptsReturn = True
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
        Me.txtResult6_9.Size = New System.Drawing.Size(41, 20)
        Me.txtResult6_9.TabIndex = 96
        Me.txtResult6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDec6_9
        '
        Me.txtDec6_9.AcceptsReturn = True
        Me.txtDec6_9.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec6_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec6_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec6_9.Location = New System.Drawing.Point(120, 16)
        Me.txtDec6_9.MaxLength = 0
        Me.txtDec6_9.Name = "txtDec6_9"
        Me.txtDec6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec6_9.Size = New System.Drawing.Size(40, 20)
        Me.txtDec6_9.TabIndex = 95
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
        Me.frm6_9toDec.Location = New System.Drawing.Point(208, 184)
        Me.frm6_9toDec.Name = "frm6_9toDec"
        Me.frm6_9toDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm6_9toDec.Size = New System.Drawing.Size(169, 67)
        Me.frm6_9toDec.TabIndex = 105
        Me.frm6_9toDec.TabStop = False
        Me.frm6_9toDec.Text = "6.9 Format to Decimal"
        '
        'txt6_9Dec
        '
        Me.txt6_9Dec.AcceptsReturn = True
        Me.txt6_9Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt6_9Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt6_9Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6_9Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6_9Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt6_9Dec.MaxLength = 0
        Me.txt6_9Dec.Name = "txt6_9Dec"
        Me.txt6_9Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt6_9Dec.Size = New System.Drawing.Size(40, 20)
        Me.txt6_9Dec.TabIndex = 91
        Me.txt6_9Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult6_9Dec
        '
        Me.txtResult6_9Dec.AcceptsReturn = True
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
        Me.txtResult6_9Dec.Size = New System.Drawing.Size(41, 20)
        Me.txtResult6_9Dec.TabIndex = 90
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
        Me.cmdGo6_9Dec.UseVisualStyleBackColor = False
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
        Me.cmdClear6_9.Location = New System.Drawing.Point(384, 208)
        Me.cmdClear6_9.Name = "cmdClear6_9"
        Me.cmdClear6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear6_9.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear6_9.TabIndex = 104
        Me.cmdClear6_9.Text = "Clear"
        Me.cmdClear6_9.UseVisualStyleBackColor = False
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
        Me.frmDecTo5_2.Location = New System.Drawing.Point(40, 112)
        Me.frmDecTo5_2.Name = "frmDecTo5_2"
        Me.frmDecTo5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo5_2.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo5_2.TabIndex = 103
        Me.frmDecTo5_2.TabStop = False
        Me.frmDecTo5_2.Text = "Decimal to 5.2 Format"
        '
        'txtDec5_2
        '
        Me.txtDec5_2.AcceptsReturn = True
        Me.txtDec5_2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec5_2.Location = New System.Drawing.Point(120, 16)
        Me.txtDec5_2.MaxLength = 0
        Me.txtDec5_2.Name = "txtDec5_2"
        Me.txtDec5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec5_2.Size = New System.Drawing.Size(40, 20)
        Me.txtDec5_2.TabIndex = 84
        Me.txtDec5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult5_2
        '
        Me.txtResult5_2.AcceptsReturn = True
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
        Me.txtResult5_2.Size = New System.Drawing.Size(41, 20)
        Me.txtResult5_2.TabIndex = 83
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
        Me.cmdGo5_2.UseVisualStyleBackColor = False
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
        Me.frm5_2ToDec.Location = New System.Drawing.Point(208, 112)
        Me.frm5_2ToDec.Name = "frm5_2ToDec"
        Me.frm5_2ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm5_2ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm5_2ToDec.TabIndex = 102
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
        Me.cmdGo5_2Dec.UseVisualStyleBackColor = False
        '
        'txtResult5_2Dec
        '
        Me.txtResult5_2Dec.AcceptsReturn = True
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
        Me.txtResult5_2Dec.Size = New System.Drawing.Size(41, 20)
        Me.txtResult5_2Dec.TabIndex = 77
        Me.txtResult5_2Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5_2Dec
        '
        Me.txt5_2Dec.AcceptsReturn = True
        Me.txt5_2Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt5_2Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt5_2Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5_2Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt5_2Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt5_2Dec.MaxLength = 0
        Me.txt5_2Dec.Name = "txt5_2Dec"
        Me.txt5_2Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt5_2Dec.Size = New System.Drawing.Size(40, 20)
        Me.txt5_2Dec.TabIndex = 76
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
        Me.cmdClear5_2.Location = New System.Drawing.Point(384, 136)
        Me.cmdClear5_2.Name = "cmdClear5_2"
        Me.cmdClear5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear5_2.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear5_2.TabIndex = 101
        Me.cmdClear5_2.Text = "Clear"
        Me.cmdClear5_2.UseVisualStyleBackColor = False
        '
        'cmdClear11_4
        '
        Me.cmdClear11_4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear11_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear11_4.Location = New System.Drawing.Point(384, 280)
        Me.cmdClear11_4.Name = "cmdClear11_4"
        Me.cmdClear11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear11_4.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear11_4.TabIndex = 100
        Me.cmdClear11_4.Text = "Clear"
        Me.cmdClear11_4.UseVisualStyleBackColor = False
        '
        'cmdClear4_11
        '
        Me.cmdClear4_11.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear4_11.Location = New System.Drawing.Point(384, 352)
        Me.cmdClear4_11.Name = "cmdClear4_11"
        Me.cmdClear4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear4_11.Size = New System.Drawing.Size(49, 25)
        Me.cmdClear4_11.TabIndex = 99
        Me.cmdClear4_11.Text = "Clear"
        Me.cmdClear4_11.UseVisualStyleBackColor = False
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
        Me.frm4_11ToDec.Location = New System.Drawing.Point(208, 328)
        Me.frm4_11ToDec.Name = "frm4_11ToDec"
        Me.frm4_11ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm4_11ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm4_11ToDec.TabIndex = 98
        Me.frm4_11ToDec.TabStop = False
        Me.frm4_11ToDec.Text = "4.11 Format to Decimal"
        '
        'txt4_11Dec
        '
        Me.txt4_11Dec.AcceptsReturn = True
        Me.txt4_11Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt4_11Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt4_11Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4_11Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4_11Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt4_11Dec.MaxLength = 0
        Me.txt4_11Dec.Name = "txt4_11Dec"
        Me.txt4_11Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt4_11Dec.Size = New System.Drawing.Size(40, 20)
        Me.txt4_11Dec.TabIndex = 33
        Me.txt4_11Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult4_11Dec
        '
        Me.txtResult4_11Dec.AcceptsReturn = True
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
        Me.txtResult4_11Dec.Size = New System.Drawing.Size(41, 20)
        Me.txtResult4_11Dec.TabIndex = 32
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
        Me.cmdGo4_11Dec.UseVisualStyleBackColor = False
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
        Me.frm11_4ToDec.Location = New System.Drawing.Point(208, 256)
        Me.frm11_4ToDec.Name = "frm11_4ToDec"
        Me.frm11_4ToDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm11_4ToDec.Size = New System.Drawing.Size(169, 67)
        Me.frm11_4ToDec.TabIndex = 97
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
        Me.cmdGo11_4Dec.UseVisualStyleBackColor = False
        '
        'txtResult11_4Dec
        '
        Me.txtResult11_4Dec.AcceptsReturn = True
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
        Me.txtResult11_4Dec.Size = New System.Drawing.Size(41, 20)
        Me.txtResult11_4Dec.TabIndex = 26
        Me.txtResult11_4Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11_4Dec
        '
        Me.txt11_4Dec.AcceptsReturn = True
        Me.txt11_4Dec.BackColor = System.Drawing.SystemColors.Window
        Me.txt11_4Dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt11_4Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11_4Dec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt11_4Dec.Location = New System.Drawing.Point(120, 16)
        Me.txt11_4Dec.MaxLength = 0
        Me.txt11_4Dec.Name = "txt11_4Dec"
        Me.txt11_4Dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt11_4Dec.Size = New System.Drawing.Size(40, 20)
        Me.txt11_4Dec.TabIndex = 25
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
        Me.frmDecTo4_11.Location = New System.Drawing.Point(40, 328)
        Me.frmDecTo4_11.Name = "frmDecTo4_11"
        Me.frmDecTo4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo4_11.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo4_11.TabIndex = 96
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
        Me.cmdGo4_11.UseVisualStyleBackColor = False
        '
        'txtResult4_11
        '
        Me.txtResult4_11.AcceptsReturn = True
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
        Me.txtResult4_11.Size = New System.Drawing.Size(41, 20)
        Me.txtResult4_11.TabIndex = 20
        Me.txtResult4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDec4_11
        '
        Me.txtDec4_11.AcceptsReturn = True
        Me.txtDec4_11.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec4_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec4_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec4_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec4_11.Location = New System.Drawing.Point(120, 16)
        Me.txtDec4_11.MaxLength = 0
        Me.txtDec4_11.Name = "txtDec4_11"
        Me.txtDec4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec4_11.Size = New System.Drawing.Size(40, 20)
        Me.txtDec4_11.TabIndex = 19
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
        Me.frmDecTo11_4.Location = New System.Drawing.Point(40, 256)
        Me.frmDecTo11_4.Name = "frmDecTo11_4"
        Me.frmDecTo11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDecTo11_4.Size = New System.Drawing.Size(169, 67)
        Me.frmDecTo11_4.TabIndex = 95
        Me.frmDecTo11_4.TabStop = False
        Me.frmDecTo11_4.Text = "Decimal to 11.4 Format"
        '
        'txtDec11_4
        '
        Me.txtDec11_4.AcceptsReturn = True
        Me.txtDec11_4.BackColor = System.Drawing.SystemColors.Window
        Me.txtDec11_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDec11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec11_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDec11_4.Location = New System.Drawing.Point(120, 16)
        Me.txtDec11_4.MaxLength = 0
        Me.txtDec11_4.Name = "txtDec11_4"
        Me.txtDec11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDec11_4.Size = New System.Drawing.Size(40, 20)
        Me.txtDec11_4.TabIndex = 15
        Me.txtDec11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult11_4
        '
        Me.txtResult11_4.AcceptsReturn = True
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
        Me.txtResult11_4.Size = New System.Drawing.Size(41, 20)
        Me.txtResult11_4.TabIndex = 14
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
        Me.cmdGo11_4.UseVisualStyleBackColor = False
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
        'frmBaseConv
        '
        Me.frmBaseConv.BackColor = System.Drawing.SystemColors.Control
        Me.frmBaseConv.Controls.Add(Me.txtBaseConv)
        Me.frmBaseConv.Controls.Add(Me.optBaseDec)
        Me.frmBaseConv.Controls.Add(Me.optBaseHex)
        Me.frmBaseConv.Controls.Add(Me.optBaseBin)
        Me.frmBaseConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBaseConv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBaseConv.Location = New System.Drawing.Point(8, 8)
        Me.frmBaseConv.Name = "frmBaseConv"
        Me.frmBaseConv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBaseConv.Size = New System.Drawing.Size(433, 73)
        Me.frmBaseConv.TabIndex = 64
        Me.frmBaseConv.TabStop = False
        Me.frmBaseConv.Text = "Base Conversion"
        '
        'txtBaseConv
        '
        Me.txtBaseConv.AcceptsReturn = True
        Me.txtBaseConv.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseConv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaseConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseConv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBaseConv.Location = New System.Drawing.Point(8, 22)
        Me.txtBaseConv.MaxLength = 0
        Me.txtBaseConv.Name = "txtBaseConv"
        Me.txtBaseConv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBaseConv.Size = New System.Drawing.Size(418, 20)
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
        Me.optBaseDec.Size = New System.Drawing.Size(65, 19)
        Me.optBaseDec.TabIndex = 66
        Me.optBaseDec.TabStop = True
        Me.optBaseDec.Text = "Decimal"
        Me.optBaseDec.UseVisualStyleBackColor = False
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
        Me.optBaseHex.Size = New System.Drawing.Size(89, 19)
        Me.optBaseHex.TabIndex = 65
        Me.optBaseHex.TabStop = True
        Me.optBaseHex.Text = "Hexadecimal"
        Me.optBaseHex.UseVisualStyleBackColor = False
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
        Me.optBaseBin.Size = New System.Drawing.Size(54, 19)
        Me.optBaseBin.TabIndex = 64
        Me.optBaseBin.TabStop = True
        Me.optBaseBin.Text = "Binary"
        Me.optBaseBin.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(856, 509)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(864, 536)
        Me.MinimumSize = New System.Drawing.Size(864, 536)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "String Comparison Tool"
        Me.TabControl.ResumeLayout(False)
        Me.TabPageStrings.ResumeLayout(False)
        Me.TabPageStrings.PerformLayout()
        Me.frmString2Length.ResumeLayout(False)
        Me.frmString2Length.PerformLayout()
        Me.frmString1Length.ResumeLayout(False)
        Me.frmString1Length.PerformLayout()
        Me.frmString2.ResumeLayout(False)
        Me.frmString2.PerformLayout()
        Me.frmString1.ResumeLayout(False)
        Me.frmString1.PerformLayout()
        Me.TabPageChanFreq.ResumeLayout(False)
        Me.frmMFChan2Freq.ResumeLayout(False)
        Me.frmMFChan2Freq.PerformLayout()
        Me.frmFreq2MFChan.ResumeLayout(False)
        Me.frmFreq2MFChan.PerformLayout()
        Me.frmSelectRange.ResumeLayout(False)
        Me.frmChan2Freq.ResumeLayout(False)
        Me.frmChan2Freq.PerformLayout()
        Me.frmFreq2Chan.ResumeLayout(False)
        Me.frmFreq2Chan.PerformLayout()
        Me.TabPageGeneral.ResumeLayout(False)
        Me.frmDecTo6_9.ResumeLayout(False)
        Me.frmDecTo6_9.PerformLayout()
        Me.frm6_9toDec.ResumeLayout(False)
        Me.frm6_9toDec.PerformLayout()
        Me.frmDecTo5_2.ResumeLayout(False)
        Me.frmDecTo5_2.PerformLayout()
        Me.frm5_2ToDec.ResumeLayout(False)
        Me.frm5_2ToDec.PerformLayout()
        Me.frm4_11ToDec.ResumeLayout(False)
        Me.frm4_11ToDec.PerformLayout()
        Me.frm11_4ToDec.ResumeLayout(False)
        Me.frm11_4ToDec.PerformLayout()
        Me.frmDecTo4_11.ResumeLayout(False)
        Me.frmDecTo4_11.PerformLayout()
        Me.frmDecTo11_4.ResumeLayout(False)
        Me.frmDecTo11_4.PerformLayout()
        Me.frmBaseConv.ResumeLayout(False)
        Me.frmBaseConv.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
