Partial Friend Class FormCDMA1X_P2K_Tests1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdOption2Low6x00 = New System.Windows.Forms.Button
        Me.cmdOption1Low6x00 = New System.Windows.Forms.Button
        Me.cmdDSRLow6x00 = New System.Windows.Forms.Button
        Me.cmdDTRLow6x00 = New System.Windows.Forms.Button
        Me.cmdRILow6x00 = New System.Windows.Forms.Button
        Me.cmdDCDLow6x00 = New System.Windows.Forms.Button
        Me.cmdCTSLow6x00 = New System.Windows.Forms.Button
        Me.cmdSWBLow6x00 = New System.Windows.Forms.Button
        Me.cmdOption2High6x00 = New System.Windows.Forms.Button
        Me.cmdOption1High6x00 = New System.Windows.Forms.Button
        Me.cmdDSRHigh6x00 = New System.Windows.Forms.Button
        Me.cmdDTRHigh6x00 = New System.Windows.Forms.Button
        Me.cmdRIHigh6x00 = New System.Windows.Forms.Button
        Me.cmdDCDHigh6x00 = New System.Windows.Forms.Button
        Me.cmdCTSHigh6x00 = New System.Windows.Forms.Button
        Me.cmdAntDown = New System.Windows.Forms.Button
        Me.cmdAntUp = New System.Windows.Forms.Button
        Me.cmdRFConnDisengaged = New System.Windows.Forms.Button
        Me.cmdRFConnEngaged = New System.Windows.Forms.Button
        Me.cmdSWBHigh6x00 = New System.Windows.Forms.Button
        Me.cmdUninitHarness = New System.Windows.Forms.Button
        Me.cmdInitHarness = New System.Windows.Forms.Button
        Me.cmdOption2Low = New System.Windows.Forms.Button
        Me.cmdOption1Low = New System.Windows.Forms.Button
        Me.cmdDSRLow = New System.Windows.Forms.Button
        Me.cmdDTRLow = New System.Windows.Forms.Button
        Me.cmdRILow = New System.Windows.Forms.Button
        Me.cmdDCDLow = New System.Windows.Forms.Button
        Me.cmdCTSLow = New System.Windows.Forms.Button
        Me.cmdSWBLow = New System.Windows.Forms.Button
        Me.cmdOption2High = New System.Windows.Forms.Button
        Me.cmdOption1High = New System.Windows.Forms.Button
        Me.cmdDSRHigh = New System.Windows.Forms.Button
        Me.cmdDTRHigh = New System.Windows.Forms.Button
        Me.cmdRIHigh = New System.Windows.Forms.Button
        Me.cmdDCDHigh = New System.Windows.Forms.Button
        Me.cmdCTSHigh = New System.Windows.Forms.Button
        Me.cmdSWBHigh = New System.Windows.Forms.Button
        Me.frm6100GPIO = New System.Windows.Forms.GroupBox
        Me.cmdRTSLow6x00 = New System.Windows.Forms.Button
        Me.cmdRTSHigh6x00 = New System.Windows.Forms.Button
        Me.cmdIGNLow6x00 = New System.Windows.Forms.Button
        Me.cmdHKSWLow6x00 = New System.Windows.Forms.Button
        Me.cmdAUDINDCLow6x00 = New System.Windows.Forms.Button
        Me.cmdIGNHigh6x00 = New System.Windows.Forms.Button
        Me.cmdHKSWHigh6x00 = New System.Windows.Forms.Button
        Me.cmdAUDINDCHigh6x00 = New System.Windows.Forms.Button
        Me.cmdPart2 = New System.Windows.Forms.Button
        Me.cmdPart1 = New System.Windows.Forms.Button
        Me.cmdGetAnt = New System.Windows.Forms.Button
        Me.cmdGetRFConn = New System.Windows.Forms.Button
        Me.lblNotice = New System.Windows.Forms.Label
        Me.frmCEBUS = New System.Windows.Forms.GroupBox
        Me.frmDSRPoll = New System.Windows.Forms.GroupBox
        Me.cmdDSRStart = New System.Windows.Forms.Button
        Me.cmdDSRStop = New System.Windows.Forms.Button
        Me.txtDSRState = New System.Windows.Forms.TextBox
        Me.lblDSRState = New System.Windows.Forms.Label
        Me.frmTxLimVsTemp = New System.Windows.Forms.GroupBox
        Me.UpDownTxLim_7 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_6 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_5 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_4 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_3 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_2 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_1 = New System.Windows.Forms.NumericUpDown
        Me.UpDownTxLim_0 = New System.Windows.Forms.NumericUpDown
        Me.cmdTxLimSet = New System.Windows.Forms.Button
        Me.cmdTxLimBumpDown = New System.Windows.Forms.Button
        Me.optTxLim800 = New System.Windows.Forms.RadioButton
        Me.optTxLim1900 = New System.Windows.Forms.RadioButton
        Me.cmdTxLimRead = New System.Windows.Forms.Button
        Me.cmdTxLimBumpUp = New System.Windows.Forms.Button
        Me.opt800Cutback = New System.Windows.Forms.RadioButton
        Me.opt1900Cutback = New System.Windows.Forms.RadioButton
        Me.lblBin0 = New System.Windows.Forms.Label
        Me.lblBin7 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.frmOpenLoopPower = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.optPower1900 = New System.Windows.Forms.RadioButton
        Me.optPower800 = New System.Windows.Forms.RadioButton
        Me.txtPowerChan = New System.Windows.Forms.TextBox
        Me.cmdPowerSet = New System.Windows.Forms.Button
        Me.lblPowerChan = New System.Windows.Forms.Label
        Me.frmRestart = New System.Windows.Forms.GroupBox
        Me.cmdRestart = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.frm6100GPIO.SuspendLayout()
        Me.frmCEBUS.SuspendLayout()
        Me.frmDSRPoll.SuspendLayout()
        Me.frmTxLimVsTemp.SuspendLayout()
        CType(Me.UpDownTxLim_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTxLim_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmOpenLoopPower.SuspendLayout()
        Me.frmRestart.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOption2Low6x00
        '
        Me.cmdOption2Low6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2Low6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2Low6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2Low6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2Low6x00.Location = New System.Drawing.Point(127, 236)
        Me.cmdOption2Low6x00.Name = "cmdOption2Low6x00"
        Me.cmdOption2Low6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2Low6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdOption2Low6x00.TabIndex = 62
        Me.cmdOption2Low6x00.Text = "Option 2 Low "
        Me.cmdOption2Low6x00.UseVisualStyleBackColor = False
        '
        'cmdOption1Low6x00
        '
        Me.cmdOption1Low6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1Low6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1Low6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1Low6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1Low6x00.Location = New System.Drawing.Point(127, 216)
        Me.cmdOption1Low6x00.Name = "cmdOption1Low6x00"
        Me.cmdOption1Low6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1Low6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdOption1Low6x00.TabIndex = 63
        Me.cmdOption1Low6x00.Text = "Option 1 Low "
        Me.cmdOption1Low6x00.UseVisualStyleBackColor = False
        '
        'cmdDSRLow6x00
        '
        Me.cmdDSRLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRLow6x00.Location = New System.Drawing.Point(127, 196)
        Me.cmdDSRLow6x00.Name = "cmdDSRLow6x00"
        Me.cmdDSRLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDSRLow6x00.TabIndex = 64
        Me.cmdDSRLow6x00.Text = "DSR Low"
        Me.cmdDSRLow6x00.UseVisualStyleBackColor = False
        '
        'cmdDTRLow6x00
        '
        Me.cmdDTRLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRLow6x00.Location = New System.Drawing.Point(127, 176)
        Me.cmdDTRLow6x00.Name = "cmdDTRLow6x00"
        Me.cmdDTRLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDTRLow6x00.TabIndex = 65
        Me.cmdDTRLow6x00.Text = "DTR Low"
        Me.cmdDTRLow6x00.UseVisualStyleBackColor = False
        '
        'cmdRILow6x00
        '
        Me.cmdRILow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRILow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRILow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRILow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRILow6x00.Location = New System.Drawing.Point(127, 156)
        Me.cmdRILow6x00.Name = "cmdRILow6x00"
        Me.cmdRILow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRILow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdRILow6x00.TabIndex = 66
        Me.cmdRILow6x00.Text = "RI Low"
        Me.cmdRILow6x00.UseVisualStyleBackColor = False
        '
        'cmdDCDLow6x00
        '
        Me.cmdDCDLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDLow6x00.Location = New System.Drawing.Point(127, 136)
        Me.cmdDCDLow6x00.Name = "cmdDCDLow6x00"
        Me.cmdDCDLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDCDLow6x00.TabIndex = 67
        Me.cmdDCDLow6x00.Text = "DCD Low"
        Me.cmdDCDLow6x00.UseVisualStyleBackColor = False
        '
        'cmdCTSLow6x00
        '
        Me.cmdCTSLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSLow6x00.Location = New System.Drawing.Point(127, 116)
        Me.cmdCTSLow6x00.Name = "cmdCTSLow6x00"
        Me.cmdCTSLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdCTSLow6x00.TabIndex = 68
        Me.cmdCTSLow6x00.Text = "CTS Low"
        Me.cmdCTSLow6x00.UseVisualStyleBackColor = False
        '
        'cmdSWBLow6x00
        '
        Me.cmdSWBLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBLow6x00.Location = New System.Drawing.Point(127, 96)
        Me.cmdSWBLow6x00.Name = "cmdSWBLow6x00"
        Me.cmdSWBLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdSWBLow6x00.TabIndex = 69
        Me.cmdSWBLow6x00.Text = "SWB+ Low"
        Me.cmdSWBLow6x00.UseVisualStyleBackColor = False
        '
        'cmdOption2High6x00
        '
        Me.cmdOption2High6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2High6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2High6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2High6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2High6x00.Location = New System.Drawing.Point(8, 236)
        Me.cmdOption2High6x00.Name = "cmdOption2High6x00"
        Me.cmdOption2High6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2High6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdOption2High6x00.TabIndex = 70
        Me.cmdOption2High6x00.Text = "Option 2 High "
        Me.cmdOption2High6x00.UseVisualStyleBackColor = False
        '
        'cmdOption1High6x00
        '
        Me.cmdOption1High6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1High6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1High6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1High6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1High6x00.Location = New System.Drawing.Point(8, 216)
        Me.cmdOption1High6x00.Name = "cmdOption1High6x00"
        Me.cmdOption1High6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1High6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdOption1High6x00.TabIndex = 71
        Me.cmdOption1High6x00.Text = "Option 1 High "
        Me.cmdOption1High6x00.UseVisualStyleBackColor = False
        '
        'cmdDSRHigh6x00
        '
        Me.cmdDSRHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRHigh6x00.Location = New System.Drawing.Point(8, 196)
        Me.cmdDSRHigh6x00.Name = "cmdDSRHigh6x00"
        Me.cmdDSRHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDSRHigh6x00.TabIndex = 72
        Me.cmdDSRHigh6x00.Text = "DSR High"
        Me.cmdDSRHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdDTRHigh6x00
        '
        Me.cmdDTRHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRHigh6x00.Location = New System.Drawing.Point(8, 176)
        Me.cmdDTRHigh6x00.Name = "cmdDTRHigh6x00"
        Me.cmdDTRHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDTRHigh6x00.TabIndex = 73
        Me.cmdDTRHigh6x00.Text = "DTR High"
        Me.cmdDTRHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdRIHigh6x00
        '
        Me.cmdRIHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRIHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRIHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRIHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRIHigh6x00.Location = New System.Drawing.Point(8, 156)
        Me.cmdRIHigh6x00.Name = "cmdRIHigh6x00"
        Me.cmdRIHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRIHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdRIHigh6x00.TabIndex = 74
        Me.cmdRIHigh6x00.Text = "RI High"
        Me.cmdRIHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdDCDHigh6x00
        '
        Me.cmdDCDHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDHigh6x00.Location = New System.Drawing.Point(8, 136)
        Me.cmdDCDHigh6x00.Name = "cmdDCDHigh6x00"
        Me.cmdDCDHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdDCDHigh6x00.TabIndex = 75
        Me.cmdDCDHigh6x00.Text = "DCD High"
        Me.cmdDCDHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdCTSHigh6x00
        '
        Me.cmdCTSHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSHigh6x00.Location = New System.Drawing.Point(8, 116)
        Me.cmdCTSHigh6x00.Name = "cmdCTSHigh6x00"
        Me.cmdCTSHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdCTSHigh6x00.TabIndex = 76
        Me.cmdCTSHigh6x00.Text = "CTS High"
        Me.cmdCTSHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdAntDown
        '
        Me.cmdAntDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAntDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAntDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAntDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAntDown.Location = New System.Drawing.Point(127, 68)
        Me.cmdAntDown.Name = "cmdAntDown"
        Me.cmdAntDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAntDown.Size = New System.Drawing.Size(120, 21)
        Me.cmdAntDown.TabIndex = 78
        Me.cmdAntDown.Text = "Antenna Down"
        Me.cmdAntDown.UseVisualStyleBackColor = False
        '
        'cmdAntUp
        '
        Me.cmdAntUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAntUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAntUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAntUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAntUp.Location = New System.Drawing.Point(8, 68)
        Me.cmdAntUp.Name = "cmdAntUp"
        Me.cmdAntUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAntUp.Size = New System.Drawing.Size(120, 21)
        Me.cmdAntUp.TabIndex = 79
        Me.cmdAntUp.Text = "Antenna Up"
        Me.cmdAntUp.UseVisualStyleBackColor = False
        '
        'cmdRFConnDisengaged
        '
        Me.cmdRFConnDisengaged.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRFConnDisengaged.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRFConnDisengaged.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRFConnDisengaged.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRFConnDisengaged.Location = New System.Drawing.Point(127, 48)
        Me.cmdRFConnDisengaged.Name = "cmdRFConnDisengaged"
        Me.cmdRFConnDisengaged.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRFConnDisengaged.Size = New System.Drawing.Size(120, 21)
        Me.cmdRFConnDisengaged.TabIndex = 60
        Me.cmdRFConnDisengaged.Text = "RF Conn. Disengaged "
        Me.cmdRFConnDisengaged.UseVisualStyleBackColor = False
        '
        'cmdRFConnEngaged
        '
        Me.cmdRFConnEngaged.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRFConnEngaged.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRFConnEngaged.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRFConnEngaged.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRFConnEngaged.Location = New System.Drawing.Point(8, 48)
        Me.cmdRFConnEngaged.Name = "cmdRFConnEngaged"
        Me.cmdRFConnEngaged.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRFConnEngaged.Size = New System.Drawing.Size(120, 21)
        Me.cmdRFConnEngaged.TabIndex = 61
        Me.cmdRFConnEngaged.Text = "RF Conn. Engaged "
        Me.cmdRFConnEngaged.UseVisualStyleBackColor = False
        '
        'cmdSWBHigh6x00
        '
        Me.cmdSWBHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBHigh6x00.Location = New System.Drawing.Point(8, 96)
        Me.cmdSWBHigh6x00.Name = "cmdSWBHigh6x00"
        Me.cmdSWBHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdSWBHigh6x00.TabIndex = 77
        Me.cmdSWBHigh6x00.Text = "SWB+ High"
        Me.cmdSWBHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdUninitHarness
        '
        Me.cmdUninitHarness.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUninitHarness.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUninitHarness.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUninitHarness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUninitHarness.Location = New System.Drawing.Point(87, 16)
        Me.cmdUninitHarness.Name = "cmdUninitHarness"
        Me.cmdUninitHarness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUninitHarness.Size = New System.Drawing.Size(80, 21)
        Me.cmdUninitHarness.TabIndex = 41
        Me.cmdUninitHarness.Text = "Uninit Harness"
        Me.cmdUninitHarness.UseVisualStyleBackColor = False
        '
        'cmdInitHarness
        '
        Me.cmdInitHarness.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInitHarness.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInitHarness.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInitHarness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInitHarness.Location = New System.Drawing.Point(8, 16)
        Me.cmdInitHarness.Name = "cmdInitHarness"
        Me.cmdInitHarness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInitHarness.Size = New System.Drawing.Size(80, 21)
        Me.cmdInitHarness.TabIndex = 42
        Me.cmdInitHarness.Text = "Init Harness"
        Me.cmdInitHarness.UseVisualStyleBackColor = False
        '
        'cmdOption2Low
        '
        Me.cmdOption2Low.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2Low.Location = New System.Drawing.Point(87, 177)
        Me.cmdOption2Low.Name = "cmdOption2Low"
        Me.cmdOption2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2Low.Size = New System.Drawing.Size(80, 21)
        Me.cmdOption2Low.TabIndex = 43
        Me.cmdOption2Low.Text = "Option 2 Low "
        Me.cmdOption2Low.UseVisualStyleBackColor = False
        '
        'cmdOption1Low
        '
        Me.cmdOption1Low.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1Low.Location = New System.Drawing.Point(87, 157)
        Me.cmdOption1Low.Name = "cmdOption1Low"
        Me.cmdOption1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1Low.Size = New System.Drawing.Size(80, 21)
        Me.cmdOption1Low.TabIndex = 44
        Me.cmdOption1Low.Text = "Option 1 Low "
        Me.cmdOption1Low.UseVisualStyleBackColor = False
        '
        'cmdDSRLow
        '
        Me.cmdDSRLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRLow.Location = New System.Drawing.Point(87, 137)
        Me.cmdDSRLow.Name = "cmdDSRLow"
        Me.cmdDSRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRLow.Size = New System.Drawing.Size(80, 21)
        Me.cmdDSRLow.TabIndex = 45
        Me.cmdDSRLow.Text = "DSR Low"
        Me.cmdDSRLow.UseVisualStyleBackColor = False
        '
        'cmdDTRLow
        '
        Me.cmdDTRLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRLow.Location = New System.Drawing.Point(87, 117)
        Me.cmdDTRLow.Name = "cmdDTRLow"
        Me.cmdDTRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRLow.Size = New System.Drawing.Size(80, 21)
        Me.cmdDTRLow.TabIndex = 46
        Me.cmdDTRLow.Text = "DTR Low"
        Me.cmdDTRLow.UseVisualStyleBackColor = False
        '
        'cmdRILow
        '
        Me.cmdRILow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRILow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRILow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRILow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRILow.Location = New System.Drawing.Point(87, 97)
        Me.cmdRILow.Name = "cmdRILow"
        Me.cmdRILow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRILow.Size = New System.Drawing.Size(80, 21)
        Me.cmdRILow.TabIndex = 47
        Me.cmdRILow.Text = "RI Low"
        Me.cmdRILow.UseVisualStyleBackColor = False
        '
        'cmdDCDLow
        '
        Me.cmdDCDLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDLow.Location = New System.Drawing.Point(87, 77)
        Me.cmdDCDLow.Name = "cmdDCDLow"
        Me.cmdDCDLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDLow.Size = New System.Drawing.Size(80, 21)
        Me.cmdDCDLow.TabIndex = 48
        Me.cmdDCDLow.Text = "DCD Low"
        Me.cmdDCDLow.UseVisualStyleBackColor = False
        '
        'cmdCTSLow
        '
        Me.cmdCTSLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSLow.Location = New System.Drawing.Point(87, 57)
        Me.cmdCTSLow.Name = "cmdCTSLow"
        Me.cmdCTSLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSLow.Size = New System.Drawing.Size(80, 21)
        Me.cmdCTSLow.TabIndex = 55
        Me.cmdCTSLow.Text = "CTS Low"
        Me.cmdCTSLow.UseVisualStyleBackColor = False
        '
        'cmdSWBLow
        '
        Me.cmdSWBLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBLow.Location = New System.Drawing.Point(87, 37)
        Me.cmdSWBLow.Name = "cmdSWBLow"
        Me.cmdSWBLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBLow.Size = New System.Drawing.Size(80, 21)
        Me.cmdSWBLow.TabIndex = 57
        Me.cmdSWBLow.Text = "SWB+ Low"
        Me.cmdSWBLow.UseVisualStyleBackColor = False
        '
        'cmdOption2High
        '
        Me.cmdOption2High.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2High.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2High.Location = New System.Drawing.Point(8, 177)
        Me.cmdOption2High.Name = "cmdOption2High"
        Me.cmdOption2High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2High.Size = New System.Drawing.Size(80, 21)
        Me.cmdOption2High.TabIndex = 49
        Me.cmdOption2High.Text = "Option 2 High "
        Me.cmdOption2High.UseVisualStyleBackColor = False
        '
        'cmdOption1High
        '
        Me.cmdOption1High.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1High.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1High.Location = New System.Drawing.Point(8, 157)
        Me.cmdOption1High.Name = "cmdOption1High"
        Me.cmdOption1High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1High.Size = New System.Drawing.Size(80, 21)
        Me.cmdOption1High.TabIndex = 50
        Me.cmdOption1High.Text = "Option 1 High "
        Me.cmdOption1High.UseVisualStyleBackColor = False
        '
        'cmdDSRHigh
        '
        Me.cmdDSRHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRHigh.Location = New System.Drawing.Point(8, 137)
        Me.cmdDSRHigh.Name = "cmdDSRHigh"
        Me.cmdDSRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdDSRHigh.TabIndex = 51
        Me.cmdDSRHigh.Text = "DSR High"
        Me.cmdDSRHigh.UseVisualStyleBackColor = False
        '
        'cmdDTRHigh
        '
        Me.cmdDTRHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRHigh.Location = New System.Drawing.Point(8, 117)
        Me.cmdDTRHigh.Name = "cmdDTRHigh"
        Me.cmdDTRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdDTRHigh.TabIndex = 52
        Me.cmdDTRHigh.Text = "DTR High"
        Me.cmdDTRHigh.UseVisualStyleBackColor = False
        '
        'cmdRIHigh
        '
        Me.cmdRIHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRIHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRIHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRIHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRIHigh.Location = New System.Drawing.Point(8, 97)
        Me.cmdRIHigh.Name = "cmdRIHigh"
        Me.cmdRIHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRIHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdRIHigh.TabIndex = 53
        Me.cmdRIHigh.Text = "RI High"
        Me.cmdRIHigh.UseVisualStyleBackColor = False
        '
        'cmdDCDHigh
        '
        Me.cmdDCDHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDHigh.Location = New System.Drawing.Point(8, 77)
        Me.cmdDCDHigh.Name = "cmdDCDHigh"
        Me.cmdDCDHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdDCDHigh.TabIndex = 54
        Me.cmdDCDHigh.Text = "DCD High"
        Me.cmdDCDHigh.UseVisualStyleBackColor = False
        '
        'cmdCTSHigh
        '
        Me.cmdCTSHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSHigh.Location = New System.Drawing.Point(8, 57)
        Me.cmdCTSHigh.Name = "cmdCTSHigh"
        Me.cmdCTSHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdCTSHigh.TabIndex = 56
        Me.cmdCTSHigh.Text = "CTS High"
        Me.cmdCTSHigh.UseVisualStyleBackColor = False
        '
        'cmdSWBHigh
        '
        Me.cmdSWBHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBHigh.Location = New System.Drawing.Point(8, 37)
        Me.cmdSWBHigh.Name = "cmdSWBHigh"
        Me.cmdSWBHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBHigh.Size = New System.Drawing.Size(80, 21)
        Me.cmdSWBHigh.TabIndex = 58
        Me.cmdSWBHigh.Text = "SWB+ High"
        Me.cmdSWBHigh.UseVisualStyleBackColor = False
        '
        'frm6100GPIO
        '
        Me.frm6100GPIO.BackColor = System.Drawing.SystemColors.Control
        Me.frm6100GPIO.Controls.Add(Me.cmdRTSLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdRTSHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdIGNLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdHKSWLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdAUDINDCLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdIGNHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdHKSWHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdAUDINDCHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdPart2)
        Me.frm6100GPIO.Controls.Add(Me.cmdPart1)
        Me.frm6100GPIO.Controls.Add(Me.cmdGetAnt)
        Me.frm6100GPIO.Controls.Add(Me.cmdGetRFConn)
        Me.frm6100GPIO.Controls.Add(Me.cmdOption2Low6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdOption1Low6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDSRLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDTRLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdRILow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDCDLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdCTSLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdSWBLow6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdOption2High6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdOption1High6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDSRHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDTRHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdRIHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdDCDHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdCTSHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.cmdAntDown)
        Me.frm6100GPIO.Controls.Add(Me.cmdAntUp)
        Me.frm6100GPIO.Controls.Add(Me.cmdRFConnDisengaged)
        Me.frm6100GPIO.Controls.Add(Me.cmdRFConnEngaged)
        Me.frm6100GPIO.Controls.Add(Me.cmdSWBHigh6x00)
        Me.frm6100GPIO.Controls.Add(Me.lblNotice)
        Me.frm6100GPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm6100GPIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm6100GPIO.Location = New System.Drawing.Point(224, 32)
        Me.frm6100GPIO.Name = "frm6100GPIO"
        Me.frm6100GPIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm6100GPIO.Size = New System.Drawing.Size(321, 408)
        Me.frm6100GPIO.TabIndex = 59
        Me.frm6100GPIO.TabStop = False
        Me.frm6100GPIO.Text = "GPIO Controller (6xxx Only)"
        '
        'cmdRTSLow6x00
        '
        Me.cmdRTSLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRTSLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRTSLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRTSLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRTSLow6x00.Location = New System.Drawing.Point(127, 315)
        Me.cmdRTSLow6x00.Name = "cmdRTSLow6x00"
        Me.cmdRTSLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRTSLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdRTSLow6x00.TabIndex = 92
        Me.cmdRTSLow6x00.Text = "RTS Low"
        Me.cmdRTSLow6x00.UseVisualStyleBackColor = False
        '
        'cmdRTSHigh6x00
        '
        Me.cmdRTSHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRTSHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRTSHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRTSHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRTSHigh6x00.Location = New System.Drawing.Point(8, 315)
        Me.cmdRTSHigh6x00.Name = "cmdRTSHigh6x00"
        Me.cmdRTSHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRTSHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdRTSHigh6x00.TabIndex = 93
        Me.cmdRTSHigh6x00.Text = "RTS High"
        Me.cmdRTSHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdIGNLow6x00
        '
        Me.cmdIGNLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIGNLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIGNLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIGNLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIGNLow6x00.Location = New System.Drawing.Point(127, 295)
        Me.cmdIGNLow6x00.Name = "cmdIGNLow6x00"
        Me.cmdIGNLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIGNLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdIGNLow6x00.TabIndex = 86
        Me.cmdIGNLow6x00.Text = "IGN Low"
        Me.cmdIGNLow6x00.UseVisualStyleBackColor = False
        '
        'cmdHKSWLow6x00
        '
        Me.cmdHKSWLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHKSWLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHKSWLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHKSWLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHKSWLow6x00.Location = New System.Drawing.Point(127, 275)
        Me.cmdHKSWLow6x00.Name = "cmdHKSWLow6x00"
        Me.cmdHKSWLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHKSWLow6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdHKSWLow6x00.TabIndex = 87
        Me.cmdHKSWLow6x00.Text = "HKSW Low"
        Me.cmdHKSWLow6x00.UseVisualStyleBackColor = False
        '
        'cmdAUDINDCLow6x00
        '
        Me.cmdAUDINDCLow6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAUDINDCLow6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAUDINDCLow6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAUDINDCLow6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAUDINDCLow6x00.Location = New System.Drawing.Point(127, 256)
        Me.cmdAUDINDCLow6x00.Name = "cmdAUDINDCLow6x00"
        Me.cmdAUDINDCLow6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAUDINDCLow6x00.Size = New System.Drawing.Size(120, 20)
        Me.cmdAUDINDCLow6x00.TabIndex = 88
        Me.cmdAUDINDCLow6x00.Text = "Aud In DC Low"
        Me.cmdAUDINDCLow6x00.UseVisualStyleBackColor = False
        '
        'cmdIGNHigh6x00
        '
        Me.cmdIGNHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIGNHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIGNHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIGNHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIGNHigh6x00.Location = New System.Drawing.Point(8, 295)
        Me.cmdIGNHigh6x00.Name = "cmdIGNHigh6x00"
        Me.cmdIGNHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIGNHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdIGNHigh6x00.TabIndex = 89
        Me.cmdIGNHigh6x00.Text = "IGN High"
        Me.cmdIGNHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdHKSWHigh6x00
        '
        Me.cmdHKSWHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHKSWHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHKSWHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHKSWHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHKSWHigh6x00.Location = New System.Drawing.Point(8, 275)
        Me.cmdHKSWHigh6x00.Name = "cmdHKSWHigh6x00"
        Me.cmdHKSWHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHKSWHigh6x00.Size = New System.Drawing.Size(120, 21)
        Me.cmdHKSWHigh6x00.TabIndex = 90
        Me.cmdHKSWHigh6x00.Text = "HKSW High "
        Me.cmdHKSWHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdAUDINDCHigh6x00
        '
        Me.cmdAUDINDCHigh6x00.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAUDINDCHigh6x00.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAUDINDCHigh6x00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAUDINDCHigh6x00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAUDINDCHigh6x00.Location = New System.Drawing.Point(8, 256)
        Me.cmdAUDINDCHigh6x00.Name = "cmdAUDINDCHigh6x00"
        Me.cmdAUDINDCHigh6x00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAUDINDCHigh6x00.Size = New System.Drawing.Size(120, 20)
        Me.cmdAUDINDCHigh6x00.TabIndex = 91
        Me.cmdAUDINDCHigh6x00.Text = "Aud In DC High"
        Me.cmdAUDINDCHigh6x00.UseVisualStyleBackColor = False
        '
        'cmdPart2
        '
        Me.cmdPart2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPart2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPart2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPart2.Location = New System.Drawing.Point(128, 348)
        Me.cmdPart2.Name = "cmdPart2"
        Me.cmdPart2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPart2.Size = New System.Drawing.Size(121, 48)
        Me.cmdPart2.TabIndex = 84
        Me.cmdPart2.Text = "Set Radio for Part 2 of CE Bus Tests"
        Me.cmdPart2.UseVisualStyleBackColor = False
        '
        'cmdPart1
        '
        Me.cmdPart1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPart1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPart1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPart1.Location = New System.Drawing.Point(8, 348)
        Me.cmdPart1.Name = "cmdPart1"
        Me.cmdPart1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPart1.Size = New System.Drawing.Size(121, 48)
        Me.cmdPart1.TabIndex = 83
        Me.cmdPart1.Text = "Set Radio for Part 1 of CE Bus Tests"
        Me.cmdPart1.UseVisualStyleBackColor = False
        '
        'cmdGetAnt
        '
        Me.cmdGetAnt.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetAnt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetAnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetAnt.Location = New System.Drawing.Point(246, 68)
        Me.cmdGetAnt.Name = "cmdGetAnt"
        Me.cmdGetAnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetAnt.Size = New System.Drawing.Size(65, 21)
        Me.cmdGetAnt.TabIndex = 81
        Me.cmdGetAnt.Text = "Get Status"
        Me.cmdGetAnt.UseVisualStyleBackColor = False
        '
        'cmdGetRFConn
        '
        Me.cmdGetRFConn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetRFConn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetRFConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetRFConn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetRFConn.Location = New System.Drawing.Point(246, 48)
        Me.cmdGetRFConn.Name = "cmdGetRFConn"
        Me.cmdGetRFConn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetRFConn.Size = New System.Drawing.Size(65, 21)
        Me.cmdGetRFConn.TabIndex = 80
        Me.cmdGetRFConn.Text = "Get Status"
        Me.cmdGetRFConn.UseVisualStyleBackColor = False
        '
        'lblNotice
        '
        Me.lblNotice.BackColor = System.Drawing.SystemColors.Control
        Me.lblNotice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNotice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNotice.Location = New System.Drawing.Point(16, 16)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNotice.Size = New System.Drawing.Size(299, 32)
        Me.lblNotice.TabIndex = 82
        Me.lblNotice.Text = "Note:  For the Get Status buttons to work the radios Transmitter must be ON."
        '
        'frmCEBUS
        '
        Me.frmCEBUS.BackColor = System.Drawing.SystemColors.Control
        Me.frmCEBUS.Controls.Add(Me.cmdUninitHarness)
        Me.frmCEBUS.Controls.Add(Me.cmdInitHarness)
        Me.frmCEBUS.Controls.Add(Me.cmdOption2Low)
        Me.frmCEBUS.Controls.Add(Me.cmdOption1Low)
        Me.frmCEBUS.Controls.Add(Me.cmdDSRLow)
        Me.frmCEBUS.Controls.Add(Me.cmdDTRLow)
        Me.frmCEBUS.Controls.Add(Me.cmdRILow)
        Me.frmCEBUS.Controls.Add(Me.cmdDCDLow)
        Me.frmCEBUS.Controls.Add(Me.cmdCTSLow)
        Me.frmCEBUS.Controls.Add(Me.cmdSWBLow)
        Me.frmCEBUS.Controls.Add(Me.cmdOption2High)
        Me.frmCEBUS.Controls.Add(Me.cmdOption1High)
        Me.frmCEBUS.Controls.Add(Me.cmdDSRHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdDTRHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdRIHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdDCDHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdCTSHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdSWBHigh)
        Me.frmCEBUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCEBUS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCEBUS.Location = New System.Drawing.Point(8, 32)
        Me.frmCEBUS.Name = "frmCEBUS"
        Me.frmCEBUS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCEBUS.Size = New System.Drawing.Size(177, 211)
        Me.frmCEBUS.TabIndex = 40
        Me.frmCEBUS.TabStop = False
        Me.frmCEBUS.Text = "GPIO Controller (5x00 Only)"
        '
        'frmDSRPoll
        '
        Me.frmDSRPoll.BackColor = System.Drawing.SystemColors.Control
        Me.frmDSRPoll.Controls.Add(Me.cmdDSRStart)
        Me.frmDSRPoll.Controls.Add(Me.cmdDSRStop)
        Me.frmDSRPoll.Controls.Add(Me.txtDSRState)
        Me.frmDSRPoll.Controls.Add(Me.lblDSRState)
        Me.frmDSRPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDSRPoll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDSRPoll.Location = New System.Drawing.Point(8, 272)
        Me.frmDSRPoll.Name = "frmDSRPoll"
        Me.frmDSRPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDSRPoll.Size = New System.Drawing.Size(113, 65)
        Me.frmDSRPoll.TabIndex = 35
        Me.frmDSRPoll.TabStop = False
        Me.frmDSRPoll.Text = "DSR Poll Check"
        '
        'cmdDSRStart
        '
        Me.cmdDSRStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRStart.Location = New System.Drawing.Point(8, 16)
        Me.cmdDSRStart.Name = "cmdDSRStart"
        Me.cmdDSRStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRStart.Size = New System.Drawing.Size(41, 21)
        Me.cmdDSRStart.TabIndex = 38
        Me.cmdDSRStart.Text = "Start"
        Me.cmdDSRStart.UseVisualStyleBackColor = False
        '
        'cmdDSRStop
        '
        Me.cmdDSRStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRStop.Location = New System.Drawing.Point(64, 16)
        Me.cmdDSRStop.Name = "cmdDSRStop"
        Me.cmdDSRStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRStop.Size = New System.Drawing.Size(41, 21)
        Me.cmdDSRStop.TabIndex = 37
        Me.cmdDSRStop.Text = "Stop"
        Me.cmdDSRStop.UseVisualStyleBackColor = False
        '
        'txtDSRState
        '
        Me.txtDSRState.AcceptsReturn = True
        Me.txtDSRState.BackColor = System.Drawing.SystemColors.Window
        Me.txtDSRState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDSRState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDSRState.Location = New System.Drawing.Point(64, 40)
        Me.txtDSRState.MaxLength = 0
        Me.txtDSRState.Name = "txtDSRState"
        Me.txtDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDSRState.Size = New System.Drawing.Size(25, 20)
        Me.txtDSRState.TabIndex = 36
        '
        'lblDSRState
        '
        Me.lblDSRState.BackColor = System.Drawing.SystemColors.Control
        Me.lblDSRState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDSRState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSRState.Location = New System.Drawing.Point(5, 44)
        Me.lblDSRState.Name = "lblDSRState"
        Me.lblDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDSRState.Size = New System.Drawing.Size(57, 17)
        Me.lblDSRState.TabIndex = 39
        Me.lblDSRState.Text = "DSR State:"
        Me.lblDSRState.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmTxLimVsTemp
        '
        Me.frmTxLimVsTemp.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxLimVsTemp.Controls.Add(Me.Label2)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_7)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_6)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_5)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_4)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_3)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_2)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_1)
        Me.frmTxLimVsTemp.Controls.Add(Me.UpDownTxLim_0)
        Me.frmTxLimVsTemp.Controls.Add(Me.cmdTxLimSet)
        Me.frmTxLimVsTemp.Controls.Add(Me.cmdTxLimBumpDown)
        Me.frmTxLimVsTemp.Controls.Add(Me.optTxLim800)
        Me.frmTxLimVsTemp.Controls.Add(Me.optTxLim1900)
        Me.frmTxLimVsTemp.Controls.Add(Me.cmdTxLimRead)
        Me.frmTxLimVsTemp.Controls.Add(Me.cmdTxLimBumpUp)
        Me.frmTxLimVsTemp.Controls.Add(Me.opt800Cutback)
        Me.frmTxLimVsTemp.Controls.Add(Me.opt1900Cutback)
        Me.frmTxLimVsTemp.Controls.Add(Me.lblBin0)
        Me.frmTxLimVsTemp.Controls.Add(Me.lblBin7)
        Me.frmTxLimVsTemp.Controls.Add(Me.Line2)
        Me.frmTxLimVsTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxLimVsTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxLimVsTemp.Location = New System.Drawing.Point(560, 32)
        Me.frmTxLimVsTemp.Name = "frmTxLimVsTemp"
        Me.frmTxLimVsTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxLimVsTemp.Size = New System.Drawing.Size(233, 219)
        Me.frmTxLimVsTemp.TabIndex = 8
        Me.frmTxLimVsTemp.TabStop = False
        Me.frmTxLimVsTemp.Text = "TX_LIM_VS_TEMP"
        '
        'UpDownTxLim_7
        '
        Me.UpDownTxLim_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_7.Location = New System.Drawing.Point(104, 177)
        Me.UpDownTxLim_7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_7.Name = "UpDownTxLim_7"
        Me.UpDownTxLim_7.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_7.TabIndex = 43
        Me.UpDownTxLim_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_6
        '
        Me.UpDownTxLim_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_6.Location = New System.Drawing.Point(104, 156)
        Me.UpDownTxLim_6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_6.Name = "UpDownTxLim_6"
        Me.UpDownTxLim_6.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_6.TabIndex = 42
        Me.UpDownTxLim_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_5
        '
        Me.UpDownTxLim_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_5.Location = New System.Drawing.Point(104, 135)
        Me.UpDownTxLim_5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_5.Name = "UpDownTxLim_5"
        Me.UpDownTxLim_5.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_5.TabIndex = 41
        Me.UpDownTxLim_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_4
        '
        Me.UpDownTxLim_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_4.Location = New System.Drawing.Point(104, 114)
        Me.UpDownTxLim_4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_4.Name = "UpDownTxLim_4"
        Me.UpDownTxLim_4.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_4.TabIndex = 40
        Me.UpDownTxLim_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_3
        '
        Me.UpDownTxLim_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_3.Location = New System.Drawing.Point(104, 93)
        Me.UpDownTxLim_3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_3.Name = "UpDownTxLim_3"
        Me.UpDownTxLim_3.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_3.TabIndex = 39
        Me.UpDownTxLim_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_2
        '
        Me.UpDownTxLim_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_2.Location = New System.Drawing.Point(104, 72)
        Me.UpDownTxLim_2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_2.Name = "UpDownTxLim_2"
        Me.UpDownTxLim_2.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_2.TabIndex = 38
        Me.UpDownTxLim_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_1
        '
        Me.UpDownTxLim_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_1.Location = New System.Drawing.Point(104, 51)
        Me.UpDownTxLim_1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_1.Name = "UpDownTxLim_1"
        Me.UpDownTxLim_1.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_1.TabIndex = 37
        Me.UpDownTxLim_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownTxLim_0
        '
        Me.UpDownTxLim_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTxLim_0.Location = New System.Drawing.Point(104, 30)
        Me.UpDownTxLim_0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDownTxLim_0.Name = "UpDownTxLim_0"
        Me.UpDownTxLim_0.Size = New System.Drawing.Size(48, 20)
        Me.UpDownTxLim_0.TabIndex = 36
        Me.UpDownTxLim_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTxLimSet
        '
        Me.cmdTxLimSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxLimSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxLimSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxLimSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxLimSet.Location = New System.Drawing.Point(8, 134)
        Me.cmdTxLimSet.Name = "cmdTxLimSet"
        Me.cmdTxLimSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxLimSet.Size = New System.Drawing.Size(81, 25)
        Me.cmdTxLimSet.TabIndex = 14
        Me.cmdTxLimSet.Text = "Set ALL"
        Me.cmdTxLimSet.UseVisualStyleBackColor = False
        '
        'cmdTxLimBumpDown
        '
        Me.cmdTxLimBumpDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxLimBumpDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxLimBumpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxLimBumpDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxLimBumpDown.Location = New System.Drawing.Point(16, 192)
        Me.cmdTxLimBumpDown.Name = "cmdTxLimBumpDown"
        Me.cmdTxLimBumpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxLimBumpDown.Size = New System.Drawing.Size(73, 21)
        Me.cmdTxLimBumpDown.TabIndex = 12
        Me.cmdTxLimBumpDown.Text = "Bump ALL -1"
        Me.cmdTxLimBumpDown.UseVisualStyleBackColor = False
        '
        'optTxLim800
        '
        Me.optTxLim800.BackColor = System.Drawing.SystemColors.Control
        Me.optTxLim800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTxLim800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTxLim800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTxLim800.Location = New System.Drawing.Point(8, 30)
        Me.optTxLim800.Name = "optTxLim800"
        Me.optTxLim800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTxLim800.Size = New System.Drawing.Size(81, 16)
        Me.optTxLim800.TabIndex = 25
        Me.optTxLim800.TabStop = True
        Me.optTxLim800.Text = "CDMA 800"
        Me.optTxLim800.UseVisualStyleBackColor = False
        '
        'optTxLim1900
        '
        Me.optTxLim1900.BackColor = System.Drawing.SystemColors.Control
        Me.optTxLim1900.Checked = True
        Me.optTxLim1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTxLim1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTxLim1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTxLim1900.Location = New System.Drawing.Point(8, 46)
        Me.optTxLim1900.Name = "optTxLim1900"
        Me.optTxLim1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTxLim1900.Size = New System.Drawing.Size(89, 16)
        Me.optTxLim1900.TabIndex = 24
        Me.optTxLim1900.TabStop = True
        Me.optTxLim1900.Text = "PCS"
        Me.optTxLim1900.UseVisualStyleBackColor = False
        '
        'cmdTxLimRead
        '
        Me.cmdTxLimRead.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxLimRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxLimRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxLimRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxLimRead.Location = New System.Drawing.Point(8, 110)
        Me.cmdTxLimRead.Name = "cmdTxLimRead"
        Me.cmdTxLimRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxLimRead.Size = New System.Drawing.Size(81, 25)
        Me.cmdTxLimRead.TabIndex = 15
        Me.cmdTxLimRead.Text = "Read ALL"
        Me.cmdTxLimRead.UseVisualStyleBackColor = False
        '
        'cmdTxLimBumpUp
        '
        Me.cmdTxLimBumpUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxLimBumpUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxLimBumpUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxLimBumpUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxLimBumpUp.Location = New System.Drawing.Point(16, 172)
        Me.cmdTxLimBumpUp.Name = "cmdTxLimBumpUp"
        Me.cmdTxLimBumpUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxLimBumpUp.Size = New System.Drawing.Size(73, 21)
        Me.cmdTxLimBumpUp.TabIndex = 13
        Me.cmdTxLimBumpUp.Text = "Bump ALL +1"
        Me.cmdTxLimBumpUp.UseVisualStyleBackColor = False
        '
        'opt800Cutback
        '
        Me.opt800Cutback.BackColor = System.Drawing.SystemColors.Control
        Me.opt800Cutback.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt800Cutback.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt800Cutback.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt800Cutback.Location = New System.Drawing.Point(8, 62)
        Me.opt800Cutback.Name = "opt800Cutback"
        Me.opt800Cutback.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt800Cutback.Size = New System.Drawing.Size(89, 16)
        Me.opt800Cutback.TabIndex = 10
        Me.opt800Cutback.TabStop = True
        Me.opt800Cutback.Text = "800 Cutback"
        Me.opt800Cutback.UseVisualStyleBackColor = False
        '
        'opt1900Cutback
        '
        Me.opt1900Cutback.BackColor = System.Drawing.SystemColors.Control
        Me.opt1900Cutback.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1900Cutback.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1900Cutback.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1900Cutback.Location = New System.Drawing.Point(8, 78)
        Me.opt1900Cutback.Name = "opt1900Cutback"
        Me.opt1900Cutback.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1900Cutback.Size = New System.Drawing.Size(89, 16)
        Me.opt1900Cutback.TabIndex = 9
        Me.opt1900Cutback.TabStop = True
        Me.opt1900Cutback.Text = "1900 Cutback"
        Me.opt1900Cutback.UseVisualStyleBackColor = False
        '
        'lblBin0
        '
        Me.lblBin0.BackColor = System.Drawing.SystemColors.Control
        Me.lblBin0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBin0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBin0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBin0.Location = New System.Drawing.Point(160, 33)
        Me.lblBin0.Name = "lblBin0"
        Me.lblBin0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBin0.Size = New System.Drawing.Size(65, 17)
        Me.lblBin0.TabIndex = 34
        Me.lblBin0.Text = "Bin 0 (HOT)"
        '
        'lblBin7
        '
        Me.lblBin7.BackColor = System.Drawing.SystemColors.Control
        Me.lblBin7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBin7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBin7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBin7.Location = New System.Drawing.Point(160, 186)
        Me.lblBin7.Name = "lblBin7"
        Me.lblBin7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBin7.Size = New System.Drawing.Size(65, 17)
        Me.lblBin7.TabIndex = 33
        Me.lblBin7.Text = "Bin 7 (COLD)"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(184, 54)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 120)
        Me.Line2.TabIndex = 35
        '
        'frmOpenLoopPower
        '
        Me.frmOpenLoopPower.BackColor = System.Drawing.SystemColors.Control
        Me.frmOpenLoopPower.Controls.Add(Me.Label1)
        Me.frmOpenLoopPower.Controls.Add(Me.optPower1900)
        Me.frmOpenLoopPower.Controls.Add(Me.optPower800)
        Me.frmOpenLoopPower.Controls.Add(Me.txtPowerChan)
        Me.frmOpenLoopPower.Controls.Add(Me.cmdPowerSet)
        Me.frmOpenLoopPower.Controls.Add(Me.lblPowerChan)
        Me.frmOpenLoopPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmOpenLoopPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmOpenLoopPower.Location = New System.Drawing.Point(800, 28)
        Me.frmOpenLoopPower.Name = "frmOpenLoopPower"
        Me.frmOpenLoopPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmOpenLoopPower.Size = New System.Drawing.Size(113, 117)
        Me.frmOpenLoopPower.TabIndex = 2
        Me.frmOpenLoopPower.TabStop = False
        Me.frmOpenLoopPower.Text = "Open Loop Power"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "5xxx Only"
        '
        'optPower1900
        '
        Me.optPower1900.BackColor = System.Drawing.SystemColors.Control
        Me.optPower1900.Checked = True
        Me.optPower1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPower1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPower1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPower1900.Location = New System.Drawing.Point(8, 49)
        Me.optPower1900.Name = "optPower1900"
        Me.optPower1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPower1900.Size = New System.Drawing.Size(89, 16)
        Me.optPower1900.TabIndex = 6
        Me.optPower1900.TabStop = True
        Me.optPower1900.Text = "PCS"
        Me.optPower1900.UseVisualStyleBackColor = False
        '
        'optPower800
        '
        Me.optPower800.BackColor = System.Drawing.SystemColors.Control
        Me.optPower800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPower800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPower800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPower800.Location = New System.Drawing.Point(8, 33)
        Me.optPower800.Name = "optPower800"
        Me.optPower800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPower800.Size = New System.Drawing.Size(81, 16)
        Me.optPower800.TabIndex = 5
        Me.optPower800.TabStop = True
        Me.optPower800.Text = "CDMA 800"
        Me.optPower800.UseVisualStyleBackColor = False
        '
        'txtPowerChan
        '
        Me.txtPowerChan.AcceptsReturn = True
        Me.txtPowerChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtPowerChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPowerChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPowerChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPowerChan.Location = New System.Drawing.Point(8, 65)
        Me.txtPowerChan.MaxLength = 0
        Me.txtPowerChan.Name = "txtPowerChan"
        Me.txtPowerChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPowerChan.Size = New System.Drawing.Size(41, 20)
        Me.txtPowerChan.TabIndex = 4
        '
        'cmdPowerSet
        '
        Me.cmdPowerSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPowerSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPowerSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPowerSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPowerSet.Location = New System.Drawing.Point(32, 89)
        Me.cmdPowerSet.Name = "cmdPowerSet"
        Me.cmdPowerSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPowerSet.Size = New System.Drawing.Size(49, 21)
        Me.cmdPowerSet.TabIndex = 3
        Me.cmdPowerSet.Text = "Set"
        Me.cmdPowerSet.UseVisualStyleBackColor = False
        '
        'lblPowerChan
        '
        Me.lblPowerChan.BackColor = System.Drawing.SystemColors.Control
        Me.lblPowerChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPowerChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPowerChan.Location = New System.Drawing.Point(56, 68)
        Me.lblPowerChan.Name = "lblPowerChan"
        Me.lblPowerChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPowerChan.Size = New System.Drawing.Size(51, 17)
        Me.lblPowerChan.TabIndex = 7
        Me.lblPowerChan.Text = "Channel"
        '
        'frmRestart
        '
        Me.frmRestart.BackColor = System.Drawing.SystemColors.Control
        Me.frmRestart.Controls.Add(Me.cmdRestart)
        Me.frmRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRestart.Location = New System.Drawing.Point(800, 152)
        Me.frmRestart.Name = "frmRestart"
        Me.frmRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRestart.Size = New System.Drawing.Size(72, 40)
        Me.frmRestart.TabIndex = 0
        Me.frmRestart.TabStop = False
        Me.frmRestart.Text = "RESTART"
        '
        'cmdRestart
        '
        Me.cmdRestart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRestart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRestart.Location = New System.Drawing.Point(6, 14)
        Me.cmdRestart.Name = "cmdRestart"
        Me.cmdRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRestart.Size = New System.Drawing.Size(60, 21)
        Me.cmdRestart.TabIndex = 1
        Me.cmdRestart.Text = "RESTART"
        Me.cmdRestart.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "5xxx Only"
        '
        'FormCDMA1X_P2K_Tests1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frm6100GPIO)
        Me.Controls.Add(Me.frmCEBUS)
        Me.Controls.Add(Me.frmDSRPoll)
        Me.Controls.Add(Me.frmTxLimVsTemp)
        Me.Controls.Add(Me.frmOpenLoopPower)
        Me.Controls.Add(Me.frmRestart)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_P2K_Tests1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frm6100GPIO.ResumeLayout(False)
        Me.frmCEBUS.ResumeLayout(False)
        Me.frmDSRPoll.ResumeLayout(False)
        Me.frmDSRPoll.PerformLayout()
        Me.frmTxLimVsTemp.ResumeLayout(False)
        Me.frmTxLimVsTemp.PerformLayout()
        CType(Me.UpDownTxLim_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTxLim_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmOpenLoopPower.ResumeLayout(False)
        Me.frmOpenLoopPower.PerformLayout()
        Me.frmRestart.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
