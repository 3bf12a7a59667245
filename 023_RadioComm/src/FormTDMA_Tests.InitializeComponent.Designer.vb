Partial Friend Class FormTDMA_Tests
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdAudioInLow = New System.Windows.Forms.Button
        Me.cmdOption2Low = New System.Windows.Forms.Button
        Me.cmdOption1Low = New System.Windows.Forms.Button
        Me.cmdDSRLow = New System.Windows.Forms.Button
        Me.cmdDTRLow = New System.Windows.Forms.Button
        Me.cmdRILow = New System.Windows.Forms.Button
        Me.cmdDCDLow = New System.Windows.Forms.Button
        Me.cmdCTSLow = New System.Windows.Forms.Button
        Me.cmdAudioInHigh = New System.Windows.Forms.Button
        Me.cmdOption2High = New System.Windows.Forms.Button
        Me.cmdOption1High = New System.Windows.Forms.Button
        Me.cmdDSRHigh = New System.Windows.Forms.Button
        Me.cmdDTRHigh = New System.Windows.Forms.Button
        Me.cmdRIHigh = New System.Windows.Forms.Button
        Me.cmdDCDHigh = New System.Windows.Forms.Button
        Me.cmdCTSHigh = New System.Windows.Forms.Button
        Me.cmdSWBPHigh = New System.Windows.Forms.Button
        Me.cmdSWBPLow = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmdBER = New System.Windows.Forms.Button
        Me.cmdTXOn = New System.Windows.Forms.Button
        Me.optTx1900 = New System.Windows.Forms.RadioButton
        Me.optTx800 = New System.Windows.Forms.RadioButton
        Me.txtTxChan = New System.Windows.Forms.TextBox
        Me.lblTxChan = New System.Windows.Forms.Label
        Me.frmAudioTests = New System.Windows.Forms.GroupBox
        Me.txtAudioChannel = New System.Windows.Forms.TextBox
        Me.frmMaxDev = New System.Windows.Forms.GroupBox
        Me.cmdSetupMaxDev = New System.Windows.Forms.Button
        Me.frmMicAudioDev = New System.Windows.Forms.GroupBox
        Me.cmdSetupMicAudioDev = New System.Windows.Forms.Button
        Me.frmSTDev = New System.Windows.Forms.GroupBox
        Me.cmdSetupSTDev = New System.Windows.Forms.Button
        Me.frmSATDev = New System.Windows.Forms.GroupBox
        Me.cmdSetupSATDev = New System.Windows.Forms.Button
        Me.frmRXAudio = New System.Windows.Forms.GroupBox
        Me.cmdSetupRXAudio = New System.Windows.Forms.Button
        Me.frmTxHum = New System.Windows.Forms.GroupBox
        Me.cmdTxHum = New System.Windows.Forms.Button
        Me.frmTxResponse = New System.Windows.Forms.GroupBox
        Me.cmdTxResponse = New System.Windows.Forms.Button
        Me.frmTxDistortion = New System.Windows.Forms.GroupBox
        Me.cmdTxDistortion = New System.Windows.Forms.Button
        Me.frmTxMute = New System.Windows.Forms.GroupBox
        Me.cmdTxMute2 = New System.Windows.Forms.Button
        Me.cmdTxMute1 = New System.Windows.Forms.Button
        Me.frmSinad = New System.Windows.Forms.GroupBox
        Me.cmdSinad = New System.Windows.Forms.Button
        Me.frmRXHum = New System.Windows.Forms.GroupBox
        Me.cmdRxHum = New System.Windows.Forms.Button
        Me.frmRXResponse = New System.Windows.Forms.GroupBox
        Me.cmdRxResponse = New System.Windows.Forms.Button
        Me.frmRxDistortion = New System.Windows.Forms.GroupBox
        Me.cmdRxDistortion = New System.Windows.Forms.Button
        Me.lblAudioChannel = New System.Windows.Forms.Label
        Me.frmDSRPoll = New System.Windows.Forms.GroupBox
        Me.cmdDSRStart = New System.Windows.Forms.Button
        Me.cmdDSRStop = New System.Windows.Forms.Button
        Me.txtDSRState = New System.Windows.Forms.TextBox
        Me.lblDSRState = New System.Windows.Forms.Label
        Me.frmCEBUS = New System.Windows.Forms.GroupBox
        Me.lblCDMATests = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.frmAudioTests.SuspendLayout()
        Me.frmMaxDev.SuspendLayout()
        Me.frmMicAudioDev.SuspendLayout()
        Me.frmSTDev.SuspendLayout()
        Me.frmSATDev.SuspendLayout()
        Me.frmRXAudio.SuspendLayout()
        Me.frmTxHum.SuspendLayout()
        Me.frmTxResponse.SuspendLayout()
        Me.frmTxDistortion.SuspendLayout()
        Me.frmTxMute.SuspendLayout()
        Me.frmSinad.SuspendLayout()
        Me.frmRXHum.SuspendLayout()
        Me.frmRXResponse.SuspendLayout()
        Me.frmRxDistortion.SuspendLayout()
        Me.frmDSRPoll.SuspendLayout()
        Me.frmCEBUS.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdAudioInLow
        '
        Me.cmdAudioInLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudioInLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudioInLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudioInLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudioInLow.Location = New System.Drawing.Point(88, 168)
        Me.cmdAudioInLow.Name = "cmdAudioInLow"
        Me.cmdAudioInLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudioInLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdAudioInLow.TabIndex = 2
        Me.cmdAudioInLow.Text = "Audio In Low"
        '
        'cmdOption2Low
        '
        Me.cmdOption2Low.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2Low.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2Low.Location = New System.Drawing.Point(88, 149)
        Me.cmdOption2Low.Name = "cmdOption2Low"
        Me.cmdOption2Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2Low.Size = New System.Drawing.Size(80, 20)
        Me.cmdOption2Low.TabIndex = 3
        Me.cmdOption2Low.Text = "Option 2 Low "
        '
        'cmdOption1Low
        '
        Me.cmdOption1Low.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1Low.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1Low.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1Low.Location = New System.Drawing.Point(88, 130)
        Me.cmdOption1Low.Name = "cmdOption1Low"
        Me.cmdOption1Low.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1Low.Size = New System.Drawing.Size(80, 20)
        Me.cmdOption1Low.TabIndex = 4
        Me.cmdOption1Low.Text = "Option 1 Low "
        '
        'cmdDSRLow
        '
        Me.cmdDSRLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRLow.Location = New System.Drawing.Point(88, 111)
        Me.cmdDSRLow.Name = "cmdDSRLow"
        Me.cmdDSRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdDSRLow.TabIndex = 5
        Me.cmdDSRLow.Text = "DSR Low"
        '
        'cmdDTRLow
        '
        Me.cmdDTRLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRLow.Location = New System.Drawing.Point(88, 92)
        Me.cmdDTRLow.Name = "cmdDTRLow"
        Me.cmdDTRLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdDTRLow.TabIndex = 6
        Me.cmdDTRLow.Text = "DTR Low"
        '
        'cmdRILow
        '
        Me.cmdRILow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRILow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRILow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRILow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRILow.Location = New System.Drawing.Point(88, 73)
        Me.cmdRILow.Name = "cmdRILow"
        Me.cmdRILow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRILow.Size = New System.Drawing.Size(80, 20)
        Me.cmdRILow.TabIndex = 7
        Me.cmdRILow.Text = "RI Low"
        '
        'cmdDCDLow
        '
        Me.cmdDCDLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDLow.Location = New System.Drawing.Point(88, 54)
        Me.cmdDCDLow.Name = "cmdDCDLow"
        Me.cmdDCDLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdDCDLow.TabIndex = 8
        Me.cmdDCDLow.Text = "DCD Low"
        '
        'cmdCTSLow
        '
        Me.cmdCTSLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSLow.Location = New System.Drawing.Point(88, 35)
        Me.cmdCTSLow.Name = "cmdCTSLow"
        Me.cmdCTSLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdCTSLow.TabIndex = 9
        Me.cmdCTSLow.Text = "CTS Low"
        '
        'cmdAudioInHigh
        '
        Me.cmdAudioInHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAudioInHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAudioInHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAudioInHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAudioInHigh.Location = New System.Drawing.Point(8, 168)
        Me.cmdAudioInHigh.Name = "cmdAudioInHigh"
        Me.cmdAudioInHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAudioInHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdAudioInHigh.TabIndex = 11
        Me.cmdAudioInHigh.Text = "Audio In High"
        '
        'cmdOption2High
        '
        Me.cmdOption2High.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption2High.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption2High.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption2High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption2High.Location = New System.Drawing.Point(8, 149)
        Me.cmdOption2High.Name = "cmdOption2High"
        Me.cmdOption2High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption2High.Size = New System.Drawing.Size(80, 20)
        Me.cmdOption2High.TabIndex = 12
        Me.cmdOption2High.Text = "Option 2 High "
        '
        'cmdOption1High
        '
        Me.cmdOption1High.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOption1High.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOption1High.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOption1High.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOption1High.Location = New System.Drawing.Point(8, 130)
        Me.cmdOption1High.Name = "cmdOption1High"
        Me.cmdOption1High.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOption1High.Size = New System.Drawing.Size(80, 20)
        Me.cmdOption1High.TabIndex = 13
        Me.cmdOption1High.Text = "Option 1 High "
        '
        'cmdDSRHigh
        '
        Me.cmdDSRHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRHigh.Location = New System.Drawing.Point(8, 111)
        Me.cmdDSRHigh.Name = "cmdDSRHigh"
        Me.cmdDSRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdDSRHigh.TabIndex = 14
        Me.cmdDSRHigh.Text = "DSR High"
        '
        'cmdDTRHigh
        '
        Me.cmdDTRHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDTRHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDTRHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDTRHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDTRHigh.Location = New System.Drawing.Point(8, 92)
        Me.cmdDTRHigh.Name = "cmdDTRHigh"
        Me.cmdDTRHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDTRHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdDTRHigh.TabIndex = 15
        Me.cmdDTRHigh.Text = "DTR High"
        '
        'cmdRIHigh
        '
        Me.cmdRIHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRIHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRIHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRIHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRIHigh.Location = New System.Drawing.Point(8, 73)
        Me.cmdRIHigh.Name = "cmdRIHigh"
        Me.cmdRIHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRIHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdRIHigh.TabIndex = 16
        Me.cmdRIHigh.Text = "RI High"
        '
        'cmdDCDHigh
        '
        Me.cmdDCDHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDCDHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDCDHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDCDHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDCDHigh.Location = New System.Drawing.Point(8, 54)
        Me.cmdDCDHigh.Name = "cmdDCDHigh"
        Me.cmdDCDHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDCDHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdDCDHigh.TabIndex = 17
        Me.cmdDCDHigh.Text = "DCD High"
        '
        'cmdCTSHigh
        '
        Me.cmdCTSHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCTSHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCTSHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCTSHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCTSHigh.Location = New System.Drawing.Point(8, 35)
        Me.cmdCTSHigh.Name = "cmdCTSHigh"
        Me.cmdCTSHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCTSHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdCTSHigh.TabIndex = 18
        Me.cmdCTSHigh.Text = "CTS High"
        '
        'cmdSWBPHigh
        '
        Me.cmdSWBPHigh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBPHigh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBPHigh.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBPHigh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBPHigh.Location = New System.Drawing.Point(8, 16)
        Me.cmdSWBPHigh.Name = "cmdSWBPHigh"
        Me.cmdSWBPHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBPHigh.Size = New System.Drawing.Size(80, 20)
        Me.cmdSWBPHigh.TabIndex = 19
        Me.cmdSWBPHigh.Text = "SWB+ High"
        '
        'cmdSWBPLow
        '
        Me.cmdSWBPLow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSWBPLow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSWBPLow.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSWBPLow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSWBPLow.Location = New System.Drawing.Point(88, 16)
        Me.cmdSWBPLow.Name = "cmdSWBPLow"
        Me.cmdSWBPLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSWBPLow.Size = New System.Drawing.Size(80, 20)
        Me.cmdSWBPLow.TabIndex = 10
        Me.cmdSWBPLow.Text = "SWB+ Low"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmdBER)
        Me.Frame1.Controls.Add(Me.cmdTXOn)
        Me.Frame1.Controls.Add(Me.optTx1900)
        Me.Frame1.Controls.Add(Me.optTx800)
        Me.Frame1.Controls.Add(Me.txtTxChan)
        Me.Frame1.Controls.Add(Me.lblTxChan)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(432, 248)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 73)
        Me.Frame1.TabIndex = 55
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Tx Setup"
        '
        'cmdBER
        '
        Me.cmdBER.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBER.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBER.Location = New System.Drawing.Point(88, 48)
        Me.cmdBER.Name = "cmdBER"
        Me.cmdBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBER.Size = New System.Drawing.Size(57, 19)
        Me.cmdBER.TabIndex = 61
        Me.cmdBER.Text = "BER"
        '
        'cmdTXOn
        '
        Me.cmdTXOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOn.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOn.Location = New System.Drawing.Point(16, 48)
        Me.cmdTXOn.Name = "cmdTXOn"
        Me.cmdTXOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOn.TabIndex = 60
        Me.cmdTXOn.Text = "TX On"
        '
        'optTx1900
        '
        Me.optTx1900.BackColor = System.Drawing.SystemColors.Control
        Me.optTx1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTx1900.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTx1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTx1900.Location = New System.Drawing.Point(104, 27)
        Me.optTx1900.Name = "optTx1900"
        Me.optTx1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTx1900.Size = New System.Drawing.Size(47, 14)
        Me.optTx1900.TabIndex = 59
        Me.optTx1900.TabStop = True
        Me.optTx1900.Text = "1900"
        '
        'optTx800
        '
        Me.optTx800.BackColor = System.Drawing.SystemColors.Control
        Me.optTx800.Checked = True
        Me.optTx800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTx800.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTx800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTx800.Location = New System.Drawing.Point(104, 12)
        Me.optTx800.Name = "optTx800"
        Me.optTx800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTx800.Size = New System.Drawing.Size(47, 14)
        Me.optTx800.TabIndex = 58
        Me.optTx800.TabStop = True
        Me.optTx800.Text = "800"
        '
        'txtTxChan
        '
        Me.txtTxChan.AcceptsReturn = True
        Me.txtTxChan.AutoSize = False
        Me.txtTxChan.BackColor = System.Drawing.SystemColors.Window
        Me.txtTxChan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTxChan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTxChan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTxChan.Location = New System.Drawing.Point(56, 16)
        Me.txtTxChan.MaxLength = 0
        Me.txtTxChan.Name = "txtTxChan"
        Me.txtTxChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTxChan.Size = New System.Drawing.Size(44, 19)
        Me.txtTxChan.TabIndex = 56
        Me.txtTxChan.Text = "350"
        Me.txtTxChan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTxChan
        '
        Me.lblTxChan.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxChan.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxChan.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxChan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxChan.Location = New System.Drawing.Point(8, 19)
        Me.lblTxChan.Name = "lblTxChan"
        Me.lblTxChan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxChan.Size = New System.Drawing.Size(43, 17)
        Me.lblTxChan.TabIndex = 57
        Me.lblTxChan.Text = "Channel:"
        Me.lblTxChan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAudioTests
        '
        Me.frmAudioTests.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudioTests.Controls.Add(Me.txtAudioChannel)
        Me.frmAudioTests.Controls.Add(Me.frmMaxDev)
        Me.frmAudioTests.Controls.Add(Me.frmMicAudioDev)
        Me.frmAudioTests.Controls.Add(Me.frmSTDev)
        Me.frmAudioTests.Controls.Add(Me.frmSATDev)
        Me.frmAudioTests.Controls.Add(Me.frmRXAudio)
        Me.frmAudioTests.Controls.Add(Me.frmTxHum)
        Me.frmAudioTests.Controls.Add(Me.frmTxResponse)
        Me.frmAudioTests.Controls.Add(Me.frmTxDistortion)
        Me.frmAudioTests.Controls.Add(Me.frmTxMute)
        Me.frmAudioTests.Controls.Add(Me.frmSinad)
        Me.frmAudioTests.Controls.Add(Me.frmRXHum)
        Me.frmAudioTests.Controls.Add(Me.frmRXResponse)
        Me.frmAudioTests.Controls.Add(Me.frmRxDistortion)
        Me.frmAudioTests.Controls.Add(Me.lblAudioChannel)
        Me.frmAudioTests.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudioTests.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudioTests.Location = New System.Drawing.Point(432, 32)
        Me.frmAudioTests.Name = "frmAudioTests"
        Me.frmAudioTests.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudioTests.Size = New System.Drawing.Size(409, 209)
        Me.frmAudioTests.TabIndex = 25
        Me.frmAudioTests.TabStop = False
        Me.frmAudioTests.Text = "Audio Tests"
        '
        'txtAudioChannel
        '
        Me.txtAudioChannel.AcceptsReturn = True
        Me.txtAudioChannel.AutoSize = False
        Me.txtAudioChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtAudioChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAudioChannel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAudioChannel.Location = New System.Drawing.Point(56, 16)
        Me.txtAudioChannel.MaxLength = 0
        Me.txtAudioChannel.Name = "txtAudioChannel"
        Me.txtAudioChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAudioChannel.Size = New System.Drawing.Size(44, 19)
        Me.txtAudioChannel.TabIndex = 53
        Me.txtAudioChannel.Text = "350"
        Me.txtAudioChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmMaxDev
        '
        Me.frmMaxDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmMaxDev.Controls.Add(Me.cmdSetupMaxDev)
        Me.frmMaxDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMaxDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMaxDev.Location = New System.Drawing.Point(8, 40)
        Me.frmMaxDev.Name = "frmMaxDev"
        Me.frmMaxDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMaxDev.Size = New System.Drawing.Size(73, 49)
        Me.frmMaxDev.TabIndex = 51
        Me.frmMaxDev.TabStop = False
        Me.frmMaxDev.Text = "Max Dev"
        '
        'cmdSetupMaxDev
        '
        Me.cmdSetupMaxDev.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupMaxDev.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupMaxDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupMaxDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupMaxDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupMaxDev.Name = "cmdSetupMaxDev"
        Me.cmdSetupMaxDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupMaxDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupMaxDev.TabIndex = 52
        Me.cmdSetupMaxDev.Text = "Setup"
        '
        'frmMicAudioDev
        '
        Me.frmMicAudioDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmMicAudioDev.Controls.Add(Me.cmdSetupMicAudioDev)
        Me.frmMicAudioDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMicAudioDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMicAudioDev.Location = New System.Drawing.Point(88, 40)
        Me.frmMicAudioDev.Name = "frmMicAudioDev"
        Me.frmMicAudioDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMicAudioDev.Size = New System.Drawing.Size(73, 49)
        Me.frmMicAudioDev.TabIndex = 49
        Me.frmMicAudioDev.TabStop = False
        Me.frmMicAudioDev.Text = "Mic Audio "
        '
        'cmdSetupMicAudioDev
        '
        Me.cmdSetupMicAudioDev.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupMicAudioDev.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupMicAudioDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupMicAudioDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupMicAudioDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupMicAudioDev.Name = "cmdSetupMicAudioDev"
        Me.cmdSetupMicAudioDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupMicAudioDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupMicAudioDev.TabIndex = 50
        Me.cmdSetupMicAudioDev.Text = "Setup"
        '
        'frmSTDev
        '
        Me.frmSTDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmSTDev.Controls.Add(Me.cmdSetupSTDev)
        Me.frmSTDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSTDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSTDev.Location = New System.Drawing.Point(168, 40)
        Me.frmSTDev.Name = "frmSTDev"
        Me.frmSTDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSTDev.Size = New System.Drawing.Size(73, 49)
        Me.frmSTDev.TabIndex = 47
        Me.frmSTDev.TabStop = False
        Me.frmSTDev.Text = "ST Dev"
        '
        'cmdSetupSTDev
        '
        Me.cmdSetupSTDev.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupSTDev.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupSTDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupSTDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupSTDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupSTDev.Name = "cmdSetupSTDev"
        Me.cmdSetupSTDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupSTDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupSTDev.TabIndex = 48
        Me.cmdSetupSTDev.Text = "Setup"
        '
        'frmSATDev
        '
        Me.frmSATDev.BackColor = System.Drawing.SystemColors.Control
        Me.frmSATDev.Controls.Add(Me.cmdSetupSATDev)
        Me.frmSATDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSATDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSATDev.Location = New System.Drawing.Point(248, 40)
        Me.frmSATDev.Name = "frmSATDev"
        Me.frmSATDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSATDev.Size = New System.Drawing.Size(73, 49)
        Me.frmSATDev.TabIndex = 45
        Me.frmSATDev.TabStop = False
        Me.frmSATDev.Text = "SAT Dev"
        '
        'cmdSetupSATDev
        '
        Me.cmdSetupSATDev.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupSATDev.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupSATDev.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupSATDev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupSATDev.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupSATDev.Name = "cmdSetupSATDev"
        Me.cmdSetupSATDev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupSATDev.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupSATDev.TabIndex = 46
        Me.cmdSetupSATDev.Text = "Setup"
        '
        'frmRXAudio
        '
        Me.frmRXAudio.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXAudio.Controls.Add(Me.cmdSetupRXAudio)
        Me.frmRXAudio.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXAudio.Location = New System.Drawing.Point(328, 40)
        Me.frmRXAudio.Name = "frmRXAudio"
        Me.frmRXAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXAudio.Size = New System.Drawing.Size(73, 49)
        Me.frmRXAudio.TabIndex = 43
        Me.frmRXAudio.TabStop = False
        Me.frmRXAudio.Text = "RX Audio"
        '
        'cmdSetupRXAudio
        '
        Me.cmdSetupRXAudio.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupRXAudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupRXAudio.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupRXAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupRXAudio.Location = New System.Drawing.Point(8, 16)
        Me.cmdSetupRXAudio.Name = "cmdSetupRXAudio"
        Me.cmdSetupRXAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupRXAudio.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetupRXAudio.TabIndex = 44
        Me.cmdSetupRXAudio.Text = "Setup"
        '
        'frmTxHum
        '
        Me.frmTxHum.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxHum.Controls.Add(Me.cmdTxHum)
        Me.frmTxHum.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxHum.Location = New System.Drawing.Point(8, 96)
        Me.frmTxHum.Name = "frmTxHum"
        Me.frmTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxHum.Size = New System.Drawing.Size(94, 41)
        Me.frmTxHum.TabIndex = 41
        Me.frmTxHum.TabStop = False
        Me.frmTxHum.Text = "TX Hum&&Noise"
        '
        'cmdTxHum
        '
        Me.cmdTxHum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxHum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxHum.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxHum.Name = "cmdTxHum"
        Me.cmdTxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxHum.TabIndex = 42
        Me.cmdTxHum.Text = "Setup"
        '
        'frmTxResponse
        '
        Me.frmTxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxResponse.Controls.Add(Me.cmdTxResponse)
        Me.frmTxResponse.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxResponse.Location = New System.Drawing.Point(8, 144)
        Me.frmTxResponse.Name = "frmTxResponse"
        Me.frmTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxResponse.Size = New System.Drawing.Size(94, 41)
        Me.frmTxResponse.TabIndex = 39
        Me.frmTxResponse.TabStop = False
        Me.frmTxResponse.Text = "TX Response"
        '
        'cmdTxResponse
        '
        Me.cmdTxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxResponse.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxResponse.Name = "cmdTxResponse"
        Me.cmdTxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxResponse.TabIndex = 40
        Me.cmdTxResponse.Text = "Setup"
        '
        'frmTxDistortion
        '
        Me.frmTxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxDistortion.Controls.Add(Me.cmdTxDistortion)
        Me.frmTxDistortion.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxDistortion.Location = New System.Drawing.Point(109, 96)
        Me.frmTxDistortion.Name = "frmTxDistortion"
        Me.frmTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxDistortion.Size = New System.Drawing.Size(94, 41)
        Me.frmTxDistortion.TabIndex = 37
        Me.frmTxDistortion.TabStop = False
        Me.frmTxDistortion.Text = "TX Distortion"
        '
        'cmdTxDistortion
        '
        Me.cmdTxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxDistortion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxDistortion.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxDistortion.Name = "cmdTxDistortion"
        Me.cmdTxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxDistortion.TabIndex = 38
        Me.cmdTxDistortion.Text = "Setup"
        '
        'frmTxMute
        '
        Me.frmTxMute.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxMute.Controls.Add(Me.cmdTxMute2)
        Me.frmTxMute.Controls.Add(Me.cmdTxMute1)
        Me.frmTxMute.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxMute.Location = New System.Drawing.Point(109, 144)
        Me.frmTxMute.Name = "frmTxMute"
        Me.frmTxMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxMute.Size = New System.Drawing.Size(94, 59)
        Me.frmTxMute.TabIndex = 34
        Me.frmTxMute.TabStop = False
        Me.frmTxMute.Text = "TX Audio Muting"
        '
        'cmdTxMute2
        '
        Me.cmdTxMute2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxMute2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxMute2.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxMute2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxMute2.Location = New System.Drawing.Point(17, 34)
        Me.cmdTxMute2.Name = "cmdTxMute2"
        Me.cmdTxMute2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxMute2.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute2.TabIndex = 35
        Me.cmdTxMute2.Text = "Mute TX"
        '
        'cmdTxMute1
        '
        Me.cmdTxMute1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxMute1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxMute1.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxMute1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxMute1.Location = New System.Drawing.Point(17, 16)
        Me.cmdTxMute1.Name = "cmdTxMute1"
        Me.cmdTxMute1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxMute1.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxMute1.TabIndex = 36
        Me.cmdTxMute1.Text = "Setup"
        '
        'frmSinad
        '
        Me.frmSinad.BackColor = System.Drawing.SystemColors.Control
        Me.frmSinad.Controls.Add(Me.cmdSinad)
        Me.frmSinad.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSinad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSinad.Location = New System.Drawing.Point(208, 96)
        Me.frmSinad.Name = "frmSinad"
        Me.frmSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSinad.Size = New System.Drawing.Size(74, 41)
        Me.frmSinad.TabIndex = 32
        Me.frmSinad.TabStop = False
        Me.frmSinad.Text = "SINAD"
        '
        'cmdSinad
        '
        Me.cmdSinad.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSinad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSinad.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSinad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSinad.Location = New System.Drawing.Point(8, 16)
        Me.cmdSinad.Name = "cmdSinad"
        Me.cmdSinad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSinad.Size = New System.Drawing.Size(57, 19)
        Me.cmdSinad.TabIndex = 33
        Me.cmdSinad.Text = "Setup"
        '
        'frmRXHum
        '
        Me.frmRXHum.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXHum.Controls.Add(Me.cmdRxHum)
        Me.frmRXHum.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXHum.Location = New System.Drawing.Point(287, 96)
        Me.frmRXHum.Name = "frmRXHum"
        Me.frmRXHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXHum.Size = New System.Drawing.Size(94, 41)
        Me.frmRXHum.TabIndex = 30
        Me.frmRXHum.TabStop = False
        Me.frmRXHum.Text = "RX Hum&&Noise"
        '
        'cmdRxHum
        '
        Me.cmdRxHum.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxHum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxHum.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxHum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxHum.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxHum.Name = "cmdRxHum"
        Me.cmdRxHum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxHum.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxHum.TabIndex = 31
        Me.cmdRxHum.Text = "Setup"
        '
        'frmRXResponse
        '
        Me.frmRXResponse.BackColor = System.Drawing.SystemColors.Control
        Me.frmRXResponse.Controls.Add(Me.cmdRxResponse)
        Me.frmRXResponse.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRXResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRXResponse.Location = New System.Drawing.Point(208, 144)
        Me.frmRXResponse.Name = "frmRXResponse"
        Me.frmRXResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRXResponse.Size = New System.Drawing.Size(94, 41)
        Me.frmRXResponse.TabIndex = 28
        Me.frmRXResponse.TabStop = False
        Me.frmRXResponse.Text = "RX Response"
        '
        'cmdRxResponse
        '
        Me.cmdRxResponse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxResponse.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxResponse.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxResponse.Name = "cmdRxResponse"
        Me.cmdRxResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxResponse.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxResponse.TabIndex = 29
        Me.cmdRxResponse.Text = "Setup"
        '
        'frmRxDistortion
        '
        Me.frmRxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.frmRxDistortion.Controls.Add(Me.cmdRxDistortion)
        Me.frmRxDistortion.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRxDistortion.Location = New System.Drawing.Point(304, 144)
        Me.frmRxDistortion.Name = "frmRxDistortion"
        Me.frmRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRxDistortion.Size = New System.Drawing.Size(94, 41)
        Me.frmRxDistortion.TabIndex = 26
        Me.frmRxDistortion.TabStop = False
        Me.frmRxDistortion.Text = "RX Distortion"
        '
        'cmdRxDistortion
        '
        Me.cmdRxDistortion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRxDistortion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRxDistortion.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRxDistortion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRxDistortion.Location = New System.Drawing.Point(17, 16)
        Me.cmdRxDistortion.Name = "cmdRxDistortion"
        Me.cmdRxDistortion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRxDistortion.Size = New System.Drawing.Size(57, 19)
        Me.cmdRxDistortion.TabIndex = 27
        Me.cmdRxDistortion.Text = "Setup"
        '
        'lblAudioChannel
        '
        Me.lblAudioChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblAudioChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAudioChannel.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAudioChannel.Location = New System.Drawing.Point(8, 19)
        Me.lblAudioChannel.Name = "lblAudioChannel"
        Me.lblAudioChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAudioChannel.Size = New System.Drawing.Size(44, 17)
        Me.lblAudioChannel.TabIndex = 54
        Me.lblAudioChannel.Text = "Channel:"
        Me.lblAudioChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDSRPoll
        '
        Me.frmDSRPoll.BackColor = System.Drawing.SystemColors.Control
        Me.frmDSRPoll.Controls.Add(Me.cmdDSRStart)
        Me.frmDSRPoll.Controls.Add(Me.cmdDSRStop)
        Me.frmDSRPoll.Controls.Add(Me.txtDSRState)
        Me.frmDSRPoll.Controls.Add(Me.lblDSRState)
        Me.frmDSRPoll.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDSRPoll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDSRPoll.Location = New System.Drawing.Point(8, 232)
        Me.frmDSRPoll.Name = "frmDSRPoll"
        Me.frmDSRPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDSRPoll.Size = New System.Drawing.Size(113, 65)
        Me.frmDSRPoll.TabIndex = 20
        Me.frmDSRPoll.TabStop = False
        Me.frmDSRPoll.Text = "DSR Poll Check"
        '
        'cmdDSRStart
        '
        Me.cmdDSRStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRStart.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRStart.Location = New System.Drawing.Point(8, 16)
        Me.cmdDSRStart.Name = "cmdDSRStart"
        Me.cmdDSRStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRStart.Size = New System.Drawing.Size(41, 17)
        Me.cmdDSRStart.TabIndex = 23
        Me.cmdDSRStart.Text = "Start"
        '
        'cmdDSRStop
        '
        Me.cmdDSRStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDSRStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDSRStop.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDSRStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDSRStop.Location = New System.Drawing.Point(64, 16)
        Me.cmdDSRStop.Name = "cmdDSRStop"
        Me.cmdDSRStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDSRStop.Size = New System.Drawing.Size(41, 17)
        Me.cmdDSRStop.TabIndex = 22
        Me.cmdDSRStop.Text = "Stop"
        '
        'txtDSRState
        '
        Me.txtDSRState.AcceptsReturn = True
        Me.txtDSRState.AutoSize = False
        Me.txtDSRState.BackColor = System.Drawing.SystemColors.Window
        Me.txtDSRState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDSRState.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDSRState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDSRState.Location = New System.Drawing.Point(64, 40)
        Me.txtDSRState.MaxLength = 0
        Me.txtDSRState.Name = "txtDSRState"
        Me.txtDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDSRState.Size = New System.Drawing.Size(25, 19)
        Me.txtDSRState.TabIndex = 21
        Me.txtDSRState.Text = ""
        '
        'lblDSRState
        '
        Me.lblDSRState.BackColor = System.Drawing.SystemColors.Control
        Me.lblDSRState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDSRState.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDSRState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSRState.Location = New System.Drawing.Point(5, 44)
        Me.lblDSRState.Name = "lblDSRState"
        Me.lblDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDSRState.Size = New System.Drawing.Size(57, 17)
        Me.lblDSRState.TabIndex = 24
        Me.lblDSRState.Text = "DSR State:"
        Me.lblDSRState.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmCEBUS
        '
        Me.frmCEBUS.BackColor = System.Drawing.SystemColors.Control
        Me.frmCEBUS.Controls.Add(Me.cmdAudioInLow)
        Me.frmCEBUS.Controls.Add(Me.cmdOption2Low)
        Me.frmCEBUS.Controls.Add(Me.cmdOption1Low)
        Me.frmCEBUS.Controls.Add(Me.cmdDSRLow)
        Me.frmCEBUS.Controls.Add(Me.cmdDTRLow)
        Me.frmCEBUS.Controls.Add(Me.cmdRILow)
        Me.frmCEBUS.Controls.Add(Me.cmdDCDLow)
        Me.frmCEBUS.Controls.Add(Me.cmdCTSLow)
        Me.frmCEBUS.Controls.Add(Me.cmdAudioInHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdOption2High)
        Me.frmCEBUS.Controls.Add(Me.cmdOption1High)
        Me.frmCEBUS.Controls.Add(Me.cmdDSRHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdDTRHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdRIHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdDCDHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdCTSHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdSWBPHigh)
        Me.frmCEBUS.Controls.Add(Me.cmdSWBPLow)
        Me.frmCEBUS.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCEBUS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCEBUS.Location = New System.Drawing.Point(8, 32)
        Me.frmCEBUS.Name = "frmCEBUS"
        Me.frmCEBUS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCEBUS.Size = New System.Drawing.Size(176, 195)
        Me.frmCEBUS.TabIndex = 1
        Me.frmCEBUS.TabStop = False
        Me.frmCEBUS.Text = "CE Bus GPIO Controller"
        '
        'lblCDMATests
        '
        Me.lblCDMATests.BackColor = System.Drawing.SystemColors.Control
        Me.lblCDMATests.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCDMATests.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCDMATests.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCDMATests.Location = New System.Drawing.Point(123, 0)
        Me.lblCDMATests.Name = "lblCDMATests"
        Me.lblCDMATests.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCDMATests.Size = New System.Drawing.Size(667, 33)
        Me.lblCDMATests.TabIndex = 0
        Me.lblCDMATests.Text = "Any Test Scripts listed below set up the  RADIO ONLY for various tests.  They do n" & _
            "ot control any test equipment.   Execute the 'Setup' button to set up the radio a" & _
            "s per 12M."
        Me.lblCDMATests.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormTDMA_Tests
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.frmAudioTests)
        Me.Controls.Add(Me.frmDSRPoll)
        Me.Controls.Add(Me.frmCEBUS)
        Me.Controls.Add(Me.lblCDMATests)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormTDMA_Tests"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.Frame1.ResumeLayout(False)
        Me.frmAudioTests.ResumeLayout(False)
        Me.frmMaxDev.ResumeLayout(False)
        Me.frmMicAudioDev.ResumeLayout(False)
        Me.frmSTDev.ResumeLayout(False)
        Me.frmSATDev.ResumeLayout(False)
        Me.frmRXAudio.ResumeLayout(False)
        Me.frmTxHum.ResumeLayout(False)
        Me.frmTxResponse.ResumeLayout(False)
        Me.frmTxDistortion.ResumeLayout(False)
        Me.frmTxMute.ResumeLayout(False)
        Me.frmSinad.ResumeLayout(False)
        Me.frmRXHum.ResumeLayout(False)
        Me.frmRXResponse.ResumeLayout(False)
        Me.frmRxDistortion.ResumeLayout(False)
        Me.frmDSRPoll.ResumeLayout(False)
        Me.frmCEBUS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
