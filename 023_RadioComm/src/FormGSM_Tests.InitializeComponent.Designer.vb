Partial Friend Class FormGSM_Tests
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdURTS1High = New System.Windows.Forms.Button
		Me.cmdURTS1Low = New System.Windows.Forms.Button
		Me.cmdAudioInLow = New System.Windows.Forms.Button
		Me.cmdINT5Low = New System.Windows.Forms.Button
		Me.cmdINT4Low = New System.Windows.Forms.Button
		Me.cmdUDSRLow = New System.Windows.Forms.Button
		Me.cmdUDTRLow = New System.Windows.Forms.Button
		Me.cmdURILow = New System.Windows.Forms.Button
		Me.cmdUDCDLow = New System.Windows.Forms.Button
		Me.cmdUCTSLow = New System.Windows.Forms.Button
		Me.cmdSWBPLow = New System.Windows.Forms.Button
		Me.cmdAudioInHigh = New System.Windows.Forms.Button
		Me.cmdINT5High = New System.Windows.Forms.Button
		Me.cmdINT4High = New System.Windows.Forms.Button
		Me.cmdUDSRHigh = New System.Windows.Forms.Button
		Me.cmdUDTRHigh = New System.Windows.Forms.Button
		Me.cmdURIHigh = New System.Windows.Forms.Button
		Me.cmdUDCDHigh = New System.Windows.Forms.Button
		Me.cmdUCTSHigh = New System.Windows.Forms.Button
		Me.cmdSWBPHigh = New System.Windows.Forms.Button
		Me.cmdSPICS7Low = New System.Windows.Forms.Button
		Me.cmdSPICS6Low = New System.Windows.Forms.Button
		Me.cmdINT3Low = New System.Windows.Forms.Button
		Me.cmdSPICS8Low = New System.Windows.Forms.Button
		Me.cmdVSIMENLow = New System.Windows.Forms.Button
		Me.cmdSIMPD1Low = New System.Windows.Forms.Button
		Me.cmdUCTS2Low = New System.Windows.Forms.Button
		Me.cmdURTS2Low = New System.Windows.Forms.Button
		Me.cmdURXD2Low = New System.Windows.Forms.Button
		Me.cmdSPICS7High = New System.Windows.Forms.Button
		Me.cmdSPICS6High = New System.Windows.Forms.Button
		Me.cmdINT3High = New System.Windows.Forms.Button
		Me.cmdSPICS8High = New System.Windows.Forms.Button
		Me.cmdVSIMENHigh = New System.Windows.Forms.Button
		Me.cmdSIMPD1High = New System.Windows.Forms.Button
		Me.cmdUCTS2High = New System.Windows.Forms.Button
		Me.cmdURTS2High = New System.Windows.Forms.Button
		Me.cmdURXD2High = New System.Windows.Forms.Button
		Me.cmdUTXD2Low = New System.Windows.Forms.Button
		Me.cmdUTXD2High = New System.Windows.Forms.Button
		Me.frmGPRSLPB = New System.Windows.Forms.GroupBox
		Me.updnCSTN7 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN7 = New System.Windows.Forms.Label
		Me.updnCSTN6 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN6 = New System.Windows.Forms.Label
		Me.updnCSTN5 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN5 = New System.Windows.Forms.Label
		Me.updnCSTN4 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN4 = New System.Windows.Forms.Label
		Me.updnCSTN3 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN3 = New System.Windows.Forms.Label
		Me.updnCSTN2 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN2 = New System.Windows.Forms.Label
		Me.updnCSTN1 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN1 = New System.Windows.Forms.Label
		Me.updnCSTN0 = New System.Windows.Forms.NumericUpDown
		Me.lblCSTN0 = New System.Windows.Forms.Label
		Me.lblCodingSchemeList = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.optGPRSUplinkMultislot = New System.Windows.Forms.RadioButton
		Me.optGPRSNoUplinkMultislot = New System.Windows.Forms.RadioButton
		Me.UpDownGPRSTN7 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN6 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN5 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN4 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN3 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN2 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN1 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTN0 = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTavg = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSAlpha = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTSC = New System.Windows.Forms.NumericUpDown
		Me.UpDownGPRSTiming = New System.Windows.Forms.NumericUpDown
		Me.txtGPRSChannel = New System.Windows.Forms.TextBox
		Me.ComboGPRSCodingScheme = New System.Windows.Forms.ComboBox
		Me.txtGPRSDownlink = New System.Windows.Forms.TextBox
		Me.txtGPRSUplink = New System.Windows.Forms.TextBox
		Me.ComboGPRSChanMeas = New System.Windows.Forms.ComboBox
		Me.cmdGPRSExecute = New System.Windows.Forms.Button
		Me.frmEdge = New System.Windows.Forms.GroupBox
		Me.optGPRS = New System.Windows.Forms.RadioButton
		Me.optEGPRS = New System.Windows.Forms.RadioButton
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.optGPRSUplnkAcc = New System.Windows.Forms.RadioButton
		Me.optGPRSNone = New System.Windows.Forms.RadioButton
		Me.txtGPRSAccessType = New System.Windows.Forms.TextBox
		Me.txtGPRSUplinkType = New System.Windows.Forms.TextBox
		Me.lblGPRSChannel = New System.Windows.Forms.Label
		Me.lblGPRSTSC = New System.Windows.Forms.Label
		Me.lblGPRSTiming = New System.Windows.Forms.Label
		Me.lblGPRSDownlink = New System.Windows.Forms.Label
		Me.lblGPRSUplink = New System.Windows.Forms.Label
		Me.lblGPRSAlpha = New System.Windows.Forms.Label
		Me.lblGPRSTavg = New System.Windows.Forms.Label
		Me.lblGPRSTN0 = New System.Windows.Forms.Label
		Me.lblGPRSTN1 = New System.Windows.Forms.Label
		Me.lblGPRSTN2 = New System.Windows.Forms.Label
		Me.lblGPRSTN3 = New System.Windows.Forms.Label
		Me.lblGPRSTN4 = New System.Windows.Forms.Label
		Me.lblGPRSTN5 = New System.Windows.Forms.Label
		Me.lblGPRSTN6 = New System.Windows.Forms.Label
		Me.lblGPRSTN7 = New System.Windows.Forms.Label
		Me.lblGPRSAccType = New System.Windows.Forms.Label
		Me.lblGPRSUl = New System.Windows.Forms.Label
		Me.frmDSRPoll = New System.Windows.Forms.GroupBox
		Me.cmdDSRStart = New System.Windows.Forms.Button
		Me.cmdDSRStop = New System.Windows.Forms.Button
		Me.txtDSRState = New System.Windows.Forms.TextBox
		Me.lblDSRState = New System.Windows.Forms.Label
		Me.frmCEBUS = New System.Windows.Forms.GroupBox
		Me.optTriplets = New System.Windows.Forms.RadioButton
		Me.optGSM = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.frmGPRSLPB.SuspendLayout()
		CType(Me.updnCSTN7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.updnCSTN0, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		CType(Me.UpDownGPRSTN7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTN0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTavg, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTSC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UpDownGPRSTiming, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmEdge.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.frmDSRPoll.SuspendLayout()
		Me.frmCEBUS.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdURTS1High
		'
		Me.cmdURTS1High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURTS1High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURTS1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURTS1High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURTS1High.Location = New System.Drawing.Point(8, 227)
		Me.cmdURTS1High.Name = "cmdURTS1High"
		Me.cmdURTS1High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURTS1High.Size = New System.Drawing.Size(80, 20)
		Me.cmdURTS1High.TabIndex = 86
		Me.cmdURTS1High.Text = "URTS1 High"
		Me.cmdURTS1High.UseVisualStyleBackColor = False
		'
		'cmdURTS1Low
		'
		Me.cmdURTS1Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURTS1Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURTS1Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURTS1Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURTS1Low.Location = New System.Drawing.Point(88, 227)
		Me.cmdURTS1Low.Name = "cmdURTS1Low"
		Me.cmdURTS1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURTS1Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdURTS1Low.TabIndex = 85
		Me.cmdURTS1Low.Text = "URTS1 Low"
		Me.cmdURTS1Low.UseVisualStyleBackColor = False
		'
		'cmdAudioInLow
		'
		Me.cmdAudioInLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAudioInLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAudioInLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAudioInLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAudioInLow.Location = New System.Drawing.Point(88, 208)
		Me.cmdAudioInLow.Name = "cmdAudioInLow"
		Me.cmdAudioInLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAudioInLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdAudioInLow.TabIndex = 22
		Me.cmdAudioInLow.Text = "Audio In Low"
		Me.cmdAudioInLow.UseVisualStyleBackColor = False
		'
		'cmdINT5Low
		'
		Me.cmdINT5Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT5Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT5Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT5Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT5Low.Location = New System.Drawing.Point(88, 189)
		Me.cmdINT5Low.Name = "cmdINT5Low"
		Me.cmdINT5Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT5Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT5Low.TabIndex = 23
		Me.cmdINT5Low.Text = "INT 5 Low"
		Me.cmdINT5Low.UseVisualStyleBackColor = False
		'
		'cmdINT4Low
		'
		Me.cmdINT4Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT4Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT4Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT4Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT4Low.Location = New System.Drawing.Point(88, 170)
		Me.cmdINT4Low.Name = "cmdINT4Low"
		Me.cmdINT4Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT4Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT4Low.TabIndex = 24
		Me.cmdINT4Low.Text = "INT 4 Low"
		Me.cmdINT4Low.UseVisualStyleBackColor = False
		'
		'cmdUDSRLow
		'
		Me.cmdUDSRLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDSRLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDSRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDSRLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDSRLow.Location = New System.Drawing.Point(88, 151)
		Me.cmdUDSRLow.Name = "cmdUDSRLow"
		Me.cmdUDSRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDSRLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDSRLow.TabIndex = 25
		Me.cmdUDSRLow.Text = "UDSR Low"
		Me.cmdUDSRLow.UseVisualStyleBackColor = False
		'
		'cmdUDTRLow
		'
		Me.cmdUDTRLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDTRLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDTRLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDTRLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDTRLow.Location = New System.Drawing.Point(88, 132)
		Me.cmdUDTRLow.Name = "cmdUDTRLow"
		Me.cmdUDTRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDTRLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDTRLow.TabIndex = 26
		Me.cmdUDTRLow.Text = "UDTR Low"
		Me.cmdUDTRLow.UseVisualStyleBackColor = False
		'
		'cmdURILow
		'
		Me.cmdURILow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURILow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURILow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURILow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURILow.Location = New System.Drawing.Point(88, 113)
		Me.cmdURILow.Name = "cmdURILow"
		Me.cmdURILow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURILow.Size = New System.Drawing.Size(80, 20)
		Me.cmdURILow.TabIndex = 27
		Me.cmdURILow.Text = "URI Low"
		Me.cmdURILow.UseVisualStyleBackColor = False
		'
		'cmdUDCDLow
		'
		Me.cmdUDCDLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDCDLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDCDLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDCDLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDCDLow.Location = New System.Drawing.Point(88, 94)
		Me.cmdUDCDLow.Name = "cmdUDCDLow"
		Me.cmdUDCDLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDCDLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDCDLow.TabIndex = 28
		Me.cmdUDCDLow.Text = "UDCD Low"
		Me.cmdUDCDLow.UseVisualStyleBackColor = False
		'
		'cmdUCTSLow
		'
		Me.cmdUCTSLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUCTSLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUCTSLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUCTSLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUCTSLow.Location = New System.Drawing.Point(88, 75)
		Me.cmdUCTSLow.Name = "cmdUCTSLow"
		Me.cmdUCTSLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUCTSLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdUCTSLow.TabIndex = 29
		Me.cmdUCTSLow.Text = "UCTS Low"
		Me.cmdUCTSLow.UseVisualStyleBackColor = False
		'
		'cmdSWBPLow
		'
		Me.cmdSWBPLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSWBPLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSWBPLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSWBPLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSWBPLow.Location = New System.Drawing.Point(88, 56)
		Me.cmdSWBPLow.Name = "cmdSWBPLow"
		Me.cmdSWBPLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSWBPLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdSWBPLow.TabIndex = 30
		Me.cmdSWBPLow.Text = "SWB+ Low"
		Me.cmdSWBPLow.UseVisualStyleBackColor = False
		'
		'cmdAudioInHigh
		'
		Me.cmdAudioInHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAudioInHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAudioInHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAudioInHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAudioInHigh.Location = New System.Drawing.Point(8, 208)
		Me.cmdAudioInHigh.Name = "cmdAudioInHigh"
		Me.cmdAudioInHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAudioInHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdAudioInHigh.TabIndex = 31
		Me.cmdAudioInHigh.Text = "Audio In High"
		Me.cmdAudioInHigh.UseVisualStyleBackColor = False
		'
		'cmdINT5High
		'
		Me.cmdINT5High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT5High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT5High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT5High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT5High.Location = New System.Drawing.Point(8, 189)
		Me.cmdINT5High.Name = "cmdINT5High"
		Me.cmdINT5High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT5High.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT5High.TabIndex = 32
		Me.cmdINT5High.Text = "INT 5 High"
		Me.cmdINT5High.UseVisualStyleBackColor = False
		'
		'cmdINT4High
		'
		Me.cmdINT4High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT4High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT4High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT4High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT4High.Location = New System.Drawing.Point(8, 170)
		Me.cmdINT4High.Name = "cmdINT4High"
		Me.cmdINT4High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT4High.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT4High.TabIndex = 33
		Me.cmdINT4High.Text = "INT 4 High"
		Me.cmdINT4High.UseVisualStyleBackColor = False
		'
		'cmdUDSRHigh
		'
		Me.cmdUDSRHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDSRHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDSRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDSRHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDSRHigh.Location = New System.Drawing.Point(8, 151)
		Me.cmdUDSRHigh.Name = "cmdUDSRHigh"
		Me.cmdUDSRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDSRHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDSRHigh.TabIndex = 34
		Me.cmdUDSRHigh.Text = "UDSR High"
		Me.cmdUDSRHigh.UseVisualStyleBackColor = False
		'
		'cmdUDTRHigh
		'
		Me.cmdUDTRHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDTRHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDTRHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDTRHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDTRHigh.Location = New System.Drawing.Point(8, 132)
		Me.cmdUDTRHigh.Name = "cmdUDTRHigh"
		Me.cmdUDTRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDTRHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDTRHigh.TabIndex = 35
		Me.cmdUDTRHigh.Text = "UDTR High"
		Me.cmdUDTRHigh.UseVisualStyleBackColor = False
		'
		'cmdURIHigh
		'
		Me.cmdURIHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURIHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURIHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURIHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURIHigh.Location = New System.Drawing.Point(8, 113)
		Me.cmdURIHigh.Name = "cmdURIHigh"
		Me.cmdURIHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURIHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdURIHigh.TabIndex = 36
		Me.cmdURIHigh.Text = "URI High"
		Me.cmdURIHigh.UseVisualStyleBackColor = False
		'
		'cmdUDCDHigh
		'
		Me.cmdUDCDHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUDCDHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUDCDHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUDCDHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUDCDHigh.Location = New System.Drawing.Point(8, 94)
		Me.cmdUDCDHigh.Name = "cmdUDCDHigh"
		Me.cmdUDCDHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUDCDHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdUDCDHigh.TabIndex = 37
		Me.cmdUDCDHigh.Text = "UDCD High"
		Me.cmdUDCDHigh.UseVisualStyleBackColor = False
		'
		'cmdUCTSHigh
		'
		Me.cmdUCTSHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUCTSHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUCTSHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUCTSHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUCTSHigh.Location = New System.Drawing.Point(8, 75)
		Me.cmdUCTSHigh.Name = "cmdUCTSHigh"
		Me.cmdUCTSHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUCTSHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdUCTSHigh.TabIndex = 38
		Me.cmdUCTSHigh.Text = "UCTS High"
		Me.cmdUCTSHigh.UseVisualStyleBackColor = False
		'
		'cmdSWBPHigh
		'
		Me.cmdSWBPHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSWBPHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSWBPHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSWBPHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSWBPHigh.Location = New System.Drawing.Point(8, 56)
		Me.cmdSWBPHigh.Name = "cmdSWBPHigh"
		Me.cmdSWBPHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSWBPHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdSWBPHigh.TabIndex = 39
		Me.cmdSWBPHigh.Text = "SWB+ High"
		Me.cmdSWBPHigh.UseVisualStyleBackColor = False
		'
		'cmdSPICS7Low
		'
		Me.cmdSPICS7Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS7Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS7Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS7Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS7Low.Location = New System.Drawing.Point(88, 187)
		Me.cmdSPICS7Low.Name = "cmdSPICS7Low"
		Me.cmdSPICS7Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS7Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS7Low.TabIndex = 1
		Me.cmdSPICS7Low.Text = "SPICS 7 Low"
		Me.cmdSPICS7Low.UseVisualStyleBackColor = False
		'
		'cmdSPICS6Low
		'
		Me.cmdSPICS6Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS6Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS6Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS6Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS6Low.Location = New System.Drawing.Point(88, 168)
		Me.cmdSPICS6Low.Name = "cmdSPICS6Low"
		Me.cmdSPICS6Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS6Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS6Low.TabIndex = 3
		Me.cmdSPICS6Low.Text = "SPICS 6 Low"
		Me.cmdSPICS6Low.UseVisualStyleBackColor = False
		'
		'cmdINT3Low
		'
		Me.cmdINT3Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT3Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT3Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT3Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT3Low.Location = New System.Drawing.Point(88, 149)
		Me.cmdINT3Low.Name = "cmdINT3Low"
		Me.cmdINT3Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT3Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT3Low.TabIndex = 6
		Me.cmdINT3Low.Text = "INT 3 Low"
		Me.cmdINT3Low.UseVisualStyleBackColor = False
		'
		'cmdSPICS8Low
		'
		Me.cmdSPICS8Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS8Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS8Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS8Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS8Low.Location = New System.Drawing.Point(88, 130)
		Me.cmdSPICS8Low.Name = "cmdSPICS8Low"
		Me.cmdSPICS8Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS8Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS8Low.TabIndex = 14
		Me.cmdSPICS8Low.Text = "SPICS 8 Low"
		Me.cmdSPICS8Low.UseVisualStyleBackColor = False
		'
		'cmdVSIMENLow
		'
		Me.cmdVSIMENLow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdVSIMENLow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdVSIMENLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVSIMENLow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdVSIMENLow.Location = New System.Drawing.Point(88, 111)
		Me.cmdVSIMENLow.Name = "cmdVSIMENLow"
		Me.cmdVSIMENLow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdVSIMENLow.Size = New System.Drawing.Size(80, 20)
		Me.cmdVSIMENLow.TabIndex = 15
		Me.cmdVSIMENLow.Text = "VSIMEN1 Low "
		Me.cmdVSIMENLow.UseVisualStyleBackColor = False
		'
		'cmdSIMPD1Low
		'
		Me.cmdSIMPD1Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSIMPD1Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSIMPD1Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSIMPD1Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSIMPD1Low.Location = New System.Drawing.Point(88, 92)
		Me.cmdSIMPD1Low.Name = "cmdSIMPD1Low"
		Me.cmdSIMPD1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSIMPD1Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdSIMPD1Low.TabIndex = 16
		Me.cmdSIMPD1Low.Text = "SIM_PD1 Low"
		Me.cmdSIMPD1Low.UseVisualStyleBackColor = False
		'
		'cmdUCTS2Low
		'
		Me.cmdUCTS2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUCTS2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUCTS2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUCTS2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUCTS2Low.Location = New System.Drawing.Point(88, 73)
		Me.cmdUCTS2Low.Name = "cmdUCTS2Low"
		Me.cmdUCTS2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUCTS2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdUCTS2Low.TabIndex = 17
		Me.cmdUCTS2Low.Text = "UCTS2 Low"
		Me.cmdUCTS2Low.UseVisualStyleBackColor = False
		'
		'cmdURTS2Low
		'
		Me.cmdURTS2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURTS2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURTS2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURTS2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURTS2Low.Location = New System.Drawing.Point(88, 54)
		Me.cmdURTS2Low.Name = "cmdURTS2Low"
		Me.cmdURTS2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURTS2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdURTS2Low.TabIndex = 18
		Me.cmdURTS2Low.Text = "URTS2 Low"
		Me.cmdURTS2Low.UseVisualStyleBackColor = False
		'
		'cmdURXD2Low
		'
		Me.cmdURXD2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURXD2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURXD2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURXD2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURXD2Low.Location = New System.Drawing.Point(88, 35)
		Me.cmdURXD2Low.Name = "cmdURXD2Low"
		Me.cmdURXD2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURXD2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdURXD2Low.TabIndex = 19
		Me.cmdURXD2Low.Text = "URXD2 Low"
		Me.cmdURXD2Low.UseVisualStyleBackColor = False
		'
		'cmdSPICS7High
		'
		Me.cmdSPICS7High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS7High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS7High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS7High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS7High.Location = New System.Drawing.Point(8, 187)
		Me.cmdSPICS7High.Name = "cmdSPICS7High"
		Me.cmdSPICS7High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS7High.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS7High.TabIndex = 2
		Me.cmdSPICS7High.Text = "SPICS 7 High"
		Me.cmdSPICS7High.UseVisualStyleBackColor = False
		'
		'cmdSPICS6High
		'
		Me.cmdSPICS6High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS6High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS6High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS6High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS6High.Location = New System.Drawing.Point(8, 168)
		Me.cmdSPICS6High.Name = "cmdSPICS6High"
		Me.cmdSPICS6High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS6High.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS6High.TabIndex = 4
		Me.cmdSPICS6High.Text = "SPICS 6 High"
		Me.cmdSPICS6High.UseVisualStyleBackColor = False
		'
		'cmdINT3High
		'
		Me.cmdINT3High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdINT3High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdINT3High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdINT3High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdINT3High.Location = New System.Drawing.Point(8, 149)
		Me.cmdINT3High.Name = "cmdINT3High"
		Me.cmdINT3High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdINT3High.Size = New System.Drawing.Size(80, 20)
		Me.cmdINT3High.TabIndex = 5
		Me.cmdINT3High.Text = "INT 3 High"
		Me.cmdINT3High.UseVisualStyleBackColor = False
		'
		'cmdSPICS8High
		'
		Me.cmdSPICS8High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPICS8High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPICS8High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPICS8High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPICS8High.Location = New System.Drawing.Point(8, 130)
		Me.cmdSPICS8High.Name = "cmdSPICS8High"
		Me.cmdSPICS8High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPICS8High.Size = New System.Drawing.Size(80, 20)
		Me.cmdSPICS8High.TabIndex = 7
		Me.cmdSPICS8High.Text = "SPICS 8 High"
		Me.cmdSPICS8High.UseVisualStyleBackColor = False
		'
		'cmdVSIMENHigh
		'
		Me.cmdVSIMENHigh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdVSIMENHigh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdVSIMENHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVSIMENHigh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdVSIMENHigh.Location = New System.Drawing.Point(8, 111)
		Me.cmdVSIMENHigh.Name = "cmdVSIMENHigh"
		Me.cmdVSIMENHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdVSIMENHigh.Size = New System.Drawing.Size(80, 20)
		Me.cmdVSIMENHigh.TabIndex = 8
		Me.cmdVSIMENHigh.Text = "VSIMEN1 High "
		Me.cmdVSIMENHigh.UseVisualStyleBackColor = False
		'
		'cmdSIMPD1High
		'
		Me.cmdSIMPD1High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSIMPD1High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSIMPD1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSIMPD1High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSIMPD1High.Location = New System.Drawing.Point(8, 92)
		Me.cmdSIMPD1High.Name = "cmdSIMPD1High"
		Me.cmdSIMPD1High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSIMPD1High.Size = New System.Drawing.Size(80, 20)
		Me.cmdSIMPD1High.TabIndex = 9
		Me.cmdSIMPD1High.Text = "SIM_PD1 High "
		Me.cmdSIMPD1High.UseVisualStyleBackColor = False
		'
		'cmdUCTS2High
		'
		Me.cmdUCTS2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUCTS2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUCTS2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUCTS2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUCTS2High.Location = New System.Drawing.Point(8, 73)
		Me.cmdUCTS2High.Name = "cmdUCTS2High"
		Me.cmdUCTS2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUCTS2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdUCTS2High.TabIndex = 10
		Me.cmdUCTS2High.Text = "UCTS2 High"
		Me.cmdUCTS2High.UseVisualStyleBackColor = False
		'
		'cmdURTS2High
		'
		Me.cmdURTS2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURTS2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURTS2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURTS2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURTS2High.Location = New System.Drawing.Point(8, 54)
		Me.cmdURTS2High.Name = "cmdURTS2High"
		Me.cmdURTS2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURTS2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdURTS2High.TabIndex = 11
		Me.cmdURTS2High.Text = "URTS2 High"
		Me.cmdURTS2High.UseVisualStyleBackColor = False
		'
		'cmdURXD2High
		'
		Me.cmdURXD2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdURXD2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdURXD2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdURXD2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdURXD2High.Location = New System.Drawing.Point(8, 35)
		Me.cmdURXD2High.Name = "cmdURXD2High"
		Me.cmdURXD2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdURXD2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdURXD2High.TabIndex = 12
		Me.cmdURXD2High.Text = "URXD2 High"
		Me.cmdURXD2High.UseVisualStyleBackColor = False
		'
		'cmdUTXD2Low
		'
		Me.cmdUTXD2Low.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUTXD2Low.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUTXD2Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUTXD2Low.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUTXD2Low.Location = New System.Drawing.Point(88, 16)
		Me.cmdUTXD2Low.Name = "cmdUTXD2Low"
		Me.cmdUTXD2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUTXD2Low.Size = New System.Drawing.Size(80, 20)
		Me.cmdUTXD2Low.TabIndex = 20
		Me.cmdUTXD2Low.Text = "UTXD2 Low"
		Me.cmdUTXD2Low.UseVisualStyleBackColor = False
		'
		'cmdUTXD2High
		'
		Me.cmdUTXD2High.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUTXD2High.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUTXD2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUTXD2High.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUTXD2High.Location = New System.Drawing.Point(8, 16)
		Me.cmdUTXD2High.Name = "cmdUTXD2High"
		Me.cmdUTXD2High.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUTXD2High.Size = New System.Drawing.Size(80, 20)
		Me.cmdUTXD2High.TabIndex = 13
		Me.cmdUTXD2High.Text = "UTXD2 High"
		Me.cmdUTXD2High.UseVisualStyleBackColor = False
		'
		'frmGPRSLPB
		'
		Me.frmGPRSLPB.BackColor = System.Drawing.SystemColors.Control
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN7)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN7)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN6)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN6)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN5)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN5)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN4)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN4)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN3)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN3)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN2)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN2)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN1)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN1)
		Me.frmGPRSLPB.Controls.Add(Me.updnCSTN0)
		Me.frmGPRSLPB.Controls.Add(Me.lblCSTN0)
		Me.frmGPRSLPB.Controls.Add(Me.lblCodingSchemeList)
		Me.frmGPRSLPB.Controls.Add(Me.GroupBox1)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN7)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN6)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN5)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN4)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN3)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN2)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN1)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTN0)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTavg)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSAlpha)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTSC)
		Me.frmGPRSLPB.Controls.Add(Me.UpDownGPRSTiming)
		Me.frmGPRSLPB.Controls.Add(Me.txtGPRSChannel)
		Me.frmGPRSLPB.Controls.Add(Me.ComboGPRSCodingScheme)
		Me.frmGPRSLPB.Controls.Add(Me.txtGPRSDownlink)
		Me.frmGPRSLPB.Controls.Add(Me.txtGPRSUplink)
		Me.frmGPRSLPB.Controls.Add(Me.ComboGPRSChanMeas)
		Me.frmGPRSLPB.Controls.Add(Me.cmdGPRSExecute)
		Me.frmGPRSLPB.Controls.Add(Me.frmEdge)
		Me.frmGPRSLPB.Controls.Add(Me.Frame2)
		Me.frmGPRSLPB.Controls.Add(Me.txtGPRSAccessType)
		Me.frmGPRSLPB.Controls.Add(Me.txtGPRSUplinkType)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSChannel)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTSC)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTiming)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSDownlink)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSUplink)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSAlpha)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTavg)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN0)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN1)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN2)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN3)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN4)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN5)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN6)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSTN7)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSAccType)
		Me.frmGPRSLPB.Controls.Add(Me.lblGPRSUl)
		Me.frmGPRSLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGPRSLPB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGPRSLPB.Location = New System.Drawing.Point(656, 0)
		Me.frmGPRSLPB.Name = "frmGPRSLPB"
		Me.frmGPRSLPB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGPRSLPB.Size = New System.Drawing.Size(249, 528)
		Me.frmGPRSLPB.TabIndex = 87
		Me.frmGPRSLPB.TabStop = False
		Me.frmGPRSLPB.Text = "GPRS_LPB"
		'
		'updnCSTN7
		'
		Me.updnCSTN7.Enabled = False
		Me.updnCSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN7.Location = New System.Drawing.Point(200, 504)
		Me.updnCSTN7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN7.Name = "updnCSTN7"
		Me.updnCSTN7.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN7.TabIndex = 173
		Me.updnCSTN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN7
		'
		Me.lblCSTN7.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN7.Enabled = False
		Me.lblCSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN7.Location = New System.Drawing.Point(128, 504)
		Me.lblCSTN7.Name = "lblCSTN7"
		Me.lblCSTN7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN7.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN7.TabIndex = 172
		Me.lblCSTN7.Text = "CS TN7:"
		Me.lblCSTN7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN6
		'
		Me.updnCSTN6.Enabled = False
		Me.updnCSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN6.Location = New System.Drawing.Point(200, 480)
		Me.updnCSTN6.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN6.Name = "updnCSTN6"
		Me.updnCSTN6.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN6.TabIndex = 171
		Me.updnCSTN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN6
		'
		Me.lblCSTN6.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN6.Enabled = False
		Me.lblCSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN6.Location = New System.Drawing.Point(128, 480)
		Me.lblCSTN6.Name = "lblCSTN6"
		Me.lblCSTN6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN6.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN6.TabIndex = 170
		Me.lblCSTN6.Text = "CS TN6:"
		Me.lblCSTN6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN5
		'
		Me.updnCSTN5.Enabled = False
		Me.updnCSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN5.Location = New System.Drawing.Point(200, 456)
		Me.updnCSTN5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN5.Name = "updnCSTN5"
		Me.updnCSTN5.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN5.TabIndex = 169
		Me.updnCSTN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN5
		'
		Me.lblCSTN5.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN5.Enabled = False
		Me.lblCSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN5.Location = New System.Drawing.Point(128, 456)
		Me.lblCSTN5.Name = "lblCSTN5"
		Me.lblCSTN5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN5.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN5.TabIndex = 168
		Me.lblCSTN5.Text = "CS TN5:"
		Me.lblCSTN5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN4
		'
		Me.updnCSTN4.Enabled = False
		Me.updnCSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN4.Location = New System.Drawing.Point(200, 432)
		Me.updnCSTN4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN4.Name = "updnCSTN4"
		Me.updnCSTN4.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN4.TabIndex = 167
		Me.updnCSTN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN4
		'
		Me.lblCSTN4.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN4.Enabled = False
		Me.lblCSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN4.Location = New System.Drawing.Point(128, 432)
		Me.lblCSTN4.Name = "lblCSTN4"
		Me.lblCSTN4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN4.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN4.TabIndex = 166
		Me.lblCSTN4.Text = "CS TN4:"
		Me.lblCSTN4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN3
		'
		Me.updnCSTN3.Enabled = False
		Me.updnCSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN3.Location = New System.Drawing.Point(88, 504)
		Me.updnCSTN3.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN3.Name = "updnCSTN3"
		Me.updnCSTN3.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN3.TabIndex = 165
		Me.updnCSTN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN3
		'
		Me.lblCSTN3.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN3.Enabled = False
		Me.lblCSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN3.Location = New System.Drawing.Point(16, 504)
		Me.lblCSTN3.Name = "lblCSTN3"
		Me.lblCSTN3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN3.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN3.TabIndex = 164
		Me.lblCSTN3.Text = "CS TN3:"
		Me.lblCSTN3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN2
		'
		Me.updnCSTN2.Enabled = False
		Me.updnCSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN2.Location = New System.Drawing.Point(88, 480)
		Me.updnCSTN2.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN2.Name = "updnCSTN2"
		Me.updnCSTN2.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN2.TabIndex = 163
		Me.updnCSTN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN2
		'
		Me.lblCSTN2.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN2.Enabled = False
		Me.lblCSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN2.Location = New System.Drawing.Point(16, 480)
		Me.lblCSTN2.Name = "lblCSTN2"
		Me.lblCSTN2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN2.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN2.TabIndex = 162
		Me.lblCSTN2.Text = "CS TN2:"
		Me.lblCSTN2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN1
		'
		Me.updnCSTN1.Enabled = False
		Me.updnCSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN1.Location = New System.Drawing.Point(88, 456)
		Me.updnCSTN1.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN1.Name = "updnCSTN1"
		Me.updnCSTN1.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN1.TabIndex = 161
		Me.updnCSTN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN1
		'
		Me.lblCSTN1.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN1.Enabled = False
		Me.lblCSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN1.Location = New System.Drawing.Point(16, 456)
		Me.lblCSTN1.Name = "lblCSTN1"
		Me.lblCSTN1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN1.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN1.TabIndex = 160
		Me.lblCSTN1.Text = "CS TN1:"
		Me.lblCSTN1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'updnCSTN0
		'
		Me.updnCSTN0.Enabled = False
		Me.updnCSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.updnCSTN0.Location = New System.Drawing.Point(88, 432)
		Me.updnCSTN0.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.updnCSTN0.Name = "updnCSTN0"
		Me.updnCSTN0.Size = New System.Drawing.Size(40, 20)
		Me.updnCSTN0.TabIndex = 159
		Me.updnCSTN0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblCSTN0
		'
		Me.lblCSTN0.BackColor = System.Drawing.SystemColors.Control
		Me.lblCSTN0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCSTN0.Enabled = False
		Me.lblCSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCSTN0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCSTN0.Location = New System.Drawing.Point(16, 432)
		Me.lblCSTN0.Name = "lblCSTN0"
		Me.lblCSTN0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCSTN0.Size = New System.Drawing.Size(64, 17)
		Me.lblCSTN0.TabIndex = 158
		Me.lblCSTN0.Text = "CS TN0:"
		Me.lblCSTN0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodingSchemeList
		'
		Me.lblCodingSchemeList.Enabled = False
		Me.lblCodingSchemeList.Location = New System.Drawing.Point(32, 416)
		Me.lblCodingSchemeList.Name = "lblCodingSchemeList"
		Me.lblCodingSchemeList.Size = New System.Drawing.Size(96, 16)
		Me.lblCodingSchemeList.TabIndex = 157
		Me.lblCodingSchemeList.Text = "Coding Scheme List"
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.optGPRSUplinkMultislot)
		Me.GroupBox1.Controls.Add(Me.optGPRSNoUplinkMultislot)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(8, 360)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(133, 45)
		Me.GroupBox1.TabIndex = 156
		Me.GroupBox1.TabStop = False
		'
		'optGPRSUplinkMultislot
		'
		Me.optGPRSUplinkMultislot.BackColor = System.Drawing.SystemColors.Control
		Me.optGPRSUplinkMultislot.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPRSUplinkMultislot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPRSUplinkMultislot.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPRSUplinkMultislot.Location = New System.Drawing.Point(8, 24)
		Me.optGPRSUplinkMultislot.Name = "optGPRSUplinkMultislot"
		Me.optGPRSUplinkMultislot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPRSUplinkMultislot.Size = New System.Drawing.Size(104, 17)
		Me.optGPRSUplinkMultislot.TabIndex = 92
		Me.optGPRSUplinkMultislot.TabStop = True
		Me.optGPRSUplinkMultislot.Text = "Uplink Multislot"
		Me.optGPRSUplinkMultislot.UseVisualStyleBackColor = False
		'
		'optGPRSNoUplinkMultislot
		'
		Me.optGPRSNoUplinkMultislot.BackColor = System.Drawing.SystemColors.Control
		Me.optGPRSNoUplinkMultislot.Checked = True
		Me.optGPRSNoUplinkMultislot.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPRSNoUplinkMultislot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPRSNoUplinkMultislot.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPRSNoUplinkMultislot.Location = New System.Drawing.Point(8, 8)
		Me.optGPRSNoUplinkMultislot.Name = "optGPRSNoUplinkMultislot"
		Me.optGPRSNoUplinkMultislot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPRSNoUplinkMultislot.Size = New System.Drawing.Size(119, 17)
		Me.optGPRSNoUplinkMultislot.TabIndex = 91
		Me.optGPRSNoUplinkMultislot.TabStop = True
		Me.optGPRSNoUplinkMultislot.Text = "No Uplink Multislot"
		Me.optGPRSNoUplinkMultislot.UseVisualStyleBackColor = False
		'
		'UpDownGPRSTN7
		'
		Me.UpDownGPRSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN7.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN7.Location = New System.Drawing.Point(192, 280)
		Me.UpDownGPRSTN7.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN7.Name = "UpDownGPRSTN7"
		Me.UpDownGPRSTN7.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN7.TabIndex = 155
		Me.UpDownGPRSTN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN6
		'
		Me.UpDownGPRSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN6.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN6.Location = New System.Drawing.Point(192, 256)
		Me.UpDownGPRSTN6.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN6.Name = "UpDownGPRSTN6"
		Me.UpDownGPRSTN6.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN6.TabIndex = 154
		Me.UpDownGPRSTN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN5
		'
		Me.UpDownGPRSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN5.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN5.Location = New System.Drawing.Point(192, 232)
		Me.UpDownGPRSTN5.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN5.Name = "UpDownGPRSTN5"
		Me.UpDownGPRSTN5.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN5.TabIndex = 153
		Me.UpDownGPRSTN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN4
		'
		Me.UpDownGPRSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN4.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN4.Location = New System.Drawing.Point(192, 208)
		Me.UpDownGPRSTN4.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN4.Name = "UpDownGPRSTN4"
		Me.UpDownGPRSTN4.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN4.TabIndex = 152
		Me.UpDownGPRSTN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN3
		'
		Me.UpDownGPRSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN3.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN3.Location = New System.Drawing.Point(192, 184)
		Me.UpDownGPRSTN3.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN3.Name = "UpDownGPRSTN3"
		Me.UpDownGPRSTN3.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN3.TabIndex = 151
		Me.UpDownGPRSTN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN2
		'
		Me.UpDownGPRSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN2.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN2.Location = New System.Drawing.Point(192, 160)
		Me.UpDownGPRSTN2.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN2.Name = "UpDownGPRSTN2"
		Me.UpDownGPRSTN2.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN2.TabIndex = 150
		Me.UpDownGPRSTN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN1
		'
		Me.UpDownGPRSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN1.Location = New System.Drawing.Point(192, 136)
		Me.UpDownGPRSTN1.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN1.Name = "UpDownGPRSTN1"
		Me.UpDownGPRSTN1.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN1.TabIndex = 149
		Me.UpDownGPRSTN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTN0
		'
		Me.UpDownGPRSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTN0.Increment = New Decimal(New Integer() {2, 0, 0, 0})
		Me.UpDownGPRSTN0.Location = New System.Drawing.Point(192, 112)
		Me.UpDownGPRSTN0.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
		Me.UpDownGPRSTN0.Name = "UpDownGPRSTN0"
		Me.UpDownGPRSTN0.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTN0.TabIndex = 148
		Me.UpDownGPRSTN0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTavg
		'
		Me.UpDownGPRSTavg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTavg.Location = New System.Drawing.Point(64, 184)
		Me.UpDownGPRSTavg.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
		Me.UpDownGPRSTavg.Name = "UpDownGPRSTavg"
		Me.UpDownGPRSTavg.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTavg.TabIndex = 147
		Me.UpDownGPRSTavg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSAlpha
		'
		Me.UpDownGPRSAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSAlpha.Location = New System.Drawing.Point(64, 160)
		Me.UpDownGPRSAlpha.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.UpDownGPRSAlpha.Name = "UpDownGPRSAlpha"
		Me.UpDownGPRSAlpha.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSAlpha.TabIndex = 146
		Me.UpDownGPRSAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTSC
		'
		Me.UpDownGPRSTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTSC.Location = New System.Drawing.Point(56, 35)
		Me.UpDownGPRSTSC.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.UpDownGPRSTSC.Name = "UpDownGPRSTSC"
		Me.UpDownGPRSTSC.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTSC.TabIndex = 144
		Me.UpDownGPRSTSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'UpDownGPRSTiming
		'
		Me.UpDownGPRSTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UpDownGPRSTiming.Location = New System.Drawing.Point(195, 10)
		Me.UpDownGPRSTiming.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
		Me.UpDownGPRSTiming.Name = "UpDownGPRSTiming"
		Me.UpDownGPRSTiming.Size = New System.Drawing.Size(48, 20)
		Me.UpDownGPRSTiming.TabIndex = 143
		Me.UpDownGPRSTiming.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGPRSChannel
		'
		Me.txtGPRSChannel.AcceptsReturn = True
		Me.txtGPRSChannel.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPRSChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPRSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPRSChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRSChannel.Location = New System.Drawing.Point(64, 14)
		Me.txtGPRSChannel.MaxLength = 0
		Me.txtGPRSChannel.Name = "txtGPRSChannel"
		Me.txtGPRSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRSChannel.Size = New System.Drawing.Size(41, 20)
		Me.txtGPRSChannel.TabIndex = 113
		Me.txtGPRSChannel.Text = "0"
		Me.txtGPRSChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ComboGPRSCodingScheme
		'
		Me.ComboGPRSCodingScheme.BackColor = System.Drawing.SystemColors.Window
		Me.ComboGPRSCodingScheme.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboGPRSCodingScheme.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboGPRSCodingScheme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboGPRSCodingScheme.Items.AddRange(New Object() {"00 - CS-1 / MCS-1", "01 - CS-2 / MCS-2", "02 - CS-3 / MCS-3", "03 - CS-4 / MCS-4", "04 - MCS-5", "05 - MCS-6", "06 - MCS-7", "07 - MCS-8", "08 - MCS-9"})
		Me.ComboGPRSCodingScheme.Location = New System.Drawing.Point(118, 36)
		Me.ComboGPRSCodingScheme.Name = "ComboGPRSCodingScheme"
		Me.ComboGPRSCodingScheme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboGPRSCodingScheme.Size = New System.Drawing.Size(124, 21)
		Me.ComboGPRSCodingScheme.TabIndex = 110
		Me.ComboGPRSCodingScheme.Text = "Coding Scheme"
		'
		'txtGPRSDownlink
		'
		Me.txtGPRSDownlink.AcceptsReturn = True
		Me.txtGPRSDownlink.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPRSDownlink.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPRSDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPRSDownlink.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRSDownlink.Location = New System.Drawing.Point(167, 61)
		Me.txtGPRSDownlink.MaxLength = 8
		Me.txtGPRSDownlink.Name = "txtGPRSDownlink"
		Me.txtGPRSDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRSDownlink.Size = New System.Drawing.Size(62, 18)
		Me.txtGPRSDownlink.TabIndex = 109
		Me.txtGPRSDownlink.Text = "00000000"
		Me.txtGPRSDownlink.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGPRSUplink
		'
		Me.txtGPRSUplink.AcceptsReturn = True
		Me.txtGPRSUplink.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPRSUplink.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPRSUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPRSUplink.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRSUplink.Location = New System.Drawing.Point(167, 85)
		Me.txtGPRSUplink.MaxLength = 8
		Me.txtGPRSUplink.Name = "txtGPRSUplink"
		Me.txtGPRSUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRSUplink.Size = New System.Drawing.Size(62, 18)
		Me.txtGPRSUplink.TabIndex = 108
		Me.txtGPRSUplink.Text = "00000000"
		Me.txtGPRSUplink.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ComboGPRSChanMeas
		'
		Me.ComboGPRSChanMeas.BackColor = System.Drawing.SystemColors.Window
		Me.ComboGPRSChanMeas.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboGPRSChanMeas.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboGPRSChanMeas.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboGPRSChanMeas.Items.AddRange(New Object() {"00 - BCCH", "01 - PDCH"})
		Me.ComboGPRSChanMeas.Location = New System.Drawing.Point(8, 208)
		Me.ComboGPRSChanMeas.Name = "ComboGPRSChanMeas"
		Me.ComboGPRSChanMeas.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboGPRSChanMeas.Size = New System.Drawing.Size(105, 21)
		Me.ComboGPRSChanMeas.TabIndex = 105
		Me.ComboGPRSChanMeas.Text = "Channel Meas"
		'
		'cmdGPRSExecute
		'
		Me.cmdGPRSExecute.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGPRSExecute.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGPRSExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGPRSExecute.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGPRSExecute.Location = New System.Drawing.Point(16, 240)
		Me.cmdGPRSExecute.Name = "cmdGPRSExecute"
		Me.cmdGPRSExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGPRSExecute.Size = New System.Drawing.Size(73, 33)
		Me.cmdGPRSExecute.TabIndex = 96
		Me.cmdGPRSExecute.Text = "Execute"
		Me.cmdGPRSExecute.UseVisualStyleBackColor = False
		'
		'frmEdge
		'
		Me.frmEdge.BackColor = System.Drawing.SystemColors.Control
		Me.frmEdge.Controls.Add(Me.optGPRS)
		Me.frmEdge.Controls.Add(Me.optEGPRS)
		Me.frmEdge.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmEdge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmEdge.Location = New System.Drawing.Point(16, 102)
		Me.frmEdge.Name = "frmEdge"
		Me.frmEdge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmEdge.Size = New System.Drawing.Size(73, 45)
		Me.frmEdge.TabIndex = 93
		Me.frmEdge.TabStop = False
		'
		'optGPRS
		'
		Me.optGPRS.BackColor = System.Drawing.SystemColors.Control
		Me.optGPRS.Checked = True
		Me.optGPRS.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPRS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPRS.Location = New System.Drawing.Point(8, 8)
		Me.optGPRS.Name = "optGPRS"
		Me.optGPRS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPRS.Size = New System.Drawing.Size(57, 17)
		Me.optGPRS.TabIndex = 95
		Me.optGPRS.TabStop = True
		Me.optGPRS.Text = "GPRS"
		Me.optGPRS.UseVisualStyleBackColor = False
		'
		'optEGPRS
		'
		Me.optEGPRS.BackColor = System.Drawing.SystemColors.Control
		Me.optEGPRS.Cursor = System.Windows.Forms.Cursors.Default
		Me.optEGPRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optEGPRS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optEGPRS.Location = New System.Drawing.Point(8, 24)
		Me.optEGPRS.Name = "optEGPRS"
		Me.optEGPRS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optEGPRS.Size = New System.Drawing.Size(57, 17)
		Me.optEGPRS.TabIndex = 94
		Me.optEGPRS.TabStop = True
		Me.optEGPRS.Text = "EGPRS"
		Me.optEGPRS.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.optGPRSUplnkAcc)
		Me.Frame2.Controls.Add(Me.optGPRSNone)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(4, 288)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(105, 45)
		Me.Frame2.TabIndex = 90
		Me.Frame2.TabStop = False
		'
		'optGPRSUplnkAcc
		'
		Me.optGPRSUplnkAcc.BackColor = System.Drawing.SystemColors.Control
		Me.optGPRSUplnkAcc.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPRSUplnkAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPRSUplnkAcc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPRSUplnkAcc.Location = New System.Drawing.Point(8, 24)
		Me.optGPRSUplnkAcc.Name = "optGPRSUplnkAcc"
		Me.optGPRSUplnkAcc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPRSUplnkAcc.Size = New System.Drawing.Size(89, 17)
		Me.optGPRSUplnkAcc.TabIndex = 92
		Me.optGPRSUplnkAcc.TabStop = True
		Me.optGPRSUplnkAcc.Text = "Uplink/Acc "
		Me.optGPRSUplnkAcc.UseVisualStyleBackColor = False
		'
		'optGPRSNone
		'
		Me.optGPRSNone.BackColor = System.Drawing.SystemColors.Control
		Me.optGPRSNone.Checked = True
		Me.optGPRSNone.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGPRSNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGPRSNone.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGPRSNone.Location = New System.Drawing.Point(8, 8)
		Me.optGPRSNone.Name = "optGPRSNone"
		Me.optGPRSNone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGPRSNone.Size = New System.Drawing.Size(89, 17)
		Me.optGPRSNone.TabIndex = 91
		Me.optGPRSNone.TabStop = True
		Me.optGPRSNone.Text = "No Uplink/Acc"
		Me.optGPRSNone.UseVisualStyleBackColor = False
		'
		'txtGPRSAccessType
		'
		Me.txtGPRSAccessType.AcceptsReturn = True
		Me.txtGPRSAccessType.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPRSAccessType.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPRSAccessType.Enabled = False
		Me.txtGPRSAccessType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPRSAccessType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRSAccessType.Location = New System.Drawing.Point(178, 328)
		Me.txtGPRSAccessType.MaxLength = 8
		Me.txtGPRSAccessType.Name = "txtGPRSAccessType"
		Me.txtGPRSAccessType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRSAccessType.Size = New System.Drawing.Size(62, 20)
		Me.txtGPRSAccessType.TabIndex = 89
		Me.txtGPRSAccessType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGPRSUplinkType
		'
		Me.txtGPRSUplinkType.AcceptsReturn = True
		Me.txtGPRSUplinkType.BackColor = System.Drawing.SystemColors.Window
		Me.txtGPRSUplinkType.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGPRSUplinkType.Enabled = False
		Me.txtGPRSUplinkType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGPRSUplinkType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRSUplinkType.Location = New System.Drawing.Point(178, 304)
		Me.txtGPRSUplinkType.MaxLength = 8
		Me.txtGPRSUplinkType.Name = "txtGPRSUplinkType"
		Me.txtGPRSUplinkType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRSUplinkType.Size = New System.Drawing.Size(62, 20)
		Me.txtGPRSUplinkType.TabIndex = 88
		Me.txtGPRSUplinkType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblGPRSChannel
		'
		Me.lblGPRSChannel.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSChannel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSChannel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSChannel.Location = New System.Drawing.Point(8, 16)
		Me.lblGPRSChannel.Name = "lblGPRSChannel"
		Me.lblGPRSChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSChannel.Size = New System.Drawing.Size(49, 17)
		Me.lblGPRSChannel.TabIndex = 142
		Me.lblGPRSChannel.Text = "Channel:"
		Me.lblGPRSChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTSC
		'
		Me.lblGPRSTSC.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTSC.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTSC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTSC.Location = New System.Drawing.Point(29, 39)
		Me.lblGPRSTSC.Name = "lblGPRSTSC"
		Me.lblGPRSTSC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTSC.Size = New System.Drawing.Size(27, 17)
		Me.lblGPRSTSC.TabIndex = 141
		Me.lblGPRSTSC.Text = "TSC:"
		Me.lblGPRSTSC.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTiming
		'
		Me.lblGPRSTiming.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTiming.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTiming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTiming.Location = New System.Drawing.Point(107, 16)
		Me.lblGPRSTiming.Name = "lblGPRSTiming"
		Me.lblGPRSTiming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTiming.Size = New System.Drawing.Size(87, 17)
		Me.lblGPRSTiming.TabIndex = 140
		Me.lblGPRSTiming.Text = "Timing Advance:"
		Me.lblGPRSTiming.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSDownlink
		'
		Me.lblGPRSDownlink.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSDownlink.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSDownlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSDownlink.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSDownlink.Location = New System.Drawing.Point(5, 64)
		Me.lblGPRSDownlink.Name = "lblGPRSDownlink"
		Me.lblGPRSDownlink.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSDownlink.Size = New System.Drawing.Size(153, 17)
		Me.lblGPRSDownlink.TabIndex = 139
		Me.lblGPRSDownlink.Text = "Downlink Timeslot Assignment:"
		Me.lblGPRSDownlink.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSUplink
		'
		Me.lblGPRSUplink.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSUplink.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSUplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSUplink.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSUplink.Location = New System.Drawing.Point(5, 88)
		Me.lblGPRSUplink.Name = "lblGPRSUplink"
		Me.lblGPRSUplink.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSUplink.Size = New System.Drawing.Size(153, 17)
		Me.lblGPRSUplink.TabIndex = 138
		Me.lblGPRSUplink.Text = "Uplink Timeslot Assignment:"
		Me.lblGPRSUplink.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSAlpha
		'
		Me.lblGPRSAlpha.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSAlpha.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSAlpha.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSAlpha.Location = New System.Drawing.Point(13, 163)
		Me.lblGPRSAlpha.Name = "lblGPRSAlpha"
		Me.lblGPRSAlpha.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSAlpha.Size = New System.Drawing.Size(47, 17)
		Me.lblGPRSAlpha.TabIndex = 137
		Me.lblGPRSAlpha.Text = "Alpha:"
		Me.lblGPRSAlpha.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTavg
		'
		Me.lblGPRSTavg.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTavg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTavg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTavg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTavg.Location = New System.Drawing.Point(13, 187)
		Me.lblGPRSTavg.Name = "lblGPRSTavg"
		Me.lblGPRSTavg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTavg.Size = New System.Drawing.Size(47, 17)
		Me.lblGPRSTavg.TabIndex = 136
		Me.lblGPRSTavg.Text = "T avg_t:"
		Me.lblGPRSTavg.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN0
		'
		Me.lblGPRSTN0.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN0.Location = New System.Drawing.Point(119, 115)
		Me.lblGPRSTN0.Name = "lblGPRSTN0"
		Me.lblGPRSTN0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN0.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN0.TabIndex = 135
		Me.lblGPRSTN0.Text = "Gamma TN0:"
		Me.lblGPRSTN0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN1
		'
		Me.lblGPRSTN1.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN1.Location = New System.Drawing.Point(119, 139)
		Me.lblGPRSTN1.Name = "lblGPRSTN1"
		Me.lblGPRSTN1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN1.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN1.TabIndex = 134
		Me.lblGPRSTN1.Text = "Gamma TN1:"
		Me.lblGPRSTN1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN2
		'
		Me.lblGPRSTN2.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN2.Location = New System.Drawing.Point(119, 163)
		Me.lblGPRSTN2.Name = "lblGPRSTN2"
		Me.lblGPRSTN2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN2.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN2.TabIndex = 133
		Me.lblGPRSTN2.Text = "Gamma TN2:"
		Me.lblGPRSTN2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN3
		'
		Me.lblGPRSTN3.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN3.Location = New System.Drawing.Point(119, 187)
		Me.lblGPRSTN3.Name = "lblGPRSTN3"
		Me.lblGPRSTN3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN3.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN3.TabIndex = 132
		Me.lblGPRSTN3.Text = "Gamma TN3:"
		Me.lblGPRSTN3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN4
		'
		Me.lblGPRSTN4.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN4.Location = New System.Drawing.Point(119, 211)
		Me.lblGPRSTN4.Name = "lblGPRSTN4"
		Me.lblGPRSTN4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN4.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN4.TabIndex = 131
		Me.lblGPRSTN4.Text = "Gamma TN4:"
		Me.lblGPRSTN4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN5
		'
		Me.lblGPRSTN5.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN5.Location = New System.Drawing.Point(119, 235)
		Me.lblGPRSTN5.Name = "lblGPRSTN5"
		Me.lblGPRSTN5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN5.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN5.TabIndex = 130
		Me.lblGPRSTN5.Text = "Gamma TN5:"
		Me.lblGPRSTN5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN6
		'
		Me.lblGPRSTN6.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN6.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN6.Location = New System.Drawing.Point(119, 259)
		Me.lblGPRSTN6.Name = "lblGPRSTN6"
		Me.lblGPRSTN6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN6.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN6.TabIndex = 129
		Me.lblGPRSTN6.Text = "Gamma TN6:"
		Me.lblGPRSTN6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSTN7
		'
		Me.lblGPRSTN7.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSTN7.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSTN7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSTN7.Location = New System.Drawing.Point(120, 283)
		Me.lblGPRSTN7.Name = "lblGPRSTN7"
		Me.lblGPRSTN7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSTN7.Size = New System.Drawing.Size(64, 17)
		Me.lblGPRSTN7.TabIndex = 128
		Me.lblGPRSTN7.Text = "Gamma TN7:"
		Me.lblGPRSTN7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSAccType
		'
		Me.lblGPRSAccType.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSAccType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSAccType.Enabled = False
		Me.lblGPRSAccType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSAccType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSAccType.Location = New System.Drawing.Point(112, 331)
		Me.lblGPRSAccType.Name = "lblGPRSAccType"
		Me.lblGPRSAccType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSAccType.Size = New System.Drawing.Size(65, 17)
		Me.lblGPRSAccType.TabIndex = 127
		Me.lblGPRSAccType.Text = "Access Type:"
		Me.lblGPRSAccType.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGPRSUl
		'
		Me.lblGPRSUl.BackColor = System.Drawing.SystemColors.Control
		Me.lblGPRSUl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGPRSUl.Enabled = False
		Me.lblGPRSUl.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGPRSUl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGPRSUl.Location = New System.Drawing.Point(112, 307)
		Me.lblGPRSUl.Name = "lblGPRSUl"
		Me.lblGPRSUl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGPRSUl.Size = New System.Drawing.Size(65, 17)
		Me.lblGPRSUl.TabIndex = 126
		Me.lblGPRSUl.Text = "Uplink Type:"
		Me.lblGPRSUl.TextAlign = System.Drawing.ContentAlignment.TopRight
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
		Me.frmDSRPoll.Location = New System.Drawing.Point(360, 0)
		Me.frmDSRPoll.Name = "frmDSRPoll"
		Me.frmDSRPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmDSRPoll.Size = New System.Drawing.Size(224, 48)
		Me.frmDSRPoll.TabIndex = 40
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
		Me.cmdDSRStart.TabIndex = 43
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
		Me.cmdDSRStop.TabIndex = 42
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
		Me.txtDSRState.Location = New System.Drawing.Point(192, 16)
		Me.txtDSRState.MaxLength = 0
		Me.txtDSRState.Name = "txtDSRState"
		Me.txtDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDSRState.Size = New System.Drawing.Size(25, 20)
		Me.txtDSRState.TabIndex = 41
		'
		'lblDSRState
		'
		Me.lblDSRState.BackColor = System.Drawing.SystemColors.Control
		Me.lblDSRState.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSRState.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDSRState.Location = New System.Drawing.Point(128, 16)
		Me.lblDSRState.Name = "lblDSRState"
		Me.lblDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDSRState.Size = New System.Drawing.Size(57, 17)
		Me.lblDSRState.TabIndex = 44
		Me.lblDSRState.Text = "DSR State:"
		Me.lblDSRState.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmCEBUS
		'
		Me.frmCEBUS.BackColor = System.Drawing.SystemColors.Control
		Me.frmCEBUS.Controls.Add(Me.cmdURTS1High)
		Me.frmCEBUS.Controls.Add(Me.cmdURTS1Low)
		Me.frmCEBUS.Controls.Add(Me.optTriplets)
		Me.frmCEBUS.Controls.Add(Me.optGSM)
		Me.frmCEBUS.Controls.Add(Me.cmdAudioInLow)
		Me.frmCEBUS.Controls.Add(Me.cmdINT5Low)
		Me.frmCEBUS.Controls.Add(Me.cmdINT4Low)
		Me.frmCEBUS.Controls.Add(Me.cmdUDSRLow)
		Me.frmCEBUS.Controls.Add(Me.cmdUDTRLow)
		Me.frmCEBUS.Controls.Add(Me.cmdURILow)
		Me.frmCEBUS.Controls.Add(Me.cmdUDCDLow)
		Me.frmCEBUS.Controls.Add(Me.cmdUCTSLow)
		Me.frmCEBUS.Controls.Add(Me.cmdSWBPLow)
		Me.frmCEBUS.Controls.Add(Me.cmdAudioInHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdINT5High)
		Me.frmCEBUS.Controls.Add(Me.cmdINT4High)
		Me.frmCEBUS.Controls.Add(Me.cmdUDSRHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdUDTRHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdURIHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdUDCDHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdUCTSHigh)
		Me.frmCEBUS.Controls.Add(Me.cmdSWBPHigh)
		Me.frmCEBUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCEBUS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCEBUS.Location = New System.Drawing.Point(8, 0)
		Me.frmCEBUS.Name = "frmCEBUS"
		Me.frmCEBUS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCEBUS.Size = New System.Drawing.Size(176, 259)
		Me.frmCEBUS.TabIndex = 21
		Me.frmCEBUS.TabStop = False
		Me.frmCEBUS.Text = "CE Bus GPIO Controller"
		'
		'optTriplets
		'
		Me.optTriplets.BackColor = System.Drawing.SystemColors.Control
		Me.optTriplets.Checked = True
		Me.optTriplets.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTriplets.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTriplets.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTriplets.Location = New System.Drawing.Point(16, 32)
		Me.optTriplets.Name = "optTriplets"
		Me.optTriplets.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTriplets.Size = New System.Drawing.Size(137, 17)
		Me.optTriplets.TabIndex = 46
		Me.optTriplets.TabStop = True
		Me.optTriplets.Text = "Triplets Based"
		Me.optTriplets.UseVisualStyleBackColor = False
		'
		'optGSM
		'
		Me.optGSM.BackColor = System.Drawing.SystemColors.Control
		Me.optGSM.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGSM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGSM.Location = New System.Drawing.Point(16, 16)
		Me.optGSM.Name = "optGSM"
		Me.optGSM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGSM.Size = New System.Drawing.Size(137, 17)
		Me.optGSM.TabIndex = 45
		Me.optGSM.TabStop = True
		Me.optGSM.Text = "Non Triplets Based"
		Me.optGSM.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.cmdSPICS7Low)
		Me.Frame1.Controls.Add(Me.cmdSPICS6Low)
		Me.Frame1.Controls.Add(Me.cmdINT3Low)
		Me.Frame1.Controls.Add(Me.cmdSPICS8Low)
		Me.Frame1.Controls.Add(Me.cmdVSIMENLow)
		Me.Frame1.Controls.Add(Me.cmdSIMPD1Low)
		Me.Frame1.Controls.Add(Me.cmdUCTS2Low)
		Me.Frame1.Controls.Add(Me.cmdURTS2Low)
		Me.Frame1.Controls.Add(Me.cmdURXD2Low)
		Me.Frame1.Controls.Add(Me.cmdSPICS7High)
		Me.Frame1.Controls.Add(Me.cmdSPICS6High)
		Me.Frame1.Controls.Add(Me.cmdINT3High)
		Me.Frame1.Controls.Add(Me.cmdSPICS8High)
		Me.Frame1.Controls.Add(Me.cmdVSIMENHigh)
		Me.Frame1.Controls.Add(Me.cmdSIMPD1High)
		Me.Frame1.Controls.Add(Me.cmdUCTS2High)
		Me.Frame1.Controls.Add(Me.cmdURTS2High)
		Me.Frame1.Controls.Add(Me.cmdURXD2High)
		Me.Frame1.Controls.Add(Me.cmdUTXD2Low)
		Me.Frame1.Controls.Add(Me.cmdUTXD2High)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(184, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(176, 216)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "CE Module Bus GPIO Controller"
		'
		'FormGSM_Tests
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 530)
		Me.Controls.Add(Me.frmGPRSLPB)
		Me.Controls.Add(Me.frmDSRPoll)
		Me.Controls.Add(Me.frmCEBUS)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormGSM_Tests"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.frmGPRSLPB.ResumeLayout(False)
		Me.frmGPRSLPB.PerformLayout()
		CType(Me.updnCSTN7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.updnCSTN0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		CType(Me.UpDownGPRSTN7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTN0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTavg, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSAlpha, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTSC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UpDownGPRSTiming, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmEdge.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.frmDSRPoll.ResumeLayout(False)
		Me.frmDSRPoll.PerformLayout()
		Me.frmCEBUS.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
