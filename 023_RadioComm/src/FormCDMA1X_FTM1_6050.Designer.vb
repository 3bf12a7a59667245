Partial Friend Class FormCDMA1X_FTM1_6050
    Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmRawData = New System.Windows.Forms.GroupBox
        Me.cmdSendData = New System.Windows.Forms.Button
        Me.txtFromRadio = New System.Windows.Forms.TextBox
        Me.txtToRadio = New System.Windows.Forms.TextBox
        Me.lblFromRadio = New System.Windows.Forms.Label
        Me.lblToRadio = New System.Windows.Forms.Label
        Me.frmNVWrite = New System.Windows.Forms.GroupBox
        Me.cmdWriteNVData = New System.Windows.Forms.Button
        Me.comboNVAccess = New System.Windows.Forms.ComboBox
        Me.chkNVWriteRestart = New System.Windows.Forms.CheckBox
        Me.chkNVWriteOfflineDigital = New System.Windows.Forms.CheckBox
        Me.cmdReadNVData = New System.Windows.Forms.Button
        Me.txtNVData = New System.Windows.Forms.TextBox
        Me.lblNVData = New System.Windows.Forms.Label
        Me.lblnvwrite2 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.lblNVWriteoptions = New System.Windows.Forms.Label
        Me.frmGetSynthLockState = New System.Windows.Forms.GroupBox
        Me.cmdGetSynthLockState = New System.Windows.Forms.Button
        Me.txtGetSynthLockState = New System.Windows.Forms.TextBox
        Me.frmTEST_FM_IQ = New System.Windows.Forms.GroupBox
        Me.txtFMIQB = New System.Windows.Forms.TextBox
        Me.cmdTestGetFMIQ = New System.Windows.Forms.Button
        Me.txtFMIQA = New System.Windows.Forms.TextBox
        Me.lblFMIQB = New System.Windows.Forms.Label
        Me.lblFMIQA = New System.Windows.Forms.Label
        Me.frmCAGCRX = New System.Windows.Forms.GroupBox
        Me.txtRxAGCNrmlzd = New System.Windows.Forms.TextBox
        Me.txtCAGCRX = New System.Windows.Forms.TextBox
        Me.cmdGetCAGCRX = New System.Windows.Forms.Button
        Me.lblRxAGCNrmlized = New System.Windows.Forms.Label
        Me.lblRxAGCRaw = New System.Windows.Forms.Label
        Me.frmtestgetdvgaoffset = New System.Windows.Forms.GroupBox
        Me.cmdTestGetDVGAOffset = New System.Windows.Forms.Button
        Me.txtTestGetDVGAOffset = New System.Windows.Forms.TextBox
        Me.frmtestsetdvgaoffset = New System.Windows.Forms.GroupBox
        Me.txtTestSetDVGAOffset = New System.Windows.Forms.TextBox
        Me.cmdTestSetDVGAOffset = New System.Windows.Forms.Button
        Me.frmTestGetCDMAIM2 = New System.Windows.Forms.GroupBox
        Me.txtTestGetCDMAIM2G = New System.Windows.Forms.TextBox
        Me.txtTestGetCDMAIM2I = New System.Windows.Forms.TextBox
        Me.cmdTestGetCDMAIM2 = New System.Windows.Forms.Button
        Me.txtTestGetCDMAIM2Q = New System.Windows.Forms.TextBox
        Me.lblTestGetCDMAIM2G = New System.Windows.Forms.Label
        Me.lblTestGetCDMAIM2I = New System.Windows.Forms.Label
        Me.lblTestGetCDMAIM2Q = New System.Windows.Forms.Label
        Me.frmtestgetlnaoffset = New System.Windows.Forms.GroupBox
        Me.txtTestGetLNAOffsetValue = New System.Windows.Forms.TextBox
        Me.txtTestGetLNAOffsetIndex = New System.Windows.Forms.TextBox
        Me.cmdTestGetLNAOffset = New System.Windows.Forms.Button
        Me.lblTestGetLNAOffsetValue = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblTestGetLNAOffsetIndex = New System.Windows.Forms.Label
        Me.frmtestsetlnaoffset = New System.Windows.Forms.GroupBox
        Me.cmdTestSetLNAOffset = New System.Windows.Forms.Button
        Me.txtTestSetLNAOffsetIndex = New System.Windows.Forms.TextBox
        Me.txtTestSetLNAOffsetValue = New System.Windows.Forms.TextBox
        Me.lblTestSetLNAOffsetIndex = New System.Windows.Forms.Label
        Me.lblTestSetLNAOffsetValue = New System.Windows.Forms.Label
        Me.frmPDM = New System.Windows.Forms.GroupBox
        Me.frmTxAGC = New System.Windows.Forms.GroupBox
        Me.lblTxAGCMax = New System.Windows.Forms.Label
        Me.lblTxAGCMin = New System.Windows.Forms.Label
        Me.TrackBarTxAGC = New System.Windows.Forms.TrackBar
        Me.UpDownSetTxAGC = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTxAGC = New System.Windows.Forms.Button
        Me.frmTRKLo = New System.Windows.Forms.GroupBox
        Me.lblTRKLoMax = New System.Windows.Forms.Label
        Me.lblTRKLoMin = New System.Windows.Forms.Label
        Me.TrackBarTRKLo = New System.Windows.Forms.TrackBar
        Me.UpDownSetTRKLo = New System.Windows.Forms.NumericUpDown
        Me.cmdSetTRKLo = New System.Windows.Forms.Button
        Me.frmLNARange = New System.Windows.Forms.GroupBox
        Me.comboLNARange = New System.Windows.Forms.ComboBox
        Me.cmdSetLNARange = New System.Windows.Forms.Button
        Me.frmPARange = New System.Windows.Forms.GroupBox
        Me.cmdSetPARange = New System.Windows.Forms.Button
        Me.comboPARange = New System.Windows.Forms.ComboBox
        Me.frmTxOnOff = New System.Windows.Forms.GroupBox
        Me.cmdTXOff = New System.Windows.Forms.Button
        Me.cmdTXOn = New System.Windows.Forms.Button
        Me.frmTXWaveform = New System.Windows.Forms.GroupBox
        Me.cmdWaveformCW = New System.Windows.Forms.Button
        Me.cmdWaveformCDMA = New System.Windows.Forms.Button
        Me.frmTEST_FREQ_SENSE_GAIN = New System.Windows.Forms.GroupBox
        Me.txtFreqSenseGain = New System.Windows.Forms.TextBox
        Me.cmdFreqSenseGain = New System.Windows.Forms.Button
        Me.frmTxST = New System.Windows.Forms.GroupBox
        Me.cmdTxSTOFF = New System.Windows.Forms.Button
        Me.cmdTxSTON = New System.Windows.Forms.Button
        Me.frmADC = New System.Windows.Forms.GroupBox
        Me.comboGetADCVal = New System.Windows.Forms.ComboBox
        Me.txtADC = New System.Windows.Forms.TextBox
        Me.cmdGetADC = New System.Windows.Forms.Button
        Me.lblGetADC = New System.Windows.Forms.Label
        Me.frmRawData.SuspendLayout()
        Me.frmNVWrite.SuspendLayout()
        Me.frmGetSynthLockState.SuspendLayout()
        Me.frmTEST_FM_IQ.SuspendLayout()
        Me.frmCAGCRX.SuspendLayout()
        Me.frmtestgetdvgaoffset.SuspendLayout()
        Me.frmtestsetdvgaoffset.SuspendLayout()
        Me.frmTestGetCDMAIM2.SuspendLayout()
        Me.frmtestgetlnaoffset.SuspendLayout()
        Me.frmtestsetlnaoffset.SuspendLayout()
        Me.frmPDM.SuspendLayout()
        Me.frmTxAGC.SuspendLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmTRKLo.SuspendLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmLNARange.SuspendLayout()
        Me.frmPARange.SuspendLayout()
        Me.frmTxOnOff.SuspendLayout()
        Me.frmTXWaveform.SuspendLayout()
        Me.frmTEST_FREQ_SENSE_GAIN.SuspendLayout()
        Me.frmTxST.SuspendLayout()
        Me.frmADC.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRawData
        '
        Me.frmRawData.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawData.Controls.Add(Me.cmdSendData)
        Me.frmRawData.Controls.Add(Me.txtFromRadio)
        Me.frmRawData.Controls.Add(Me.txtToRadio)
        Me.frmRawData.Controls.Add(Me.lblFromRadio)
        Me.frmRawData.Controls.Add(Me.lblToRadio)
        Me.frmRawData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawData.Location = New System.Drawing.Point(288, 384)
        Me.frmRawData.Name = "frmRawData"
        Me.frmRawData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawData.Size = New System.Drawing.Size(353, 105)
        Me.frmRawData.TabIndex = 89
        Me.frmRawData.TabStop = False
        Me.frmRawData.Text = "Raw Data"
        '
        'cmdSendData
        '
        Me.cmdSendData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSendData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSendData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSendData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSendData.Location = New System.Drawing.Point(248, 64)
        Me.cmdSendData.Name = "cmdSendData"
        Me.cmdSendData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSendData.Size = New System.Drawing.Size(97, 33)
        Me.cmdSendData.TabIndex = 92
        Me.cmdSendData.Text = "Send Data"
        Me.cmdSendData.UseVisualStyleBackColor = False
        '
        'txtFromRadio
        '
        Me.txtFromRadio.AcceptsReturn = True
        Me.txtFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFromRadio.Location = New System.Drawing.Point(72, 40)
        Me.txtFromRadio.MaxLength = 0
        Me.txtFromRadio.Name = "txtFromRadio"
        Me.txtFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFromRadio.Size = New System.Drawing.Size(273, 19)
        Me.txtFromRadio.TabIndex = 91
        '
        'txtToRadio
        '
        Me.txtToRadio.AcceptsReturn = True
        Me.txtToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtToRadio.Location = New System.Drawing.Point(72, 16)
        Me.txtToRadio.MaxLength = 0
        Me.txtToRadio.Name = "txtToRadio"
        Me.txtToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtToRadio.Size = New System.Drawing.Size(273, 19)
        Me.txtToRadio.TabIndex = 90
        '
        'lblFromRadio
        '
        Me.lblFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFromRadio.Location = New System.Drawing.Point(8, 43)
        Me.lblFromRadio.Name = "lblFromRadio"
        Me.lblFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFromRadio.Size = New System.Drawing.Size(65, 12)
        Me.lblFromRadio.TabIndex = 94
        Me.lblFromRadio.Text = "From Radio:"
        Me.lblFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblToRadio
        '
        Me.lblToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToRadio.Location = New System.Drawing.Point(8, 19)
        Me.lblToRadio.Name = "lblToRadio"
        Me.lblToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToRadio.Size = New System.Drawing.Size(57, 13)
        Me.lblToRadio.TabIndex = 93
        Me.lblToRadio.Text = "To Radio:"
        Me.lblToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmNVWrite
        '
        Me.frmNVWrite.BackColor = System.Drawing.SystemColors.Control
        Me.frmNVWrite.Controls.Add(Me.cmdWriteNVData)
        Me.frmNVWrite.Controls.Add(Me.comboNVAccess)
        Me.frmNVWrite.Controls.Add(Me.chkNVWriteRestart)
        Me.frmNVWrite.Controls.Add(Me.chkNVWriteOfflineDigital)
        Me.frmNVWrite.Controls.Add(Me.cmdReadNVData)
        Me.frmNVWrite.Controls.Add(Me.txtNVData)
        Me.frmNVWrite.Controls.Add(Me.lblNVData)
        Me.frmNVWrite.Controls.Add(Me.lblnvwrite2)
        Me.frmNVWrite.Controls.Add(Me.Line3)
        Me.frmNVWrite.Controls.Add(Me.lblNVWriteoptions)
        Me.frmNVWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNVWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmNVWrite.Location = New System.Drawing.Point(648, 248)
        Me.frmNVWrite.Name = "frmNVWrite"
        Me.frmNVWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmNVWrite.Size = New System.Drawing.Size(257, 240)
        Me.frmNVWrite.TabIndex = 79
        Me.frmNVWrite.TabStop = False
        Me.frmNVWrite.Text = "NVAccess"
        '
        'cmdWriteNVData
        '
        Me.cmdWriteNVData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWriteNVData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWriteNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWriteNVData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWriteNVData.Location = New System.Drawing.Point(176, 120)
        Me.cmdWriteNVData.Name = "cmdWriteNVData"
        Me.cmdWriteNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWriteNVData.Size = New System.Drawing.Size(49, 19)
        Me.cmdWriteNVData.TabIndex = 80
        Me.cmdWriteNVData.Text = "Write"
        Me.cmdWriteNVData.UseVisualStyleBackColor = False
        '
        'comboNVAccess
        '
        Me.comboNVAccess.BackColor = System.Drawing.SystemColors.Window
        Me.comboNVAccess.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboNVAccess.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboNVAccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboNVAccess.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboNVAccess.Location = New System.Drawing.Point(8, 16)
        Me.comboNVAccess.Name = "comboNVAccess"
        Me.comboNVAccess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboNVAccess.Size = New System.Drawing.Size(241, 21)
        Me.comboNVAccess.TabIndex = 85
        '
        'chkNVWriteRestart
        '
        Me.chkNVWriteRestart.BackColor = System.Drawing.SystemColors.Control
        Me.chkNVWriteRestart.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNVWriteRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNVWriteRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNVWriteRestart.Location = New System.Drawing.Point(8, 192)
        Me.chkNVWriteRestart.Name = "chkNVWriteRestart"
        Me.chkNVWriteRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNVWriteRestart.Size = New System.Drawing.Size(241, 45)
        Me.chkNVWriteRestart.TabIndex = 84
        Me.chkNVWriteRestart.Text = "Restart Radio at end (If you are writing to more than one NV only reset radio aft" & _
            "er the LAST NVWrite!"
        Me.chkNVWriteRestart.UseVisualStyleBackColor = False
        '
        'chkNVWriteOfflineDigital
        '
        Me.chkNVWriteOfflineDigital.BackColor = System.Drawing.SystemColors.Control
        Me.chkNVWriteOfflineDigital.Checked = True
        Me.chkNVWriteOfflineDigital.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNVWriteOfflineDigital.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNVWriteOfflineDigital.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNVWriteOfflineDigital.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNVWriteOfflineDigital.Location = New System.Drawing.Point(8, 168)
        Me.chkNVWriteOfflineDigital.Name = "chkNVWriteOfflineDigital"
        Me.chkNVWriteOfflineDigital.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNVWriteOfflineDigital.Size = New System.Drawing.Size(241, 24)
        Me.chkNVWriteOfflineDigital.TabIndex = 83
        Me.chkNVWriteOfflineDigital.Text = "Send Offline Digital command first?"
        Me.chkNVWriteOfflineDigital.UseVisualStyleBackColor = False
        '
        'cmdReadNVData
        '
        Me.cmdReadNVData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReadNVData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReadNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReadNVData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReadNVData.Location = New System.Drawing.Point(128, 120)
        Me.cmdReadNVData.Name = "cmdReadNVData"
        Me.cmdReadNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReadNVData.Size = New System.Drawing.Size(49, 19)
        Me.cmdReadNVData.TabIndex = 82
        Me.cmdReadNVData.Text = "Read"
        Me.cmdReadNVData.UseVisualStyleBackColor = False
        '
        'txtNVData
        '
        Me.txtNVData.AcceptsReturn = True
        Me.txtNVData.BackColor = System.Drawing.SystemColors.Window
        Me.txtNVData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNVData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNVData.Location = New System.Drawing.Point(72, 48)
        Me.txtNVData.MaxLength = 0
        Me.txtNVData.Multiline = True
        Me.txtNVData.Name = "txtNVData"
        Me.txtNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNVData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtNVData.Size = New System.Drawing.Size(177, 35)
        Me.txtNVData.TabIndex = 81
        Me.txtNVData.WordWrap = False
        '
        'lblNVData
        '
        Me.lblNVData.BackColor = System.Drawing.SystemColors.Control
        Me.lblNVData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNVData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNVData.Location = New System.Drawing.Point(7, 43)
        Me.lblNVData.Name = "lblNVData"
        Me.lblNVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNVData.Size = New System.Drawing.Size(58, 17)
        Me.lblNVData.TabIndex = 88
        Me.lblNVData.Text = "Data: (Hex)"
        Me.lblNVData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblnvwrite2
        '
        Me.lblnvwrite2.BackColor = System.Drawing.SystemColors.Control
        Me.lblnvwrite2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnvwrite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnvwrite2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblnvwrite2.Location = New System.Drawing.Point(8, 88)
        Me.lblnvwrite2.Name = "lblnvwrite2"
        Me.lblnvwrite2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnvwrite2.Size = New System.Drawing.Size(233, 28)
        Me.lblnvwrite2.TabIndex = 87
        Me.lblnvwrite2.Text = "For locations with more than one value, enter Hex values with no delimiters."
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(8, 144)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(232, 1)
        Me.Line3.TabIndex = 89
        '
        'lblNVWriteoptions
        '
        Me.lblNVWriteoptions.BackColor = System.Drawing.SystemColors.Control
        Me.lblNVWriteoptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNVWriteoptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNVWriteoptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNVWriteoptions.Location = New System.Drawing.Point(16, 152)
        Me.lblNVWriteoptions.Name = "lblNVWriteoptions"
        Me.lblNVWriteoptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNVWriteoptions.Size = New System.Drawing.Size(217, 17)
        Me.lblNVWriteoptions.TabIndex = 86
        Me.lblNVWriteoptions.Text = "Options below apply to a WRITE only!"
        Me.lblNVWriteoptions.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmGetSynthLockState
        '
        Me.frmGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
        Me.frmGetSynthLockState.Controls.Add(Me.cmdGetSynthLockState)
        Me.frmGetSynthLockState.Controls.Add(Me.txtGetSynthLockState)
        Me.frmGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGetSynthLockState.Location = New System.Drawing.Point(520, 24)
        Me.frmGetSynthLockState.Name = "frmGetSynthLockState"
        Me.frmGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGetSynthLockState.Size = New System.Drawing.Size(153, 41)
        Me.frmGetSynthLockState.TabIndex = 74
        Me.frmGetSynthLockState.TabStop = False
        Me.frmGetSynthLockState.Text = "GET_SYNTH_STATE"
        '
        'cmdGetSynthLockState
        '
        Me.cmdGetSynthLockState.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetSynthLockState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetSynthLockState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetSynthLockState.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetSynthLockState.Name = "cmdGetSynthLockState"
        Me.cmdGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetSynthLockState.Size = New System.Drawing.Size(32, 19)
        Me.cmdGetSynthLockState.TabIndex = 76
        Me.cmdGetSynthLockState.Text = "Get"
        Me.cmdGetSynthLockState.UseVisualStyleBackColor = False
        '
        'txtGetSynthLockState
        '
        Me.txtGetSynthLockState.AcceptsReturn = True
        Me.txtGetSynthLockState.BackColor = System.Drawing.SystemColors.Window
        Me.txtGetSynthLockState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGetSynthLockState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGetSynthLockState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGetSynthLockState.Location = New System.Drawing.Point(40, 16)
        Me.txtGetSynthLockState.MaxLength = 0
        Me.txtGetSynthLockState.Name = "txtGetSynthLockState"
        Me.txtGetSynthLockState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGetSynthLockState.Size = New System.Drawing.Size(105, 19)
        Me.txtGetSynthLockState.TabIndex = 75
        Me.txtGetSynthLockState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmTEST_FM_IQ
        '
        Me.frmTEST_FM_IQ.BackColor = System.Drawing.SystemColors.Control
        Me.frmTEST_FM_IQ.Controls.Add(Me.txtFMIQB)
        Me.frmTEST_FM_IQ.Controls.Add(Me.cmdTestGetFMIQ)
        Me.frmTEST_FM_IQ.Controls.Add(Me.txtFMIQA)
        Me.frmTEST_FM_IQ.Controls.Add(Me.lblFMIQB)
        Me.frmTEST_FM_IQ.Controls.Add(Me.lblFMIQA)
        Me.frmTEST_FM_IQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTEST_FM_IQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTEST_FM_IQ.Location = New System.Drawing.Point(128, 416)
        Me.frmTEST_FM_IQ.Name = "frmTEST_FM_IQ"
        Me.frmTEST_FM_IQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTEST_FM_IQ.Size = New System.Drawing.Size(149, 81)
        Me.frmTEST_FM_IQ.TabIndex = 68
        Me.frmTEST_FM_IQ.TabStop = False
        Me.frmTEST_FM_IQ.Text = "GET_FM_IQ"
        '
        'txtFMIQB
        '
        Me.txtFMIQB.AcceptsReturn = True
        Me.txtFMIQB.BackColor = System.Drawing.SystemColors.Window
        Me.txtFMIQB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFMIQB.Enabled = False
        Me.txtFMIQB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFMIQB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFMIQB.Location = New System.Drawing.Point(80, 32)
        Me.txtFMIQB.MaxLength = 0
        Me.txtFMIQB.Name = "txtFMIQB"
        Me.txtFMIQB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFMIQB.Size = New System.Drawing.Size(57, 19)
        Me.txtFMIQB.TabIndex = 71
        Me.txtFMIQB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetFMIQ
        '
        Me.cmdTestGetFMIQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetFMIQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetFMIQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetFMIQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetFMIQ.Location = New System.Drawing.Point(64, 56)
        Me.cmdTestGetFMIQ.Name = "cmdTestGetFMIQ"
        Me.cmdTestGetFMIQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetFMIQ.Size = New System.Drawing.Size(32, 19)
        Me.cmdTestGetFMIQ.TabIndex = 70
        Me.cmdTestGetFMIQ.Text = "Get"
        Me.cmdTestGetFMIQ.UseVisualStyleBackColor = False
        '
        'txtFMIQA
        '
        Me.txtFMIQA.AcceptsReturn = True
        Me.txtFMIQA.BackColor = System.Drawing.SystemColors.Window
        Me.txtFMIQA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFMIQA.Enabled = False
        Me.txtFMIQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFMIQA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFMIQA.Location = New System.Drawing.Point(16, 32)
        Me.txtFMIQA.MaxLength = 0
        Me.txtFMIQA.Name = "txtFMIQA"
        Me.txtFMIQA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFMIQA.Size = New System.Drawing.Size(57, 19)
        Me.txtFMIQA.TabIndex = 69
        Me.txtFMIQA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFMIQB
        '
        Me.lblFMIQB.BackColor = System.Drawing.SystemColors.Control
        Me.lblFMIQB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFMIQB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMIQB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFMIQB.Location = New System.Drawing.Point(104, 16)
        Me.lblFMIQB.Name = "lblFMIQB"
        Me.lblFMIQB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFMIQB.Size = New System.Drawing.Size(25, 17)
        Me.lblFMIQB.TabIndex = 73
        Me.lblFMIQB.Text = "B"
        '
        'lblFMIQA
        '
        Me.lblFMIQA.BackColor = System.Drawing.SystemColors.Control
        Me.lblFMIQA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFMIQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMIQA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFMIQA.Location = New System.Drawing.Point(40, 16)
        Me.lblFMIQA.Name = "lblFMIQA"
        Me.lblFMIQA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFMIQA.Size = New System.Drawing.Size(25, 17)
        Me.lblFMIQA.TabIndex = 72
        Me.lblFMIQA.Text = "A"
        '
        'frmCAGCRX
        '
        Me.frmCAGCRX.BackColor = System.Drawing.SystemColors.Control
        Me.frmCAGCRX.Controls.Add(Me.txtRxAGCNrmlzd)
        Me.frmCAGCRX.Controls.Add(Me.txtCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.cmdGetCAGCRX)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCNrmlized)
        Me.frmCAGCRX.Controls.Add(Me.lblRxAGCRaw)
        Me.frmCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCAGCRX.Location = New System.Drawing.Point(496, 72)
        Me.frmCAGCRX.Name = "frmCAGCRX"
        Me.frmCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCAGCRX.Size = New System.Drawing.Size(181, 63)
        Me.frmCAGCRX.TabIndex = 62
        Me.frmCAGCRX.TabStop = False
        Me.frmCAGCRX.Text = "GET_RX_AGC"
        '
        'txtRxAGCNrmlzd
        '
        Me.txtRxAGCNrmlzd.AcceptsReturn = True
        Me.txtRxAGCNrmlzd.BackColor = System.Drawing.SystemColors.Window
        Me.txtRxAGCNrmlzd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRxAGCNrmlzd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRxAGCNrmlzd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRxAGCNrmlzd.Location = New System.Drawing.Point(120, 32)
        Me.txtRxAGCNrmlzd.MaxLength = 0
        Me.txtRxAGCNrmlzd.Name = "txtRxAGCNrmlzd"
        Me.txtRxAGCNrmlzd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRxAGCNrmlzd.Size = New System.Drawing.Size(51, 19)
        Me.txtRxAGCNrmlzd.TabIndex = 65
        Me.txtRxAGCNrmlzd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCAGCRX
        '
        Me.txtCAGCRX.AcceptsReturn = True
        Me.txtCAGCRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtCAGCRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAGCRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCAGCRX.Location = New System.Drawing.Point(64, 32)
        Me.txtCAGCRX.MaxLength = 0
        Me.txtCAGCRX.Name = "txtCAGCRX"
        Me.txtCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCAGCRX.Size = New System.Drawing.Size(51, 19)
        Me.txtCAGCRX.TabIndex = 64
        Me.txtCAGCRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGetCAGCRX
        '
        Me.cmdGetCAGCRX.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetCAGCRX.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetCAGCRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetCAGCRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetCAGCRX.Location = New System.Drawing.Point(16, 24)
        Me.cmdGetCAGCRX.Name = "cmdGetCAGCRX"
        Me.cmdGetCAGCRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetCAGCRX.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetCAGCRX.TabIndex = 63
        Me.cmdGetCAGCRX.Text = "Get"
        Me.cmdGetCAGCRX.UseVisualStyleBackColor = False
        '
        'lblRxAGCNrmlized
        '
        Me.lblRxAGCNrmlized.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCNrmlized.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCNrmlized.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCNrmlized.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCNrmlized.Location = New System.Drawing.Point(112, 16)
        Me.lblRxAGCNrmlized.Name = "lblRxAGCNrmlized"
        Me.lblRxAGCNrmlized.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCNrmlized.Size = New System.Drawing.Size(62, 17)
        Me.lblRxAGCNrmlized.TabIndex = 67
        Me.lblRxAGCNrmlized.Text = "Normalized:"
        '
        'lblRxAGCRaw
        '
        Me.lblRxAGCRaw.BackColor = System.Drawing.SystemColors.Control
        Me.lblRxAGCRaw.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRxAGCRaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxAGCRaw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRxAGCRaw.Location = New System.Drawing.Point(64, 16)
        Me.lblRxAGCRaw.Name = "lblRxAGCRaw"
        Me.lblRxAGCRaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRxAGCRaw.Size = New System.Drawing.Size(33, 17)
        Me.lblRxAGCRaw.TabIndex = 66
        Me.lblRxAGCRaw.Text = "Raw:"
        '
        'frmtestgetdvgaoffset
        '
        Me.frmtestgetdvgaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestgetdvgaoffset.Controls.Add(Me.cmdTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Controls.Add(Me.txtTestGetDVGAOffset)
        Me.frmtestgetdvgaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestgetdvgaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestgetdvgaoffset.Location = New System.Drawing.Point(0, 216)
        Me.frmtestgetdvgaoffset.Name = "frmtestgetdvgaoffset"
        Me.frmtestgetdvgaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestgetdvgaoffset.Size = New System.Drawing.Size(125, 47)
        Me.frmtestgetdvgaoffset.TabIndex = 59
        Me.frmtestgetdvgaoffset.TabStop = False
        Me.frmtestgetdvgaoffset.Text = "GET_DVGA_OFFSET"
        '
        'cmdTestGetDVGAOffset
        '
        Me.cmdTestGetDVGAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetDVGAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetDVGAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetDVGAOffset.Location = New System.Drawing.Point(16, 16)
        Me.cmdTestGetDVGAOffset.Name = "cmdTestGetDVGAOffset"
        Me.cmdTestGetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetDVGAOffset.TabIndex = 61
        Me.cmdTestGetDVGAOffset.Text = "Get"
        Me.cmdTestGetDVGAOffset.UseVisualStyleBackColor = False
        '
        'txtTestGetDVGAOffset
        '
        Me.txtTestGetDVGAOffset.AcceptsReturn = True
        Me.txtTestGetDVGAOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetDVGAOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetDVGAOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetDVGAOffset.Location = New System.Drawing.Point(64, 16)
        Me.txtTestGetDVGAOffset.MaxLength = 0
        Me.txtTestGetDVGAOffset.Name = "txtTestGetDVGAOffset"
        Me.txtTestGetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetDVGAOffset.Size = New System.Drawing.Size(51, 19)
        Me.txtTestGetDVGAOffset.TabIndex = 60
        Me.txtTestGetDVGAOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmtestsetdvgaoffset
        '
        Me.frmtestsetdvgaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestsetdvgaoffset.Controls.Add(Me.txtTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Controls.Add(Me.cmdTestSetDVGAOffset)
        Me.frmtestsetdvgaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestsetdvgaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestsetdvgaoffset.Location = New System.Drawing.Point(0, 280)
        Me.frmtestsetdvgaoffset.Name = "frmtestsetdvgaoffset"
        Me.frmtestsetdvgaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestsetdvgaoffset.Size = New System.Drawing.Size(125, 47)
        Me.frmtestsetdvgaoffset.TabIndex = 56
        Me.frmtestsetdvgaoffset.TabStop = False
        Me.frmtestsetdvgaoffset.Text = "SET_DVGA_OFFSET"
        '
        'txtTestSetDVGAOffset
        '
        Me.txtTestSetDVGAOffset.AcceptsReturn = True
        Me.txtTestSetDVGAOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetDVGAOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetDVGAOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetDVGAOffset.Location = New System.Drawing.Point(64, 16)
        Me.txtTestSetDVGAOffset.MaxLength = 0
        Me.txtTestSetDVGAOffset.Name = "txtTestSetDVGAOffset"
        Me.txtTestSetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetDVGAOffset.Size = New System.Drawing.Size(51, 19)
        Me.txtTestSetDVGAOffset.TabIndex = 58
        Me.txtTestSetDVGAOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestSetDVGAOffset
        '
        Me.cmdTestSetDVGAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestSetDVGAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestSetDVGAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestSetDVGAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestSetDVGAOffset.Location = New System.Drawing.Point(16, 16)
        Me.cmdTestSetDVGAOffset.Name = "cmdTestSetDVGAOffset"
        Me.cmdTestSetDVGAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestSetDVGAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetDVGAOffset.TabIndex = 57
        Me.cmdTestSetDVGAOffset.Text = "Set"
        Me.cmdTestSetDVGAOffset.UseVisualStyleBackColor = False
        '
        'frmTestGetCDMAIM2
        '
        Me.frmTestGetCDMAIM2.BackColor = System.Drawing.SystemColors.Control
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2G)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2I)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.cmdTestGetCDMAIM2)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.txtTestGetCDMAIM2Q)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2G)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2I)
        Me.frmTestGetCDMAIM2.Controls.Add(Me.lblTestGetCDMAIM2Q)
        Me.frmTestGetCDMAIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTestGetCDMAIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTestGetCDMAIM2.Location = New System.Drawing.Point(8, 336)
        Me.frmTestGetCDMAIM2.Name = "frmTestGetCDMAIM2"
        Me.frmTestGetCDMAIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTestGetCDMAIM2.Size = New System.Drawing.Size(113, 113)
        Me.frmTestGetCDMAIM2.TabIndex = 48
        Me.frmTestGetCDMAIM2.TabStop = False
        Me.frmTestGetCDMAIM2.Text = "GET_CDMA_IM2"
        '
        'txtTestGetCDMAIM2G
        '
        Me.txtTestGetCDMAIM2G.AcceptsReturn = True
        Me.txtTestGetCDMAIM2G.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2G.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2G.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2G.Location = New System.Drawing.Point(40, 64)
        Me.txtTestGetCDMAIM2G.MaxLength = 0
        Me.txtTestGetCDMAIM2G.Name = "txtTestGetCDMAIM2G"
        Me.txtTestGetCDMAIM2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2G.Size = New System.Drawing.Size(57, 19)
        Me.txtTestGetCDMAIM2G.TabIndex = 52
        Me.txtTestGetCDMAIM2G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTestGetCDMAIM2I
        '
        Me.txtTestGetCDMAIM2I.AcceptsReturn = True
        Me.txtTestGetCDMAIM2I.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2I.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2I.Location = New System.Drawing.Point(40, 16)
        Me.txtTestGetCDMAIM2I.MaxLength = 0
        Me.txtTestGetCDMAIM2I.Name = "txtTestGetCDMAIM2I"
        Me.txtTestGetCDMAIM2I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2I.Size = New System.Drawing.Size(57, 19)
        Me.txtTestGetCDMAIM2I.TabIndex = 51
        Me.txtTestGetCDMAIM2I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetCDMAIM2
        '
        Me.cmdTestGetCDMAIM2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetCDMAIM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetCDMAIM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetCDMAIM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetCDMAIM2.Location = New System.Drawing.Point(48, 88)
        Me.cmdTestGetCDMAIM2.Name = "cmdTestGetCDMAIM2"
        Me.cmdTestGetCDMAIM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetCDMAIM2.Size = New System.Drawing.Size(32, 19)
        Me.cmdTestGetCDMAIM2.TabIndex = 50
        Me.cmdTestGetCDMAIM2.Text = "Get"
        Me.cmdTestGetCDMAIM2.UseVisualStyleBackColor = False
        '
        'txtTestGetCDMAIM2Q
        '
        Me.txtTestGetCDMAIM2Q.AcceptsReturn = True
        Me.txtTestGetCDMAIM2Q.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetCDMAIM2Q.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetCDMAIM2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetCDMAIM2Q.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetCDMAIM2Q.Location = New System.Drawing.Point(40, 40)
        Me.txtTestGetCDMAIM2Q.MaxLength = 0
        Me.txtTestGetCDMAIM2Q.Name = "txtTestGetCDMAIM2Q"
        Me.txtTestGetCDMAIM2Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetCDMAIM2Q.Size = New System.Drawing.Size(57, 19)
        Me.txtTestGetCDMAIM2Q.TabIndex = 49
        Me.txtTestGetCDMAIM2Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTestGetCDMAIM2G
        '
        Me.lblTestGetCDMAIM2G.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2G.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2G.Location = New System.Drawing.Point(24, 64)
        Me.lblTestGetCDMAIM2G.Name = "lblTestGetCDMAIM2G"
        Me.lblTestGetCDMAIM2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2G.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2G.TabIndex = 55
        Me.lblTestGetCDMAIM2G.Text = "G"
        '
        'lblTestGetCDMAIM2I
        '
        Me.lblTestGetCDMAIM2I.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2I.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2I.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2I.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2I.Location = New System.Drawing.Point(27, 16)
        Me.lblTestGetCDMAIM2I.Name = "lblTestGetCDMAIM2I"
        Me.lblTestGetCDMAIM2I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2I.Size = New System.Drawing.Size(9, 17)
        Me.lblTestGetCDMAIM2I.TabIndex = 54
        Me.lblTestGetCDMAIM2I.Text = "I"
        '
        'lblTestGetCDMAIM2Q
        '
        Me.lblTestGetCDMAIM2Q.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetCDMAIM2Q.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetCDMAIM2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetCDMAIM2Q.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetCDMAIM2Q.Location = New System.Drawing.Point(24, 40)
        Me.lblTestGetCDMAIM2Q.Name = "lblTestGetCDMAIM2Q"
        Me.lblTestGetCDMAIM2Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetCDMAIM2Q.Size = New System.Drawing.Size(17, 17)
        Me.lblTestGetCDMAIM2Q.TabIndex = 53
        Me.lblTestGetCDMAIM2Q.Text = "Q"
        '
        'frmtestgetlnaoffset
        '
        Me.frmtestgetlnaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.txtTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Controls.Add(Me.cmdTestGetLNAOffset)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetValue)
        Me.frmtestgetlnaoffset.Controls.Add(Me.Line1)
        Me.frmtestgetlnaoffset.Controls.Add(Me.lblTestGetLNAOffsetIndex)
        Me.frmtestgetlnaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestgetlnaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestgetlnaoffset.Location = New System.Drawing.Point(128, 256)
        Me.frmtestgetlnaoffset.Name = "frmtestgetlnaoffset"
        Me.frmtestgetlnaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestgetlnaoffset.Size = New System.Drawing.Size(149, 79)
        Me.frmtestgetlnaoffset.TabIndex = 42
        Me.frmtestgetlnaoffset.TabStop = False
        Me.frmtestgetlnaoffset.Text = "GET_LNA_OFFSET"
        '
        'txtTestGetLNAOffsetValue
        '
        Me.txtTestGetLNAOffsetValue.AcceptsReturn = True
        Me.txtTestGetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetLNAOffsetValue.Location = New System.Drawing.Point(56, 48)
        Me.txtTestGetLNAOffsetValue.MaxLength = 0
        Me.txtTestGetLNAOffsetValue.Name = "txtTestGetLNAOffsetValue"
        Me.txtTestGetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetLNAOffsetValue.Size = New System.Drawing.Size(73, 19)
        Me.txtTestGetLNAOffsetValue.TabIndex = 45
        Me.txtTestGetLNAOffsetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTestGetLNAOffsetIndex
        '
        Me.txtTestGetLNAOffsetIndex.AcceptsReturn = True
        Me.txtTestGetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestGetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestGetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestGetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestGetLNAOffsetIndex.Location = New System.Drawing.Point(112, 16)
        Me.txtTestGetLNAOffsetIndex.MaxLength = 0
        Me.txtTestGetLNAOffsetIndex.Name = "txtTestGetLNAOffsetIndex"
        Me.txtTestGetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestGetLNAOffsetIndex.Size = New System.Drawing.Size(25, 19)
        Me.txtTestGetLNAOffsetIndex.TabIndex = 44
        Me.txtTestGetLNAOffsetIndex.Text = "0"
        Me.txtTestGetLNAOffsetIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTestGetLNAOffset
        '
        Me.cmdTestGetLNAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestGetLNAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestGetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestGetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestGetLNAOffset.Location = New System.Drawing.Point(24, 16)
        Me.cmdTestGetLNAOffset.Name = "cmdTestGetLNAOffset"
        Me.cmdTestGetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestGetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestGetLNAOffset.TabIndex = 43
        Me.cmdTestGetLNAOffset.Text = "Get"
        Me.cmdTestGetLNAOffset.UseVisualStyleBackColor = False
        '
        'lblTestGetLNAOffsetValue
        '
        Me.lblTestGetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetLNAOffsetValue.Location = New System.Drawing.Point(8, 48)
        Me.lblTestGetLNAOffsetValue.Name = "lblTestGetLNAOffsetValue"
        Me.lblTestGetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetValue.TabIndex = 47
        Me.lblTestGetLNAOffsetValue.Text = "Value:"
        Me.lblTestGetLNAOffsetValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(16, 40)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(120, 1)
        Me.Line1.TabIndex = 48
        '
        'lblTestGetLNAOffsetIndex
        '
        Me.lblTestGetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestGetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestGetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestGetLNAOffsetIndex.Location = New System.Drawing.Point(64, 16)
        Me.lblTestGetLNAOffsetIndex.Name = "lblTestGetLNAOffsetIndex"
        Me.lblTestGetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestGetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestGetLNAOffsetIndex.TabIndex = 46
        Me.lblTestGetLNAOffsetIndex.Text = "Index:"
        Me.lblTestGetLNAOffsetIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmtestsetlnaoffset
        '
        Me.frmtestsetlnaoffset.BackColor = System.Drawing.SystemColors.Control
        Me.frmtestsetlnaoffset.Controls.Add(Me.cmdTestSetLNAOffset)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.txtTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetIndex)
        Me.frmtestsetlnaoffset.Controls.Add(Me.lblTestSetLNAOffsetValue)
        Me.frmtestsetlnaoffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmtestsetlnaoffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmtestsetlnaoffset.Location = New System.Drawing.Point(128, 336)
        Me.frmtestsetlnaoffset.Name = "frmtestsetlnaoffset"
        Me.frmtestsetlnaoffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmtestsetlnaoffset.Size = New System.Drawing.Size(149, 79)
        Me.frmtestsetlnaoffset.TabIndex = 36
        Me.frmtestsetlnaoffset.TabStop = False
        Me.frmtestsetlnaoffset.Text = "SET_LNA_OFFSET"
        '
        'cmdTestSetLNAOffset
        '
        Me.cmdTestSetLNAOffset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestSetLNAOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestSetLNAOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestSetLNAOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestSetLNAOffset.Location = New System.Drawing.Point(16, 24)
        Me.cmdTestSetLNAOffset.Name = "cmdTestSetLNAOffset"
        Me.cmdTestSetLNAOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestSetLNAOffset.Size = New System.Drawing.Size(33, 19)
        Me.cmdTestSetLNAOffset.TabIndex = 39
        Me.cmdTestSetLNAOffset.Text = "Set"
        Me.cmdTestSetLNAOffset.UseVisualStyleBackColor = False
        '
        'txtTestSetLNAOffsetIndex
        '
        Me.txtTestSetLNAOffsetIndex.AcceptsReturn = True
        Me.txtTestSetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetLNAOffsetIndex.Location = New System.Drawing.Point(112, 24)
        Me.txtTestSetLNAOffsetIndex.MaxLength = 0
        Me.txtTestSetLNAOffsetIndex.Name = "txtTestSetLNAOffsetIndex"
        Me.txtTestSetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetLNAOffsetIndex.Size = New System.Drawing.Size(25, 19)
        Me.txtTestSetLNAOffsetIndex.TabIndex = 38
        Me.txtTestSetLNAOffsetIndex.Text = "0"
        Me.txtTestSetLNAOffsetIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTestSetLNAOffsetValue
        '
        Me.txtTestSetLNAOffsetValue.AcceptsReturn = True
        Me.txtTestSetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtTestSetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestSetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestSetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestSetLNAOffsetValue.Location = New System.Drawing.Point(96, 48)
        Me.txtTestSetLNAOffsetValue.MaxLength = 0
        Me.txtTestSetLNAOffsetValue.Name = "txtTestSetLNAOffsetValue"
        Me.txtTestSetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 19)
        Me.txtTestSetLNAOffsetValue.TabIndex = 37
        Me.txtTestSetLNAOffsetValue.Text = "0"
        Me.txtTestSetLNAOffsetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTestSetLNAOffsetIndex
        '
        Me.lblTestSetLNAOffsetIndex.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestSetLNAOffsetIndex.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestSetLNAOffsetIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestSetLNAOffsetIndex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestSetLNAOffsetIndex.Location = New System.Drawing.Point(64, 24)
        Me.lblTestSetLNAOffsetIndex.Name = "lblTestSetLNAOffsetIndex"
        Me.lblTestSetLNAOffsetIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestSetLNAOffsetIndex.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetIndex.TabIndex = 41
        Me.lblTestSetLNAOffsetIndex.Text = "Index:"
        Me.lblTestSetLNAOffsetIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTestSetLNAOffsetValue
        '
        Me.lblTestSetLNAOffsetValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestSetLNAOffsetValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestSetLNAOffsetValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestSetLNAOffsetValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestSetLNAOffsetValue.Location = New System.Drawing.Point(48, 48)
        Me.lblTestSetLNAOffsetValue.Name = "lblTestSetLNAOffsetValue"
        Me.lblTestSetLNAOffsetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestSetLNAOffsetValue.Size = New System.Drawing.Size(41, 17)
        Me.lblTestSetLNAOffsetValue.TabIndex = 40
        Me.lblTestSetLNAOffsetValue.Text = "Value:"
        Me.lblTestSetLNAOffsetValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmPDM
        '
        Me.frmPDM.BackColor = System.Drawing.SystemColors.Control
        Me.frmPDM.Controls.Add(Me.frmTxAGC)
        Me.frmPDM.Controls.Add(Me.frmTRKLo)
        Me.frmPDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPDM.Location = New System.Drawing.Point(208, 16)
        Me.frmPDM.Name = "frmPDM"
        Me.frmPDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPDM.Size = New System.Drawing.Size(145, 153)
        Me.frmPDM.TabIndex = 21
        Me.frmPDM.TabStop = False
        Me.frmPDM.Text = "SET_PDM"
        '
        'frmTxAGC
        '
        Me.frmTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMax)
        Me.frmTxAGC.Controls.Add(Me.lblTxAGCMin)
        Me.frmTxAGC.Controls.Add(Me.TrackBarTxAGC)
        Me.frmTxAGC.Controls.Add(Me.UpDownSetTxAGC)
        Me.frmTxAGC.Controls.Add(Me.cmdSetTxAGC)
        Me.frmTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.frmTxAGC.Name = "frmTxAGC"
        Me.frmTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxAGC.Size = New System.Drawing.Size(65, 127)
        Me.frmTxAGC.TabIndex = 29
        Me.frmTxAGC.TabStop = False
        Me.frmTxAGC.Text = "Tx AGC"
        '
        'lblTxAGCMax
        '
        Me.lblTxAGCMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMax.Location = New System.Drawing.Point(32, 16)
        Me.lblTxAGCMax.Name = "lblTxAGCMax"
        Me.lblTxAGCMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMax.TabIndex = 143
        Me.lblTxAGCMax.Text = "511"
        '
        'lblTxAGCMin
        '
        Me.lblTxAGCMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxAGCMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxAGCMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxAGCMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxAGCMin.Location = New System.Drawing.Point(32, 64)
        Me.lblTxAGCMin.Name = "lblTxAGCMin"
        Me.lblTxAGCMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxAGCMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTxAGCMin.TabIndex = 144
        Me.lblTxAGCMin.Text = "0"
        '
        'TrackBarTxAGC
        '
        Me.TrackBarTxAGC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTxAGC.Location = New System.Drawing.Point(8, 16)
        Me.TrackBarTxAGC.Maximum = 511
        Me.TrackBarTxAGC.Name = "TrackBarTxAGC"
        Me.TrackBarTxAGC.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTxAGC.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTxAGC.TabIndex = 145
        Me.TrackBarTxAGC.TickFrequency = 15
        Me.TrackBarTxAGC.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTxAGC.Value = 256
        '
        'UpDownSetTxAGC
        '
        Me.UpDownSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTxAGC.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTxAGC.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTxAGC.Name = "UpDownSetTxAGC"
        Me.UpDownSetTxAGC.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTxAGC.TabIndex = 37
        Me.UpDownSetTxAGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTxAGC.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'cmdSetTxAGC
        '
        Me.cmdSetTxAGC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTxAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTxAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTxAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTxAGC.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTxAGC.Name = "cmdSetTxAGC"
        Me.cmdSetTxAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTxAGC.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTxAGC.TabIndex = 31
        Me.cmdSetTxAGC.Text = "Set"
        Me.cmdSetTxAGC.UseVisualStyleBackColor = False
        '
        'frmTRKLo
        '
        Me.frmTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMax)
        Me.frmTRKLo.Controls.Add(Me.lblTRKLoMin)
        Me.frmTRKLo.Controls.Add(Me.TrackBarTRKLo)
        Me.frmTRKLo.Controls.Add(Me.UpDownSetTRKLo)
        Me.frmTRKLo.Controls.Add(Me.cmdSetTRKLo)
        Me.frmTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTRKLo.Location = New System.Drawing.Point(72, 16)
        Me.frmTRKLo.Name = "frmTRKLo"
        Me.frmTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTRKLo.Size = New System.Drawing.Size(65, 127)
        Me.frmTRKLo.TabIndex = 22
        Me.frmTRKLo.TabStop = False
        Me.frmTRKLo.Text = "TRK_LO"
        '
        'lblTRKLoMax
        '
        Me.lblTRKLoMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMax.Location = New System.Drawing.Point(32, 16)
        Me.lblTRKLoMax.Name = "lblTRKLoMax"
        Me.lblTRKLoMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMax.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMax.TabIndex = 149
        Me.lblTRKLoMax.Text = "511"
        '
        'lblTRKLoMin
        '
        Me.lblTRKLoMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTRKLoMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTRKLoMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTRKLoMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTRKLoMin.Location = New System.Drawing.Point(32, 64)
        Me.lblTRKLoMin.Name = "lblTRKLoMin"
        Me.lblTRKLoMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTRKLoMin.Size = New System.Drawing.Size(20, 17)
        Me.lblTRKLoMin.TabIndex = 150
        Me.lblTRKLoMin.Text = "0"
        '
        'TrackBarTRKLo
        '
        Me.TrackBarTRKLo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBarTRKLo.Location = New System.Drawing.Point(8, 16)
        Me.TrackBarTRKLo.Maximum = 511
        Me.TrackBarTRKLo.Name = "TrackBarTRKLo"
        Me.TrackBarTRKLo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarTRKLo.Size = New System.Drawing.Size(42, 60)
        Me.TrackBarTRKLo.TabIndex = 151
        Me.TrackBarTRKLo.TickFrequency = 15
        Me.TrackBarTRKLo.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarTRKLo.Value = 256
        '
        'UpDownSetTRKLo
        '
        Me.UpDownSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetTRKLo.Location = New System.Drawing.Point(8, 82)
        Me.UpDownSetTRKLo.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.UpDownSetTRKLo.Name = "UpDownSetTRKLo"
        Me.UpDownSetTRKLo.Size = New System.Drawing.Size(48, 20)
        Me.UpDownSetTRKLo.TabIndex = 148
        Me.UpDownSetTRKLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownSetTRKLo.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'cmdSetTRKLo
        '
        Me.cmdSetTRKLo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetTRKLo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetTRKLo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetTRKLo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetTRKLo.Location = New System.Drawing.Point(8, 104)
        Me.cmdSetTRKLo.Name = "cmdSetTRKLo"
        Me.cmdSetTRKLo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetTRKLo.Size = New System.Drawing.Size(49, 19)
        Me.cmdSetTRKLo.TabIndex = 24
        Me.cmdSetTRKLo.Text = "Set"
        Me.cmdSetTRKLo.UseVisualStyleBackColor = False
        '
        'frmLNARange
        '
        Me.frmLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmLNARange.Controls.Add(Me.comboLNARange)
        Me.frmLNARange.Controls.Add(Me.cmdSetLNARange)
        Me.frmLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLNARange.Location = New System.Drawing.Point(128, 192)
        Me.frmLNARange.Name = "frmLNARange"
        Me.frmLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLNARange.Size = New System.Drawing.Size(149, 64)
        Me.frmLNARange.TabIndex = 18
        Me.frmLNARange.TabStop = False
        Me.frmLNARange.Text = "SET_LNA_RANGE"
        '
        'comboLNARange
        '
        Me.comboLNARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboLNARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLNARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboLNARange.Items.AddRange(New Object() {"LNA_R0", "LNA_R1", "LNA_R2", "LNA_R3"})
        Me.comboLNARange.Location = New System.Drawing.Point(5, 16)
        Me.comboLNARange.Name = "comboLNARange"
        Me.comboLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboLNARange.Size = New System.Drawing.Size(120, 21)
        Me.comboLNARange.TabIndex = 20
        '
        'cmdSetLNARange
        '
        Me.cmdSetLNARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetLNARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetLNARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetLNARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetLNARange.Location = New System.Drawing.Point(48, 40)
        Me.cmdSetLNARange.Name = "cmdSetLNARange"
        Me.cmdSetLNARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetLNARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetLNARange.TabIndex = 19
        Me.cmdSetLNARange.Text = "Set"
        Me.cmdSetLNARange.UseVisualStyleBackColor = False
        '
        'frmPARange
        '
        Me.frmPARange.BackColor = System.Drawing.SystemColors.Control
        Me.frmPARange.Controls.Add(Me.cmdSetPARange)
        Me.frmPARange.Controls.Add(Me.comboPARange)
        Me.frmPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPARange.Location = New System.Drawing.Point(0, 104)
        Me.frmPARange.Name = "frmPARange"
        Me.frmPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPARange.Size = New System.Drawing.Size(125, 64)
        Me.frmPARange.TabIndex = 15
        Me.frmPARange.TabStop = False
        Me.frmPARange.Text = "SET_PA_RANGE"
        '
        'cmdSetPARange
        '
        Me.cmdSetPARange.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetPARange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetPARange.Location = New System.Drawing.Point(48, 40)
        Me.cmdSetPARange.Name = "cmdSetPARange"
        Me.cmdSetPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetPARange.Size = New System.Drawing.Size(57, 19)
        Me.cmdSetPARange.TabIndex = 17
        Me.cmdSetPARange.Text = "Set"
        Me.cmdSetPARange.UseVisualStyleBackColor = False
        '
        'comboPARange
        '
        Me.comboPARange.BackColor = System.Drawing.SystemColors.Window
        Me.comboPARange.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboPARange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPARange.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPARange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboPARange.Items.AddRange(New Object() {"PA_R0", "PA_R1", "PA_R2", "PA_R3"})
        Me.comboPARange.Location = New System.Drawing.Point(8, 16)
        Me.comboPARange.Name = "comboPARange"
        Me.comboPARange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboPARange.Size = New System.Drawing.Size(105, 21)
        Me.comboPARange.TabIndex = 16
        '
        'frmTxOnOff
        '
        Me.frmTxOnOff.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOff)
        Me.frmTxOnOff.Controls.Add(Me.cmdTXOn)
        Me.frmTxOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxOnOff.Location = New System.Drawing.Point(0, 40)
        Me.frmTxOnOff.Name = "frmTxOnOff"
        Me.frmTxOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxOnOff.Size = New System.Drawing.Size(79, 64)
        Me.frmTxOnOff.TabIndex = 12
        Me.frmTxOnOff.TabStop = False
        Me.frmTxOnOff.Text = "SET_TX"
        '
        'cmdTXOff
        '
        Me.cmdTXOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOff.Location = New System.Drawing.Point(8, 34)
        Me.cmdTXOff.Name = "cmdTXOff"
        Me.cmdTXOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOff.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOff.TabIndex = 13
        Me.cmdTXOff.Text = "OFF"
        Me.cmdTXOff.UseVisualStyleBackColor = False
        '
        'cmdTXOn
        '
        Me.cmdTXOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTXOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTXOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTXOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTXOn.Location = New System.Drawing.Point(8, 16)
        Me.cmdTXOn.Name = "cmdTXOn"
        Me.cmdTXOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTXOn.Size = New System.Drawing.Size(57, 19)
        Me.cmdTXOn.TabIndex = 14
        Me.cmdTXOn.Text = "ON"
        Me.cmdTXOn.UseVisualStyleBackColor = False
        '
        'frmTXWaveform
        '
        Me.frmTXWaveform.BackColor = System.Drawing.SystemColors.Control
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCW)
        Me.frmTXWaveform.Controls.Add(Me.cmdWaveformCDMA)
        Me.frmTXWaveform.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTXWaveform.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTXWaveform.Location = New System.Drawing.Point(80, 40)
        Me.frmTXWaveform.Name = "frmTXWaveform"
        Me.frmTXWaveform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTXWaveform.Size = New System.Drawing.Size(120, 64)
        Me.frmTXWaveform.TabIndex = 9
        Me.frmTXWaveform.TabStop = False
        Me.frmTXWaveform.Text = "CDMA_WAVEFORM"
        '
        'cmdWaveformCW
        '
        Me.cmdWaveformCW.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCW.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCW.Location = New System.Drawing.Point(32, 34)
        Me.cmdWaveformCW.Name = "cmdWaveformCW"
        Me.cmdWaveformCW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCW.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCW.TabIndex = 10
        Me.cmdWaveformCW.Text = "CW"
        Me.cmdWaveformCW.UseVisualStyleBackColor = False
        '
        'cmdWaveformCDMA
        '
        Me.cmdWaveformCDMA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWaveformCDMA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWaveformCDMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWaveformCDMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWaveformCDMA.Location = New System.Drawing.Point(32, 16)
        Me.cmdWaveformCDMA.Name = "cmdWaveformCDMA"
        Me.cmdWaveformCDMA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWaveformCDMA.Size = New System.Drawing.Size(57, 19)
        Me.cmdWaveformCDMA.TabIndex = 11
        Me.cmdWaveformCDMA.Text = "CDMA"
        Me.cmdWaveformCDMA.UseVisualStyleBackColor = False
        '
        'frmTEST_FREQ_SENSE_GAIN
        '
        Me.frmTEST_FREQ_SENSE_GAIN.BackColor = System.Drawing.SystemColors.Control
        Me.frmTEST_FREQ_SENSE_GAIN.Controls.Add(Me.txtFreqSenseGain)
        Me.frmTEST_FREQ_SENSE_GAIN.Controls.Add(Me.cmdFreqSenseGain)
        Me.frmTEST_FREQ_SENSE_GAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTEST_FREQ_SENSE_GAIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTEST_FREQ_SENSE_GAIN.Location = New System.Drawing.Point(696, 8)
        Me.frmTEST_FREQ_SENSE_GAIN.Name = "frmTEST_FREQ_SENSE_GAIN"
        Me.frmTEST_FREQ_SENSE_GAIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTEST_FREQ_SENSE_GAIN.Size = New System.Drawing.Size(216, 41)
        Me.frmTEST_FREQ_SENSE_GAIN.TabIndex = 6
        Me.frmTEST_FREQ_SENSE_GAIN.TabStop = False
        Me.frmTEST_FREQ_SENSE_GAIN.Text = "FTM_SET_FREQUENCY_SENSE_GAIN"
        '
        'txtFreqSenseGain
        '
        Me.txtFreqSenseGain.AcceptsReturn = True
        Me.txtFreqSenseGain.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreqSenseGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreqSenseGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreqSenseGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreqSenseGain.Location = New System.Drawing.Point(80, 16)
        Me.txtFreqSenseGain.MaxLength = 0
        Me.txtFreqSenseGain.Name = "txtFreqSenseGain"
        Me.txtFreqSenseGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreqSenseGain.Size = New System.Drawing.Size(105, 19)
        Me.txtFreqSenseGain.TabIndex = 8
        Me.txtFreqSenseGain.Text = "61"
        Me.txtFreqSenseGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFreqSenseGain
        '
        Me.cmdFreqSenseGain.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFreqSenseGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFreqSenseGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFreqSenseGain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFreqSenseGain.Location = New System.Drawing.Point(32, 16)
        Me.cmdFreqSenseGain.Name = "cmdFreqSenseGain"
        Me.cmdFreqSenseGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFreqSenseGain.Size = New System.Drawing.Size(32, 19)
        Me.cmdFreqSenseGain.TabIndex = 7
        Me.cmdFreqSenseGain.Text = "Set"
        Me.cmdFreqSenseGain.UseVisualStyleBackColor = False
        '
        'frmTxST
        '
        Me.frmTxST.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxST.Controls.Add(Me.cmdTxSTOFF)
        Me.frmTxST.Controls.Add(Me.cmdTxSTON)
        Me.frmTxST.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxST.Location = New System.Drawing.Point(696, 56)
        Me.frmTxST.Name = "frmTxST"
        Me.frmTxST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxST.Size = New System.Drawing.Size(80, 64)
        Me.frmTxST.TabIndex = 3
        Me.frmTxST.TabStop = False
        Me.frmTxST.Text = "FM_TX_ST"
        '
        'cmdTxSTOFF
        '
        Me.cmdTxSTOFF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxSTOFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxSTOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxSTOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxSTOFF.Location = New System.Drawing.Point(8, 34)
        Me.cmdTxSTOFF.Name = "cmdTxSTOFF"
        Me.cmdTxSTOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxSTOFF.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxSTOFF.TabIndex = 4
        Me.cmdTxSTOFF.Text = "OFF"
        Me.cmdTxSTOFF.UseVisualStyleBackColor = False
        '
        'cmdTxSTON
        '
        Me.cmdTxSTON.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTxSTON.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTxSTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTxSTON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTxSTON.Location = New System.Drawing.Point(8, 16)
        Me.cmdTxSTON.Name = "cmdTxSTON"
        Me.cmdTxSTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTxSTON.Size = New System.Drawing.Size(57, 19)
        Me.cmdTxSTON.TabIndex = 5
        Me.cmdTxSTON.Text = "ON"
        Me.cmdTxSTON.UseVisualStyleBackColor = False
        '
        'frmADC
        '
        Me.frmADC.BackColor = System.Drawing.SystemColors.Control
        Me.frmADC.Controls.Add(Me.comboGetADCVal)
        Me.frmADC.Controls.Add(Me.txtADC)
        Me.frmADC.Controls.Add(Me.cmdGetADC)
        Me.frmADC.Controls.Add(Me.lblGetADC)
        Me.frmADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmADC.Location = New System.Drawing.Point(312, 256)
        Me.frmADC.Name = "frmADC"
        Me.frmADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmADC.Size = New System.Drawing.Size(269, 73)
        Me.frmADC.TabIndex = 0
        Me.frmADC.TabStop = False
        Me.frmADC.Text = "GET_ADC_VAL"
        '
        'comboGetADCVal
        '
        Me.comboGetADCVal.BackColor = System.Drawing.SystemColors.Window
        Me.comboGetADCVal.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboGetADCVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGetADCVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGetADCVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboGetADCVal.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0D", "0E", "0F", "10", "11", "FF - Manual Entry"})
        Me.comboGetADCVal.Location = New System.Drawing.Point(16, 32)
        Me.comboGetADCVal.Name = "comboGetADCVal"
        Me.comboGetADCVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboGetADCVal.Size = New System.Drawing.Size(120, 21)
        Me.comboGetADCVal.TabIndex = 77
        '
        'txtADC
        '
        Me.txtADC.AcceptsReturn = True
        Me.txtADC.BackColor = System.Drawing.SystemColors.Window
        Me.txtADC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADC.Location = New System.Drawing.Point(176, 40)
        Me.txtADC.MaxLength = 0
        Me.txtADC.Name = "txtADC"
        Me.txtADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADC.Size = New System.Drawing.Size(33, 19)
        Me.txtADC.TabIndex = 2
        '
        'cmdGetADC
        '
        Me.cmdGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetADC.Location = New System.Drawing.Point(176, 16)
        Me.cmdGetADC.Name = "cmdGetADC"
        Me.cmdGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetADC.Size = New System.Drawing.Size(33, 19)
        Me.cmdGetADC.TabIndex = 1
        Me.cmdGetADC.Text = "Get"
        Me.cmdGetADC.UseVisualStyleBackColor = False
        '
        'lblGetADC
        '
        Me.lblGetADC.BackColor = System.Drawing.SystemColors.Control
        Me.lblGetADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGetADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGetADC.Location = New System.Drawing.Point(16, 16)
        Me.lblGetADC.Name = "lblGetADC"
        Me.lblGetADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGetADC.Size = New System.Drawing.Size(105, 17)
        Me.lblGetADC.TabIndex = 78
        Me.lblGetADC.Text = "ADC Channel:"
        '
        'FormCDMA1X_FTM1_6050
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.frmRawData)
        Me.Controls.Add(Me.frmNVWrite)
        Me.Controls.Add(Me.frmGetSynthLockState)
        Me.Controls.Add(Me.frmTEST_FM_IQ)
        Me.Controls.Add(Me.frmCAGCRX)
        Me.Controls.Add(Me.frmtestgetdvgaoffset)
        Me.Controls.Add(Me.frmtestsetdvgaoffset)
        Me.Controls.Add(Me.frmTestGetCDMAIM2)
        Me.Controls.Add(Me.frmtestgetlnaoffset)
        Me.Controls.Add(Me.frmtestsetlnaoffset)
        Me.Controls.Add(Me.frmPDM)
        Me.Controls.Add(Me.frmLNARange)
        Me.Controls.Add(Me.frmPARange)
        Me.Controls.Add(Me.frmTxOnOff)
        Me.Controls.Add(Me.frmTXWaveform)
        Me.Controls.Add(Me.frmTEST_FREQ_SENSE_GAIN)
        Me.Controls.Add(Me.frmTxST)
        Me.Controls.Add(Me.frmADC)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCDMA1X_FTM1_6050"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmRawData.ResumeLayout(False)
        Me.frmNVWrite.ResumeLayout(False)
        Me.frmGetSynthLockState.ResumeLayout(False)
        Me.frmTEST_FM_IQ.ResumeLayout(False)
        Me.frmCAGCRX.ResumeLayout(False)
        Me.frmtestgetdvgaoffset.ResumeLayout(False)
        Me.frmtestsetdvgaoffset.ResumeLayout(False)
        Me.frmTestGetCDMAIM2.ResumeLayout(False)
        Me.frmtestgetlnaoffset.ResumeLayout(False)
        Me.frmtestsetlnaoffset.ResumeLayout(False)
        Me.frmPDM.ResumeLayout(False)
        Me.frmTxAGC.ResumeLayout(False)
        Me.frmTxAGC.PerformLayout()
        CType(Me.TrackBarTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTxAGC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTRKLo.ResumeLayout(False)
        Me.frmTRKLo.PerformLayout()
        CType(Me.TrackBarTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownSetTRKLo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmLNARange.ResumeLayout(False)
        Me.frmPARange.ResumeLayout(False)
        Me.frmTxOnOff.ResumeLayout(False)
        Me.frmTXWaveform.ResumeLayout(False)
        Me.frmTEST_FREQ_SENSE_GAIN.ResumeLayout(False)
        Me.frmTxST.ResumeLayout(False)
        Me.frmADC.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents frmRawData As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSendData As System.Windows.Forms.Button
    Friend WithEvents txtFromRadio As System.Windows.Forms.TextBox
    Friend WithEvents txtToRadio As System.Windows.Forms.TextBox
    Friend WithEvents lblFromRadio As System.Windows.Forms.Label
    Friend WithEvents lblToRadio As System.Windows.Forms.Label
    Friend WithEvents frmNVWrite As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWriteNVData As System.Windows.Forms.Button
    Friend WithEvents comboNVAccess As System.Windows.Forms.ComboBox
    Friend WithEvents chkNVWriteRestart As System.Windows.Forms.CheckBox
    Friend WithEvents chkNVWriteOfflineDigital As System.Windows.Forms.CheckBox
    Friend WithEvents cmdReadNVData As System.Windows.Forms.Button
    Friend WithEvents txtNVData As System.Windows.Forms.TextBox
    Friend WithEvents lblNVData As System.Windows.Forms.Label
    Friend WithEvents lblnvwrite2 As System.Windows.Forms.Label
    Friend WithEvents Line3 As System.Windows.Forms.Label
    Friend WithEvents lblNVWriteoptions As System.Windows.Forms.Label
    Friend WithEvents frmGetSynthLockState As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGetSynthLockState As System.Windows.Forms.Button
    Friend WithEvents txtGetSynthLockState As System.Windows.Forms.TextBox
    Friend WithEvents frmTEST_FM_IQ As System.Windows.Forms.GroupBox
    Friend WithEvents txtFMIQB As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestGetFMIQ As System.Windows.Forms.Button
    Friend WithEvents txtFMIQA As System.Windows.Forms.TextBox
    Friend WithEvents lblFMIQB As System.Windows.Forms.Label
    Friend WithEvents lblFMIQA As System.Windows.Forms.Label
    Friend WithEvents frmCAGCRX As System.Windows.Forms.GroupBox
    Friend WithEvents txtRxAGCNrmlzd As System.Windows.Forms.TextBox
    Friend WithEvents txtCAGCRX As System.Windows.Forms.TextBox
    Friend WithEvents cmdGetCAGCRX As System.Windows.Forms.Button
    Friend WithEvents lblRxAGCNrmlized As System.Windows.Forms.Label
    Friend WithEvents lblRxAGCRaw As System.Windows.Forms.Label
    Friend WithEvents frmtestgetdvgaoffset As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTestGetDVGAOffset As System.Windows.Forms.Button
    Friend WithEvents txtTestGetDVGAOffset As System.Windows.Forms.TextBox
    Friend WithEvents frmtestsetdvgaoffset As System.Windows.Forms.GroupBox
    Friend WithEvents txtTestSetDVGAOffset As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestSetDVGAOffset As System.Windows.Forms.Button
    Friend WithEvents frmTestGetCDMAIM2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTestGetCDMAIM2G As System.Windows.Forms.TextBox
    Friend WithEvents txtTestGetCDMAIM2I As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestGetCDMAIM2 As System.Windows.Forms.Button
    Friend WithEvents txtTestGetCDMAIM2Q As System.Windows.Forms.TextBox
    Friend WithEvents lblTestGetCDMAIM2G As System.Windows.Forms.Label
    Friend WithEvents lblTestGetCDMAIM2I As System.Windows.Forms.Label
    Friend WithEvents lblTestGetCDMAIM2Q As System.Windows.Forms.Label
    Friend WithEvents frmtestgetlnaoffset As System.Windows.Forms.GroupBox
    Friend WithEvents txtTestGetLNAOffsetValue As System.Windows.Forms.TextBox
    Friend WithEvents txtTestGetLNAOffsetIndex As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestGetLNAOffset As System.Windows.Forms.Button
    Friend WithEvents lblTestGetLNAOffsetValue As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents lblTestGetLNAOffsetIndex As System.Windows.Forms.Label
    Friend WithEvents frmtestsetlnaoffset As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTestSetLNAOffset As System.Windows.Forms.Button
    Friend WithEvents txtTestSetLNAOffsetIndex As System.Windows.Forms.TextBox
    Friend WithEvents txtTestSetLNAOffsetValue As System.Windows.Forms.TextBox
    Friend WithEvents lblTestSetLNAOffsetIndex As System.Windows.Forms.Label
    Friend WithEvents lblTestSetLNAOffsetValue As System.Windows.Forms.Label
    Friend WithEvents frmPDM As System.Windows.Forms.GroupBox
    Friend WithEvents frmTxAGC As System.Windows.Forms.GroupBox
    Friend WithEvents lblTxAGCMax As System.Windows.Forms.Label
    Friend WithEvents lblTxAGCMin As System.Windows.Forms.Label
    Friend WithEvents TrackBarTxAGC As System.Windows.Forms.TrackBar
    Friend WithEvents UpDownSetTxAGC As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetTxAGC As System.Windows.Forms.Button
    Friend WithEvents frmTRKLo As System.Windows.Forms.GroupBox
    Friend WithEvents lblTRKLoMax As System.Windows.Forms.Label
    Friend WithEvents lblTRKLoMin As System.Windows.Forms.Label
    Friend WithEvents TrackBarTRKLo As System.Windows.Forms.TrackBar
    Friend WithEvents UpDownSetTRKLo As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSetTRKLo As System.Windows.Forms.Button
    Friend WithEvents frmLNARange As System.Windows.Forms.GroupBox
    Friend WithEvents comboLNARange As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSetLNARange As System.Windows.Forms.Button
    Friend WithEvents frmPARange As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetPARange As System.Windows.Forms.Button
    Friend WithEvents comboPARange As System.Windows.Forms.ComboBox
    Friend WithEvents frmTxOnOff As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTXOff As System.Windows.Forms.Button
    Friend WithEvents cmdTXOn As System.Windows.Forms.Button
    Friend WithEvents frmTXWaveform As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWaveformCW As System.Windows.Forms.Button
    Friend WithEvents cmdWaveformCDMA As System.Windows.Forms.Button
    Friend WithEvents frmTEST_FREQ_SENSE_GAIN As System.Windows.Forms.GroupBox
    Friend WithEvents txtFreqSenseGain As System.Windows.Forms.TextBox
    Friend WithEvents cmdFreqSenseGain As System.Windows.Forms.Button
    Friend WithEvents frmTxST As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTxSTOFF As System.Windows.Forms.Button
    Friend WithEvents cmdTxSTON As System.Windows.Forms.Button
    Friend WithEvents frmADC As System.Windows.Forms.GroupBox
    Friend WithEvents comboGetADCVal As System.Windows.Forms.ComboBox
    Friend WithEvents txtADC As System.Windows.Forms.TextBox
    Friend WithEvents cmdGetADC As System.Windows.Forms.Button
    Friend WithEvents lblGetADC As System.Windows.Forms.Label

End Class
