Partial Friend Class FormCommon_P2K_2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxE_CONT_RXBW = New System.Windows.Forms.ComboBox
        Me.ComboBoxE_CONT_RXPath = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxE_CONT_RXEARFCN = New System.Windows.Forms.TextBox
        Me.ButtonE_CONT_RXStart = New System.Windows.Forms.Button
        Me.ButtonE_CONT_RXStop = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBoxE_MEASUREParam = New System.Windows.Forms.ComboBox
        Me.TextBoxE_MEASURE = New System.Windows.Forms.TextBox
        Me.ButtonE_MEASUREExecute = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxE_CARRIERTransPwr = New System.Windows.Forms.TextBox
        Me.ComboBoxE_CARRIERDataPattern = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxE_CARRIERRBStop = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxE_CARRIERRBStart = New System.Windows.Forms.TextBox
        Me.ComboBoxE_CARRIERModulation = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxE_CARRIERDuration = New System.Windows.Forms.TextBox
        Me.ComboBoxE_CARRIERBW = New System.Windows.Forms.ComboBox
        Me.ComboBoxE_CARRIERPath = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxE_CARRIEREARFCN = New System.Windows.Forms.TextBox
        Me.ButtonE_CARRIERStart = New System.Windows.Forms.Button
        Me.ButtonE_CARRIERStop = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RichTextBoxE_RSSI = New System.Windows.Forms.RichTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxE_RSSINumMeas = New System.Windows.Forms.TextBox
        Me.ComboBoxE_RSSIBW = New System.Windows.Forms.ComboBox
        Me.ComboBoxE_RSSIPath = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxE_RSSIEARFCN = New System.Windows.Forms.TextBox
        Me.ButtonE_RSSI = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonE_CALReadfromRF = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxE_CALElementID = New System.Windows.Forms.TextBox
        Me.RichTextBoxE_CAL = New System.Windows.Forms.RichTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxE_CALDataOffset = New System.Windows.Forms.TextBox
        Me.ComboBoxE_CALBand = New System.Windows.Forms.ComboBox
        Me.ComboBoxE_CALRAT = New System.Windows.Forms.ComboBox
        Me.ComboBoxE_CALLocation = New System.Windows.Forms.ComboBox
        Me.ButtonE_CALWriteSingle = New System.Windows.Forms.Button
        Me.ButtonE_CALRead = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxRX_CALCalMode = New System.Windows.Forms.TextBox
        Me.ComboBoxRX_CALBand = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBoxRX_CALDivRxLevel = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxRX_CALMainRxLevel = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxRX_CALChannel = New System.Windows.Forms.TextBox
        Me.RichTextBoxRX_CAL = New System.Windows.Forms.RichTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxRX_CALFreqIndex = New System.Windows.Forms.TextBox
        Me.ComboBoxRX_CALRAT = New System.Windows.Forms.ComboBox
        Me.ButtonRX_CAL = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.RichTextBoxWCDMA_QAOutput = New System.Windows.Forms.RichTextBox
        Me.RichTextBoxWCDMA_QAInput = New System.Windows.Forms.RichTextBox
        Me.ButtonWCDMA_QA = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.RichTextBoxGSM_QAOutput = New System.Windows.Forms.RichTextBox
        Me.RichTextBoxGSM_QAInput = New System.Windows.Forms.RichTextBox
        Me.ButtonGSM_QA = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxE_BLERCRNTI = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBoxE_BLERPa = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBoxE_BLERPb = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBoxE_BLERCellID = New System.Windows.Forms.TextBox
        Me.RichTextBoxE_BLER = New System.Windows.Forms.RichTextBox
        Me.ButtonE_BLERQuery = New System.Windows.Forms.Button
        Me.ComboBoxE_BLERPath = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxE_BLEREARFCN = New System.Windows.Forms.TextBox
        Me.ButtonE_BLERStart = New System.Windows.Forms.Button
        Me.ButtonE_BLERStop = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBoxE_IQ = New System.Windows.Forms.TextBox
        Me.ButtonE_IQ = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ComboBoxE_CONT_RXBW)
        Me.GroupBox1.Controls.Add(Me.ComboBoxE_CONT_RXPath)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxE_CONT_RXEARFCN)
        Me.GroupBox1.Controls.Add(Me.ButtonE_CONT_RXStart)
        Me.GroupBox1.Controls.Add(Me.ButtonE_CONT_RXStop)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(130, 165)
        Me.GroupBox1.TabIndex = 164
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "E_CONT_RX"
        '
        'ComboBoxE_CONT_RXBW
        '
        Me.ComboBoxE_CONT_RXBW.FormattingEnabled = True
        Me.ComboBoxE_CONT_RXBW.Items.AddRange(New Object() {"00 - 1.4MHz", "01 - 3.0MHz", "02 - 5.0MHz", "03 - 10.0MHz", "04 - 15.0MHz", "05 - 20MHz"})
        Me.ComboBoxE_CONT_RXBW.Location = New System.Drawing.Point(3, 134)
        Me.ComboBoxE_CONT_RXBW.Name = "ComboBoxE_CONT_RXBW"
        Me.ComboBoxE_CONT_RXBW.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CONT_RXBW.TabIndex = 57
        Me.ComboBoxE_CONT_RXBW.Text = "Select BW:"
        '
        'ComboBoxE_CONT_RXPath
        '
        Me.ComboBoxE_CONT_RXPath.FormattingEnabled = True
        Me.ComboBoxE_CONT_RXPath.Items.AddRange(New Object() {"01 - Main", "02 - Diversity", "03 - Both"})
        Me.ComboBoxE_CONT_RXPath.Location = New System.Drawing.Point(3, 107)
        Me.ComboBoxE_CONT_RXPath.Name = "ComboBoxE_CONT_RXPath"
        Me.ComboBoxE_CONT_RXPath.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CONT_RXPath.TabIndex = 56
        Me.ComboBoxE_CONT_RXPath.Text = "Select Path:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "EARFCN:"
        '
        'TextBoxE_CONT_RXEARFCN
        '
        Me.TextBoxE_CONT_RXEARFCN.AcceptsReturn = True
        Me.TextBoxE_CONT_RXEARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CONT_RXEARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CONT_RXEARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CONT_RXEARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CONT_RXEARFCN.Location = New System.Drawing.Point(10, 81)
        Me.TextBoxE_CONT_RXEARFCN.MaxLength = 0
        Me.TextBoxE_CONT_RXEARFCN.Name = "TextBoxE_CONT_RXEARFCN"
        Me.TextBoxE_CONT_RXEARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CONT_RXEARFCN.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CONT_RXEARFCN.TabIndex = 54
        '
        'ButtonE_CONT_RXStart
        '
        Me.ButtonE_CONT_RXStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CONT_RXStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CONT_RXStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CONT_RXStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CONT_RXStart.Location = New System.Drawing.Point(10, 34)
        Me.ButtonE_CONT_RXStart.Name = "ButtonE_CONT_RXStart"
        Me.ButtonE_CONT_RXStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CONT_RXStart.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CONT_RXStart.TabIndex = 52
        Me.ButtonE_CONT_RXStart.Text = "Start"
        Me.ButtonE_CONT_RXStart.UseVisualStyleBackColor = False
        '
        'ButtonE_CONT_RXStop
        '
        Me.ButtonE_CONT_RXStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CONT_RXStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CONT_RXStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CONT_RXStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CONT_RXStop.Location = New System.Drawing.Point(10, 15)
        Me.ButtonE_CONT_RXStop.Name = "ButtonE_CONT_RXStop"
        Me.ButtonE_CONT_RXStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CONT_RXStop.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CONT_RXStop.TabIndex = 48
        Me.ButtonE_CONT_RXStop.Text = "Stop"
        Me.ButtonE_CONT_RXStop.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ComboBoxE_MEASUREParam)
        Me.GroupBox2.Controls.Add(Me.TextBoxE_MEASURE)
        Me.GroupBox2.Controls.Add(Me.ButtonE_MEASUREExecute)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(137, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(130, 97)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "E_MEASURE"
        '
        'ComboBoxE_MEASUREParam
        '
        Me.ComboBoxE_MEASUREParam.FormattingEnabled = True
        Me.ComboBoxE_MEASUREParam.Items.AddRange(New Object() {"00 - VBAT", "01 - Ext Temp", "02 - Int Temp"})
        Me.ComboBoxE_MEASUREParam.Location = New System.Drawing.Point(4, 40)
        Me.ComboBoxE_MEASUREParam.Name = "ComboBoxE_MEASUREParam"
        Me.ComboBoxE_MEASUREParam.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_MEASUREParam.TabIndex = 56
        Me.ComboBoxE_MEASUREParam.Text = "Select Param:"
        '
        'TextBoxE_MEASURE
        '
        Me.TextBoxE_MEASURE.AcceptsReturn = True
        Me.TextBoxE_MEASURE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_MEASURE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_MEASURE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_MEASURE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_MEASURE.Location = New System.Drawing.Point(6, 67)
        Me.TextBoxE_MEASURE.MaxLength = 0
        Me.TextBoxE_MEASURE.Name = "TextBoxE_MEASURE"
        Me.TextBoxE_MEASURE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_MEASURE.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_MEASURE.TabIndex = 54
        '
        'ButtonE_MEASUREExecute
        '
        Me.ButtonE_MEASUREExecute.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_MEASUREExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_MEASUREExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_MEASUREExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_MEASUREExecute.Location = New System.Drawing.Point(10, 15)
        Me.ButtonE_MEASUREExecute.Name = "ButtonE_MEASUREExecute"
        Me.ButtonE_MEASUREExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_MEASUREExecute.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_MEASUREExecute.TabIndex = 48
        Me.ButtonE_MEASUREExecute.Text = "Execute"
        Me.ButtonE_MEASUREExecute.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBoxE_CARRIERTransPwr)
        Me.GroupBox3.Controls.Add(Me.ComboBoxE_CARRIERDataPattern)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TextBoxE_CARRIERRBStop)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TextBoxE_CARRIERRBStart)
        Me.GroupBox3.Controls.Add(Me.ComboBoxE_CARRIERModulation)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBoxE_CARRIERDuration)
        Me.GroupBox3.Controls.Add(Me.ComboBoxE_CARRIERBW)
        Me.GroupBox3.Controls.Add(Me.ComboBoxE_CARRIERPath)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextBoxE_CARRIEREARFCN)
        Me.GroupBox3.Controls.Add(Me.ButtonE_CARRIERStart)
        Me.GroupBox3.Controls.Add(Me.ButtonE_CARRIERStop)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(4, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(130, 356)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "E_CARRIER"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Trans Pwr:"
        '
        'TextBoxE_CARRIERTransPwr
        '
        Me.TextBoxE_CARRIERTransPwr.AcceptsReturn = True
        Me.TextBoxE_CARRIERTransPwr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CARRIERTransPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CARRIERTransPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CARRIERTransPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CARRIERTransPwr.Location = New System.Drawing.Point(10, 144)
        Me.TextBoxE_CARRIERTransPwr.MaxLength = 0
        Me.TextBoxE_CARRIERTransPwr.Name = "TextBoxE_CARRIERTransPwr"
        Me.TextBoxE_CARRIERTransPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CARRIERTransPwr.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CARRIERTransPwr.TabIndex = 66
        '
        'ComboBoxE_CARRIERDataPattern
        '
        Me.ComboBoxE_CARRIERDataPattern.FormattingEnabled = True
        Me.ComboBoxE_CARRIERDataPattern.Items.AddRange(New Object() {"00 - All 0's", "01 - All 1's", "02 - PN9", "03 - CW"})
        Me.ComboBoxE_CARRIERDataPattern.Location = New System.Drawing.Point(3, 328)
        Me.ComboBoxE_CARRIERDataPattern.Name = "ComboBoxE_CARRIERDataPattern"
        Me.ComboBoxE_CARRIERDataPattern.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CARRIERDataPattern.TabIndex = 65
        Me.ComboBoxE_CARRIERDataPattern.Text = "Select Data Pattern:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 286)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "RB Stop:"
        '
        'TextBoxE_CARRIERRBStop
        '
        Me.TextBoxE_CARRIERRBStop.AcceptsReturn = True
        Me.TextBoxE_CARRIERRBStop.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CARRIERRBStop.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CARRIERRBStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CARRIERRBStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CARRIERRBStop.Location = New System.Drawing.Point(10, 302)
        Me.TextBoxE_CARRIERRBStop.MaxLength = 0
        Me.TextBoxE_CARRIERRBStop.Name = "TextBoxE_CARRIERRBStop"
        Me.TextBoxE_CARRIERRBStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CARRIERRBStop.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CARRIERRBStop.TabIndex = 63
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "RB Start:"
        '
        'TextBoxE_CARRIERRBStart
        '
        Me.TextBoxE_CARRIERRBStart.AcceptsReturn = True
        Me.TextBoxE_CARRIERRBStart.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CARRIERRBStart.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CARRIERRBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CARRIERRBStart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CARRIERRBStart.Location = New System.Drawing.Point(10, 264)
        Me.TextBoxE_CARRIERRBStart.MaxLength = 0
        Me.TextBoxE_CARRIERRBStart.Name = "TextBoxE_CARRIERRBStart"
        Me.TextBoxE_CARRIERRBStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CARRIERRBStart.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CARRIERRBStart.TabIndex = 61
        '
        'ComboBoxE_CARRIERModulation
        '
        Me.ComboBoxE_CARRIERModulation.FormattingEnabled = True
        Me.ComboBoxE_CARRIERModulation.Items.AddRange(New Object() {"00 - QPSK", "01 - 16QAM", "02 - 64QAM"})
        Me.ComboBoxE_CARRIERModulation.Location = New System.Drawing.Point(3, 225)
        Me.ComboBoxE_CARRIERModulation.Name = "ComboBoxE_CARRIERModulation"
        Me.ComboBoxE_CARRIERModulation.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CARRIERModulation.TabIndex = 60
        Me.ComboBoxE_CARRIERModulation.Text = "Select Modulation:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Duration:"
        '
        'TextBoxE_CARRIERDuration
        '
        Me.TextBoxE_CARRIERDuration.AcceptsReturn = True
        Me.TextBoxE_CARRIERDuration.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CARRIERDuration.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CARRIERDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CARRIERDuration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CARRIERDuration.Location = New System.Drawing.Point(10, 71)
        Me.TextBoxE_CARRIERDuration.MaxLength = 0
        Me.TextBoxE_CARRIERDuration.Name = "TextBoxE_CARRIERDuration"
        Me.TextBoxE_CARRIERDuration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CARRIERDuration.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CARRIERDuration.TabIndex = 58
        Me.TextBoxE_CARRIERDuration.Text = "0"
        '
        'ComboBoxE_CARRIERBW
        '
        Me.ComboBoxE_CARRIERBW.FormattingEnabled = True
        Me.ComboBoxE_CARRIERBW.Items.AddRange(New Object() {"00 - 1.4MHz", "01 - 3.0MHz", "02 - 5.0MHz", "03 - 10.0MHz", "04 - 15.0MHz", "05 - 20MHz"})
        Me.ComboBoxE_CARRIERBW.Location = New System.Drawing.Point(3, 198)
        Me.ComboBoxE_CARRIERBW.Name = "ComboBoxE_CARRIERBW"
        Me.ComboBoxE_CARRIERBW.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CARRIERBW.TabIndex = 57
        Me.ComboBoxE_CARRIERBW.Text = "Select BW:"
        '
        'ComboBoxE_CARRIERPath
        '
        Me.ComboBoxE_CARRIERPath.FormattingEnabled = True
        Me.ComboBoxE_CARRIERPath.Items.AddRange(New Object() {"01 - Main", "02 - Diversity", "03 - Both"})
        Me.ComboBoxE_CARRIERPath.Location = New System.Drawing.Point(3, 171)
        Me.ComboBoxE_CARRIERPath.Name = "ComboBoxE_CARRIERPath"
        Me.ComboBoxE_CARRIERPath.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CARRIERPath.TabIndex = 56
        Me.ComboBoxE_CARRIERPath.Text = "Select Path:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "EARFCN:"
        '
        'TextBoxE_CARRIEREARFCN
        '
        Me.TextBoxE_CARRIEREARFCN.AcceptsReturn = True
        Me.TextBoxE_CARRIEREARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CARRIEREARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CARRIEREARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CARRIEREARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CARRIEREARFCN.Location = New System.Drawing.Point(10, 108)
        Me.TextBoxE_CARRIEREARFCN.MaxLength = 0
        Me.TextBoxE_CARRIEREARFCN.Name = "TextBoxE_CARRIEREARFCN"
        Me.TextBoxE_CARRIEREARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CARRIEREARFCN.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CARRIEREARFCN.TabIndex = 54
        '
        'ButtonE_CARRIERStart
        '
        Me.ButtonE_CARRIERStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CARRIERStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CARRIERStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CARRIERStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CARRIERStart.Location = New System.Drawing.Point(10, 34)
        Me.ButtonE_CARRIERStart.Name = "ButtonE_CARRIERStart"
        Me.ButtonE_CARRIERStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CARRIERStart.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CARRIERStart.TabIndex = 52
        Me.ButtonE_CARRIERStart.Text = "Start"
        Me.ButtonE_CARRIERStart.UseVisualStyleBackColor = False
        '
        'ButtonE_CARRIERStop
        '
        Me.ButtonE_CARRIERStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CARRIERStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CARRIERStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CARRIERStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CARRIERStop.Location = New System.Drawing.Point(10, 15)
        Me.ButtonE_CARRIERStop.Name = "ButtonE_CARRIERStop"
        Me.ButtonE_CARRIERStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CARRIERStop.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CARRIERStop.TabIndex = 48
        Me.ButtonE_CARRIERStop.Text = "Stop"
        Me.ButtonE_CARRIERStop.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.RichTextBoxE_RSSI)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBoxE_RSSINumMeas)
        Me.GroupBox4.Controls.Add(Me.ComboBoxE_RSSIBW)
        Me.GroupBox4.Controls.Add(Me.ComboBoxE_RSSIPath)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.TextBoxE_RSSIEARFCN)
        Me.GroupBox4.Controls.Add(Me.ButtonE_RSSI)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(137, 105)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(130, 243)
        Me.GroupBox4.TabIndex = 167
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "E_RSSI"
        '
        'RichTextBoxE_RSSI
        '
        Me.RichTextBoxE_RSSI.Location = New System.Drawing.Point(6, 171)
        Me.RichTextBoxE_RSSI.Name = "RichTextBoxE_RSSI"
        Me.RichTextBoxE_RSSI.Size = New System.Drawing.Size(114, 66)
        Me.RichTextBoxE_RSSI.TabIndex = 60
        Me.RichTextBoxE_RSSI.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "# Meas:"
        '
        'TextBoxE_RSSINumMeas
        '
        Me.TextBoxE_RSSINumMeas.AcceptsReturn = True
        Me.TextBoxE_RSSINumMeas.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_RSSINumMeas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_RSSINumMeas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_RSSINumMeas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_RSSINumMeas.Location = New System.Drawing.Point(10, 145)
        Me.TextBoxE_RSSINumMeas.MaxLength = 0
        Me.TextBoxE_RSSINumMeas.Name = "TextBoxE_RSSINumMeas"
        Me.TextBoxE_RSSINumMeas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_RSSINumMeas.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_RSSINumMeas.TabIndex = 58
        '
        'ComboBoxE_RSSIBW
        '
        Me.ComboBoxE_RSSIBW.FormattingEnabled = True
        Me.ComboBoxE_RSSIBW.Items.AddRange(New Object() {"00 - 1.4MHz", "01 - 3.0MHz", "02 - 5.0MHz", "03 - 10.0MHz", "04 - 15.0MHz", "05 - 20MHz"})
        Me.ComboBoxE_RSSIBW.Location = New System.Drawing.Point(3, 108)
        Me.ComboBoxE_RSSIBW.Name = "ComboBoxE_RSSIBW"
        Me.ComboBoxE_RSSIBW.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_RSSIBW.TabIndex = 57
        Me.ComboBoxE_RSSIBW.Text = "Select BW:"
        '
        'ComboBoxE_RSSIPath
        '
        Me.ComboBoxE_RSSIPath.FormattingEnabled = True
        Me.ComboBoxE_RSSIPath.Items.AddRange(New Object() {"01 - Main", "02 - Diversity", "03 - Both"})
        Me.ComboBoxE_RSSIPath.Location = New System.Drawing.Point(3, 81)
        Me.ComboBoxE_RSSIPath.Name = "ComboBoxE_RSSIPath"
        Me.ComboBoxE_RSSIPath.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_RSSIPath.TabIndex = 56
        Me.ComboBoxE_RSSIPath.Text = "Select Path:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "EARFCN:"
        '
        'TextBoxE_RSSIEARFCN
        '
        Me.TextBoxE_RSSIEARFCN.AcceptsReturn = True
        Me.TextBoxE_RSSIEARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_RSSIEARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_RSSIEARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_RSSIEARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_RSSIEARFCN.Location = New System.Drawing.Point(10, 55)
        Me.TextBoxE_RSSIEARFCN.MaxLength = 0
        Me.TextBoxE_RSSIEARFCN.Name = "TextBoxE_RSSIEARFCN"
        Me.TextBoxE_RSSIEARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_RSSIEARFCN.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_RSSIEARFCN.TabIndex = 54
        '
        'ButtonE_RSSI
        '
        Me.ButtonE_RSSI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_RSSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_RSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_RSSI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_RSSI.Location = New System.Drawing.Point(6, 17)
        Me.ButtonE_RSSI.Name = "ButtonE_RSSI"
        Me.ButtonE_RSSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_RSSI.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_RSSI.TabIndex = 52
        Me.ButtonE_RSSI.Text = "Execute"
        Me.ButtonE_RSSI.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ButtonE_CALReadfromRF)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.TextBoxE_CALElementID)
        Me.GroupBox5.Controls.Add(Me.RichTextBoxE_CAL)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.TextBoxE_CALDataOffset)
        Me.GroupBox5.Controls.Add(Me.ComboBoxE_CALBand)
        Me.GroupBox5.Controls.Add(Me.ComboBoxE_CALRAT)
        Me.GroupBox5.Controls.Add(Me.ComboBoxE_CALLocation)
        Me.GroupBox5.Controls.Add(Me.ButtonE_CALWriteSingle)
        Me.GroupBox5.Controls.Add(Me.ButtonE_CALRead)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(268, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(130, 346)
        Me.GroupBox5.TabIndex = 168
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "E_CAL"
        '
        'ButtonE_CALReadfromRF
        '
        Me.ButtonE_CALReadfromRF.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CALReadfromRF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CALReadfromRF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CALReadfromRF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CALReadfromRF.Location = New System.Drawing.Point(10, 39)
        Me.ButtonE_CALReadfromRF.Name = "ButtonE_CALReadfromRF"
        Me.ButtonE_CALReadfromRF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CALReadfromRF.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CALReadfromRF.TabIndex = 65
        Me.ButtonE_CALReadfromRF.Text = "Read from RF"
        Me.ButtonE_CALReadfromRF.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Element ID (hex):"
        '
        'TextBoxE_CALElementID
        '
        Me.TextBoxE_CALElementID.AcceptsReturn = True
        Me.TextBoxE_CALElementID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CALElementID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CALElementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CALElementID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CALElementID.Location = New System.Drawing.Point(6, 189)
        Me.TextBoxE_CALElementID.MaxLength = 0
        Me.TextBoxE_CALElementID.Name = "TextBoxE_CALElementID"
        Me.TextBoxE_CALElementID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CALElementID.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CALElementID.TabIndex = 63
        '
        'RichTextBoxE_CAL
        '
        Me.RichTextBoxE_CAL.Location = New System.Drawing.Point(6, 250)
        Me.RichTextBoxE_CAL.Name = "RichTextBoxE_CAL"
        Me.RichTextBoxE_CAL.Size = New System.Drawing.Size(114, 90)
        Me.RichTextBoxE_CAL.TabIndex = 62
        Me.RichTextBoxE_CAL.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "Data Offset (dec):"
        '
        'TextBoxE_CALDataOffset
        '
        Me.TextBoxE_CALDataOffset.AcceptsReturn = True
        Me.TextBoxE_CALDataOffset.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_CALDataOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_CALDataOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_CALDataOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_CALDataOffset.Location = New System.Drawing.Point(6, 224)
        Me.TextBoxE_CALDataOffset.MaxLength = 0
        Me.TextBoxE_CALDataOffset.Name = "TextBoxE_CALDataOffset"
        Me.TextBoxE_CALDataOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_CALDataOffset.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_CALDataOffset.TabIndex = 60
        '
        'ComboBoxE_CALBand
        '
        Me.ComboBoxE_CALBand.FormattingEnabled = True
        Me.ComboBoxE_CALBand.Location = New System.Drawing.Point(3, 141)
        Me.ComboBoxE_CALBand.Name = "ComboBoxE_CALBand"
        Me.ComboBoxE_CALBand.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CALBand.TabIndex = 58
        Me.ComboBoxE_CALBand.Text = "Select Band:"
        '
        'ComboBoxE_CALRAT
        '
        Me.ComboBoxE_CALRAT.FormattingEnabled = True
        Me.ComboBoxE_CALRAT.Items.AddRange(New Object() {"01 - 2G", "02 - 3G(WCDMA)", "04 - 4G(LTE)", "08 - CDMA"})
        Me.ComboBoxE_CALRAT.Location = New System.Drawing.Point(3, 115)
        Me.ComboBoxE_CALRAT.Name = "ComboBoxE_CALRAT"
        Me.ComboBoxE_CALRAT.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CALRAT.TabIndex = 57
        Me.ComboBoxE_CALRAT.Text = "Select RAT:"
        '
        'ComboBoxE_CALLocation
        '
        Me.ComboBoxE_CALLocation.FormattingEnabled = True
        Me.ComboBoxE_CALLocation.Items.AddRange(New Object() {"00 - NVM and RF"})
        Me.ComboBoxE_CALLocation.Location = New System.Drawing.Point(3, 88)
        Me.ComboBoxE_CALLocation.Name = "ComboBoxE_CALLocation"
        Me.ComboBoxE_CALLocation.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_CALLocation.TabIndex = 56
        Me.ComboBoxE_CALLocation.Text = "Select Location:"
        '
        'ButtonE_CALWriteSingle
        '
        Me.ButtonE_CALWriteSingle.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CALWriteSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CALWriteSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CALWriteSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CALWriteSingle.Location = New System.Drawing.Point(10, 62)
        Me.ButtonE_CALWriteSingle.Name = "ButtonE_CALWriteSingle"
        Me.ButtonE_CALWriteSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CALWriteSingle.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CALWriteSingle.TabIndex = 52
        Me.ButtonE_CALWriteSingle.Text = "Write Single"
        Me.ButtonE_CALWriteSingle.UseVisualStyleBackColor = False
        '
        'ButtonE_CALRead
        '
        Me.ButtonE_CALRead.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_CALRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_CALRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_CALRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_CALRead.Location = New System.Drawing.Point(10, 15)
        Me.ButtonE_CALRead.Name = "ButtonE_CALRead"
        Me.ButtonE_CALRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_CALRead.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_CALRead.TabIndex = 48
        Me.ButtonE_CALRead.Text = "Read"
        Me.ButtonE_CALRead.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.TextBoxRX_CALCalMode)
        Me.GroupBox6.Controls.Add(Me.ComboBoxRX_CALBand)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.TextBoxRX_CALDivRxLevel)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.TextBoxRX_CALMainRxLevel)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.TextBoxRX_CALChannel)
        Me.GroupBox6.Controls.Add(Me.RichTextBoxRX_CAL)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBoxRX_CALFreqIndex)
        Me.GroupBox6.Controls.Add(Me.ComboBoxRX_CALRAT)
        Me.GroupBox6.Controls.Add(Me.ButtonRX_CAL)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(398, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(130, 406)
        Me.GroupBox6.TabIndex = 169
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RX_CAL"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Cal Mode (hex):"
        '
        'TextBoxRX_CALCalMode
        '
        Me.TextBoxRX_CALCalMode.AcceptsReturn = True
        Me.TextBoxRX_CALCalMode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRX_CALCalMode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRX_CALCalMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRX_CALCalMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRX_CALCalMode.Location = New System.Drawing.Point(6, 264)
        Me.TextBoxRX_CALCalMode.MaxLength = 0
        Me.TextBoxRX_CALCalMode.Name = "TextBoxRX_CALCalMode"
        Me.TextBoxRX_CALCalMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRX_CALCalMode.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRX_CALCalMode.TabIndex = 70
        '
        'ComboBoxRX_CALBand
        '
        Me.ComboBoxRX_CALBand.FormattingEnabled = True
        Me.ComboBoxRX_CALBand.Items.AddRange(New Object() {"00 - GSM850 / Band I", "01 - GSM900 / Band II", "02 - DCS1800 / Band III", "03 - PCS1900 / Band IV", "04 - Band V", "05 - Band VI", "06 - Band VII", "07 - Band VIII", "08 - Band IX", "09 - Band X", "0A - Band XI", "0B - Band XII", "0C - Band XIII", "0D - Band XIV"})
        Me.ComboBoxRX_CALBand.Location = New System.Drawing.Point(3, 148)
        Me.ComboBoxRX_CALBand.Name = "ComboBoxRX_CALBand"
        Me.ComboBoxRX_CALBand.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRX_CALBand.TabIndex = 69
        Me.ComboBoxRX_CALBand.Text = "Select Band:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 107)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Div Rx Pwr (hex):"
        '
        'TextBoxRX_CALDivRxLevel
        '
        Me.TextBoxRX_CALDivRxLevel.AcceptsReturn = True
        Me.TextBoxRX_CALDivRxLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRX_CALDivRxLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRX_CALDivRxLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRX_CALDivRxLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRX_CALDivRxLevel.Location = New System.Drawing.Point(6, 123)
        Me.TextBoxRX_CALDivRxLevel.MaxLength = 0
        Me.TextBoxRX_CALDivRxLevel.Name = "TextBoxRX_CALDivRxLevel"
        Me.TextBoxRX_CALDivRxLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRX_CALDivRxLevel.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRX_CALDivRxLevel.TabIndex = 67
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 13)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "Main Rx Pwr (hex):"
        '
        'TextBoxRX_CALMainRxLevel
        '
        Me.TextBoxRX_CALMainRxLevel.AcceptsReturn = True
        Me.TextBoxRX_CALMainRxLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRX_CALMainRxLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRX_CALMainRxLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRX_CALMainRxLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRX_CALMainRxLevel.Location = New System.Drawing.Point(6, 83)
        Me.TextBoxRX_CALMainRxLevel.MaxLength = 0
        Me.TextBoxRX_CALMainRxLevel.Name = "TextBoxRX_CALMainRxLevel"
        Me.TextBoxRX_CALMainRxLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRX_CALMainRxLevel.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRX_CALMainRxLevel.TabIndex = 65
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Channel (dec):"
        '
        'TextBoxRX_CALChannel
        '
        Me.TextBoxRX_CALChannel.AcceptsReturn = True
        Me.TextBoxRX_CALChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRX_CALChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRX_CALChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRX_CALChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRX_CALChannel.Location = New System.Drawing.Point(6, 189)
        Me.TextBoxRX_CALChannel.MaxLength = 0
        Me.TextBoxRX_CALChannel.Name = "TextBoxRX_CALChannel"
        Me.TextBoxRX_CALChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRX_CALChannel.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRX_CALChannel.TabIndex = 63
        '
        'RichTextBoxRX_CAL
        '
        Me.RichTextBoxRX_CAL.Location = New System.Drawing.Point(6, 290)
        Me.RichTextBoxRX_CAL.Name = "RichTextBoxRX_CAL"
        Me.RichTextBoxRX_CAL.Size = New System.Drawing.Size(114, 110)
        Me.RichTextBoxRX_CAL.TabIndex = 62
        Me.RichTextBoxRX_CAL.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "Freq Index (dec):"
        '
        'TextBoxRX_CALFreqIndex
        '
        Me.TextBoxRX_CALFreqIndex.AcceptsReturn = True
        Me.TextBoxRX_CALFreqIndex.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRX_CALFreqIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRX_CALFreqIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRX_CALFreqIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRX_CALFreqIndex.Location = New System.Drawing.Point(6, 224)
        Me.TextBoxRX_CALFreqIndex.MaxLength = 0
        Me.TextBoxRX_CALFreqIndex.Name = "TextBoxRX_CALFreqIndex"
        Me.TextBoxRX_CALFreqIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRX_CALFreqIndex.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRX_CALFreqIndex.TabIndex = 60
        '
        'ComboBoxRX_CALRAT
        '
        Me.ComboBoxRX_CALRAT.FormattingEnabled = True
        Me.ComboBoxRX_CALRAT.Items.AddRange(New Object() {"00 - 2G", "01 - 3G"})
        Me.ComboBoxRX_CALRAT.Location = New System.Drawing.Point(3, 41)
        Me.ComboBoxRX_CALRAT.Name = "ComboBoxRX_CALRAT"
        Me.ComboBoxRX_CALRAT.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRX_CALRAT.TabIndex = 57
        Me.ComboBoxRX_CALRAT.Text = "Select RAT:"
        '
        'ButtonRX_CAL
        '
        Me.ButtonRX_CAL.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRX_CAL.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRX_CAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRX_CAL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRX_CAL.Location = New System.Drawing.Point(10, 15)
        Me.ButtonRX_CAL.Name = "ButtonRX_CAL"
        Me.ButtonRX_CAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRX_CAL.Size = New System.Drawing.Size(106, 20)
        Me.ButtonRX_CAL.TabIndex = 48
        Me.ButtonRX_CAL.Text = "Execute"
        Me.ButtonRX_CAL.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.RichTextBoxWCDMA_QAOutput)
        Me.GroupBox7.Controls.Add(Me.RichTextBoxWCDMA_QAInput)
        Me.GroupBox7.Controls.Add(Me.ButtonWCDMA_QA)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(534, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(367, 223)
        Me.GroupBox7.TabIndex = 170
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "WCDMA_QA"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 13)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "Output String (hex):"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Input String (hex):"
        '
        'RichTextBoxWCDMA_QAOutput
        '
        Me.RichTextBoxWCDMA_QAOutput.Location = New System.Drawing.Point(6, 146)
        Me.RichTextBoxWCDMA_QAOutput.Name = "RichTextBoxWCDMA_QAOutput"
        Me.RichTextBoxWCDMA_QAOutput.Size = New System.Drawing.Size(355, 71)
        Me.RichTextBoxWCDMA_QAOutput.TabIndex = 63
        Me.RichTextBoxWCDMA_QAOutput.Text = ""
        '
        'RichTextBoxWCDMA_QAInput
        '
        Me.RichTextBoxWCDMA_QAInput.Location = New System.Drawing.Point(6, 57)
        Me.RichTextBoxWCDMA_QAInput.Name = "RichTextBoxWCDMA_QAInput"
        Me.RichTextBoxWCDMA_QAInput.Size = New System.Drawing.Size(355, 71)
        Me.RichTextBoxWCDMA_QAInput.TabIndex = 62
        Me.RichTextBoxWCDMA_QAInput.Text = ""
        '
        'ButtonWCDMA_QA
        '
        Me.ButtonWCDMA_QA.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWCDMA_QA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWCDMA_QA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWCDMA_QA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWCDMA_QA.Location = New System.Drawing.Point(10, 15)
        Me.ButtonWCDMA_QA.Name = "ButtonWCDMA_QA"
        Me.ButtonWCDMA_QA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWCDMA_QA.Size = New System.Drawing.Size(106, 20)
        Me.ButtonWCDMA_QA.TabIndex = 48
        Me.ButtonWCDMA_QA.Text = "Execute"
        Me.ButtonWCDMA_QA.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.RichTextBoxGSM_QAOutput)
        Me.GroupBox8.Controls.Add(Me.RichTextBoxGSM_QAInput)
        Me.GroupBox8.Controls.Add(Me.ButtonGSM_QA)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(534, 231)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(367, 186)
        Me.GroupBox8.TabIndex = 171
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GSM_QA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 13)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "Output String (hex):"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "Input String (hex):"
        '
        'RichTextBoxGSM_QAOutput
        '
        Me.RichTextBoxGSM_QAOutput.Location = New System.Drawing.Point(6, 128)
        Me.RichTextBoxGSM_QAOutput.Name = "RichTextBoxGSM_QAOutput"
        Me.RichTextBoxGSM_QAOutput.Size = New System.Drawing.Size(355, 56)
        Me.RichTextBoxGSM_QAOutput.TabIndex = 63
        Me.RichTextBoxGSM_QAOutput.Text = ""
        '
        'RichTextBoxGSM_QAInput
        '
        Me.RichTextBoxGSM_QAInput.Location = New System.Drawing.Point(6, 57)
        Me.RichTextBoxGSM_QAInput.Name = "RichTextBoxGSM_QAInput"
        Me.RichTextBoxGSM_QAInput.Size = New System.Drawing.Size(355, 54)
        Me.RichTextBoxGSM_QAInput.TabIndex = 62
        Me.RichTextBoxGSM_QAInput.Text = ""
        '
        'ButtonGSM_QA
        '
        Me.ButtonGSM_QA.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSM_QA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSM_QA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSM_QA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSM_QA.Location = New System.Drawing.Point(10, 15)
        Me.ButtonGSM_QA.Name = "ButtonGSM_QA"
        Me.ButtonGSM_QA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSM_QA.Size = New System.Drawing.Size(106, 20)
        Me.ButtonGSM_QA.TabIndex = 48
        Me.ButtonGSM_QA.Text = "Execute"
        Me.ButtonGSM_QA.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.TextBoxE_BLERCRNTI)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.TextBoxE_BLERPa)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.TextBoxE_BLERPb)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.TextBoxE_BLERCellID)
        Me.GroupBox9.Controls.Add(Me.RichTextBoxE_BLER)
        Me.GroupBox9.Controls.Add(Me.ButtonE_BLERQuery)
        Me.GroupBox9.Controls.Add(Me.ComboBoxE_BLERPath)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.TextBoxE_BLEREARFCN)
        Me.GroupBox9.Controls.Add(Me.ButtonE_BLERStart)
        Me.GroupBox9.Controls.Add(Me.ButtonE_BLERStop)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(137, 348)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(251, 165)
        Me.GroupBox9.TabIndex = 172
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "E_BLER"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(116, 143)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "C-RNTI:"
        '
        'TextBoxE_BLERCRNTI
        '
        Me.TextBoxE_BLERCRNTI.AcceptsReturn = True
        Me.TextBoxE_BLERCRNTI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_BLERCRNTI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_BLERCRNTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_BLERCRNTI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_BLERCRNTI.Location = New System.Drawing.Point(156, 142)
        Me.TextBoxE_BLERCRNTI.MaxLength = 0
        Me.TextBoxE_BLERCRNTI.Name = "TextBoxE_BLERCRNTI"
        Me.TextBoxE_BLERCRNTI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_BLERCRNTI.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxE_BLERCRNTI.TabIndex = 70
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(116, 120)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "Pa:"
        '
        'TextBoxE_BLERPa
        '
        Me.TextBoxE_BLERPa.AcceptsReturn = True
        Me.TextBoxE_BLERPa.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_BLERPa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_BLERPa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_BLERPa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_BLERPa.Location = New System.Drawing.Point(156, 119)
        Me.TextBoxE_BLERPa.MaxLength = 0
        Me.TextBoxE_BLERPa.Name = "TextBoxE_BLERPa"
        Me.TextBoxE_BLERPa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_BLERPa.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxE_BLERPa.TabIndex = 68
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(2, 142)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 67
        Me.Label22.Text = "Pb:"
        '
        'TextBoxE_BLERPb
        '
        Me.TextBoxE_BLERPb.AcceptsReturn = True
        Me.TextBoxE_BLERPb.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_BLERPb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_BLERPb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_BLERPb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_BLERPb.Location = New System.Drawing.Point(42, 141)
        Me.TextBoxE_BLERPb.MaxLength = 0
        Me.TextBoxE_BLERPb.Name = "TextBoxE_BLERPb"
        Me.TextBoxE_BLERPb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_BLERPb.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxE_BLERPb.TabIndex = 66
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(2, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Cell ID:"
        '
        'TextBoxE_BLERCellID
        '
        Me.TextBoxE_BLERCellID.AcceptsReturn = True
        Me.TextBoxE_BLERCellID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_BLERCellID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_BLERCellID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_BLERCellID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_BLERCellID.Location = New System.Drawing.Point(42, 119)
        Me.TextBoxE_BLERCellID.MaxLength = 0
        Me.TextBoxE_BLERCellID.Name = "TextBoxE_BLERCellID"
        Me.TextBoxE_BLERCellID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_BLERCellID.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxE_BLERCellID.TabIndex = 64
        '
        'RichTextBoxE_BLER
        '
        Me.RichTextBoxE_BLER.Location = New System.Drawing.Point(131, 41)
        Me.RichTextBoxE_BLER.Name = "RichTextBoxE_BLER"
        Me.RichTextBoxE_BLER.Size = New System.Drawing.Size(114, 59)
        Me.RichTextBoxE_BLER.TabIndex = 63
        Me.RichTextBoxE_BLER.Text = ""
        '
        'ButtonE_BLERQuery
        '
        Me.ButtonE_BLERQuery.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_BLERQuery.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_BLERQuery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_BLERQuery.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_BLERQuery.Location = New System.Drawing.Point(134, 15)
        Me.ButtonE_BLERQuery.Name = "ButtonE_BLERQuery"
        Me.ButtonE_BLERQuery.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_BLERQuery.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_BLERQuery.TabIndex = 58
        Me.ButtonE_BLERQuery.Text = "Query"
        Me.ButtonE_BLERQuery.UseVisualStyleBackColor = False
        '
        'ComboBoxE_BLERPath
        '
        Me.ComboBoxE_BLERPath.FormattingEnabled = True
        Me.ComboBoxE_BLERPath.Items.AddRange(New Object() {"01 - Main", "02 - Diversity", "03 - Both"})
        Me.ComboBoxE_BLERPath.Location = New System.Drawing.Point(3, 95)
        Me.ComboBoxE_BLERPath.Name = "ComboBoxE_BLERPath"
        Me.ComboBoxE_BLERPath.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxE_BLERPath.TabIndex = 56
        Me.ComboBoxE_BLERPath.Text = "Select Path:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "EARFCN:"
        '
        'TextBoxE_BLEREARFCN
        '
        Me.TextBoxE_BLEREARFCN.AcceptsReturn = True
        Me.TextBoxE_BLEREARFCN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_BLEREARFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_BLEREARFCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_BLEREARFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_BLEREARFCN.Location = New System.Drawing.Point(10, 73)
        Me.TextBoxE_BLEREARFCN.MaxLength = 0
        Me.TextBoxE_BLEREARFCN.Name = "TextBoxE_BLEREARFCN"
        Me.TextBoxE_BLEREARFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_BLEREARFCN.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxE_BLEREARFCN.TabIndex = 54
        '
        'ButtonE_BLERStart
        '
        Me.ButtonE_BLERStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_BLERStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_BLERStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_BLERStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_BLERStart.Location = New System.Drawing.Point(10, 34)
        Me.ButtonE_BLERStart.Name = "ButtonE_BLERStart"
        Me.ButtonE_BLERStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_BLERStart.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_BLERStart.TabIndex = 52
        Me.ButtonE_BLERStart.Text = "Start"
        Me.ButtonE_BLERStart.UseVisualStyleBackColor = False
        '
        'ButtonE_BLERStop
        '
        Me.ButtonE_BLERStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_BLERStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_BLERStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_BLERStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_BLERStop.Location = New System.Drawing.Point(10, 15)
        Me.ButtonE_BLERStop.Name = "ButtonE_BLERStop"
        Me.ButtonE_BLERStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_BLERStop.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_BLERStop.TabIndex = 48
        Me.ButtonE_BLERStop.Text = "Stop"
        Me.ButtonE_BLERStop.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.TextBoxE_IQ)
        Me.GroupBox10.Controls.Add(Me.ButtonE_IQ)
        Me.GroupBox10.Location = New System.Drawing.Point(394, 421)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox10.TabIndex = 173
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "E_IQ"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(11, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 13)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "Filename (ASCII):"
        '
        'TextBoxE_IQ
        '
        Me.TextBoxE_IQ.AcceptsReturn = True
        Me.TextBoxE_IQ.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxE_IQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxE_IQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxE_IQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxE_IQ.Location = New System.Drawing.Point(6, 62)
        Me.TextBoxE_IQ.MaxLength = 0
        Me.TextBoxE_IQ.Name = "TextBoxE_IQ"
        Me.TextBoxE_IQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxE_IQ.Size = New System.Drawing.Size(188, 20)
        Me.TextBoxE_IQ.TabIndex = 56
        '
        'ButtonE_IQ
        '
        Me.ButtonE_IQ.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE_IQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE_IQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE_IQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE_IQ.Location = New System.Drawing.Point(6, 19)
        Me.ButtonE_IQ.Name = "ButtonE_IQ"
        Me.ButtonE_IQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE_IQ.Size = New System.Drawing.Size(106, 20)
        Me.ButtonE_IQ.TabIndex = 53
        Me.ButtonE_IQ.Text = "Execute"
        Me.ButtonE_IQ.UseVisualStyleBackColor = False
        '
        'FormCommon_P2K_2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCommon_P2K_2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
