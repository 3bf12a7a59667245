Partial Class FormCDMA_Header
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmRestart = New System.Windows.Forms.GroupBox
        Me.cmdRestart = New System.Windows.Forms.Button
        Me.frmUSB = New System.Windows.Forms.GroupBox
        Me.cmdFindDevice = New System.Windows.Forms.Button
        Me.cmdSaveHistory = New System.Windows.Forms.Button
        Me.frmSuspend = New System.Windows.Forms.GroupBox
        Me.cmdGetMode = New System.Windows.Forms.Button
        Me.cmdNormalMode = New System.Windows.Forms.Button
        Me.cmdSuspend = New System.Windows.Forms.Button
        Me.cmdDataMode = New System.Windows.Forms.Button
        Me.frmCPMode = New System.Windows.Forms.GroupBox
        Me.cmdGetCPMODE = New System.Windows.Forms.Button
        Me.cmdCpmodeCDMA1900 = New System.Windows.Forms.Button
        Me.cmdCpmodeCDMA800 = New System.Windows.Forms.Button
        Me.cmdCpmodeAmps = New System.Windows.Forms.Button
        Me.frmLoadSynth = New System.Windows.Forms.GroupBox
        Me.txtFreqTX = New System.Windows.Forms.TextBox
        Me.txtFreqRX = New System.Windows.Forms.TextBox
        Me.txtLoadSyn = New System.Windows.Forms.TextBox
        Me.cmdSetChannel = New System.Windows.Forms.Button
        Me.lblChan2Freq1900Tx = New System.Windows.Forms.Label
        Me.lblChan2Freq1900Rx = New System.Windows.Forms.Label
        Me.optStatusSingleEntry = New System.Windows.Forms.RadioButton
        Me.optStatusMultipleEntry = New System.Windows.Forms.RadioButton
        Me.cmdClearStatus = New System.Windows.Forms.Button
        Me.frmFLEXVersion = New System.Windows.Forms.GroupBox
        Me.txtFLEXVersion = New System.Windows.Forms.TextBox
        Me.cmdGetFLEXVersion = New System.Windows.Forms.Button
        Me.frmESN = New System.Windows.Forms.GroupBox
        Me.txtESN = New System.Windows.Forms.TextBox
        Me.cmdESN = New System.Windows.Forms.Button
        Me.frmUpid = New System.Windows.Forms.GroupBox
        Me.cmdGetUpid = New System.Windows.Forms.Button
        Me.txtUpidData = New System.Windows.Forms.TextBox
        Me.cmdSetUpid = New System.Windows.Forms.Button
        Me.frmVersion = New System.Windows.Forms.GroupBox
        Me.cmdGetVersion = New System.Windows.Forms.Button
        Me.txtVersion = New System.Windows.Forms.TextBox
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.frmRestart.SuspendLayout()
        Me.frmUSB.SuspendLayout()
        Me.frmSuspend.SuspendLayout()
        Me.frmCPMode.SuspendLayout()
        Me.frmLoadSynth.SuspendLayout()
        Me.frmFLEXVersion.SuspendLayout()
        Me.frmESN.SuspendLayout()
        Me.frmUpid.SuspendLayout()
        Me.frmVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRestart
        '
        Me.frmRestart.BackColor = System.Drawing.SystemColors.Control
        Me.frmRestart.Controls.Add(Me.cmdRestart)
        Me.frmRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRestart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRestart.Location = New System.Drawing.Point(259, 57)
        Me.frmRestart.Name = "frmRestart"
        Me.frmRestart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRestart.Size = New System.Drawing.Size(72, 40)
        Me.frmRestart.TabIndex = 39
        Me.frmRestart.TabStop = False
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
        Me.cmdRestart.Size = New System.Drawing.Size(60, 19)
        Me.cmdRestart.TabIndex = 40
        Me.cmdRestart.Text = "RESTART"
        '
        'frmUSB
        '
        Me.frmUSB.BackColor = System.Drawing.SystemColors.Control
        Me.frmUSB.Controls.Add(Me.cmdFindDevice)
        Me.frmUSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmUSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmUSB.Location = New System.Drawing.Point(259, 0)
        Me.frmUSB.Name = "frmUSB"
        Me.frmUSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmUSB.Size = New System.Drawing.Size(76, 41)
        Me.frmUSB.TabIndex = 34
        Me.frmUSB.TabStop = False
        Me.frmUSB.Text = "USB"
        '
        'cmdFindDevice
        '
        Me.cmdFindDevice.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFindDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFindDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFindDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFindDevice.Location = New System.Drawing.Point(4, 14)
        Me.cmdFindDevice.Name = "cmdFindDevice"
        Me.cmdFindDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFindDevice.Size = New System.Drawing.Size(67, 19)
        Me.cmdFindDevice.TabIndex = 29
        Me.cmdFindDevice.Text = "Find Device"
        '
        'cmdSaveHistory
        '
        Me.cmdSaveHistory.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveHistory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveHistory.Location = New System.Drawing.Point(760, 80)
        Me.cmdSaveHistory.Name = "cmdSaveHistory"
        Me.cmdSaveHistory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveHistory.Size = New System.Drawing.Size(74, 19)
        Me.cmdSaveHistory.TabIndex = 23
        Me.cmdSaveHistory.Text = "Save to File "
        '
        'frmSuspend
        '
        Me.frmSuspend.BackColor = System.Drawing.SystemColors.Control
        Me.frmSuspend.Controls.Add(Me.cmdGetMode)
        Me.frmSuspend.Controls.Add(Me.cmdNormalMode)
        Me.frmSuspend.Controls.Add(Me.cmdSuspend)
        Me.frmSuspend.Controls.Add(Me.cmdDataMode)
        Me.frmSuspend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSuspend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSuspend.Location = New System.Drawing.Point(0, 0)
        Me.frmSuspend.Name = "frmSuspend"
        Me.frmSuspend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSuspend.Size = New System.Drawing.Size(81, 97)
        Me.frmSuspend.TabIndex = 16
        Me.frmSuspend.TabStop = False
        Me.frmSuspend.Text = "SUSPEND"
        '
        'cmdGetMode
        '
        Me.cmdGetMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetMode.Location = New System.Drawing.Point(8, 74)
        Me.cmdGetMode.Name = "cmdGetMode"
        Me.cmdGetMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetMode.Size = New System.Drawing.Size(65, 19)
        Me.cmdGetMode.TabIndex = 28
        Me.cmdGetMode.Text = "Get Mode"
        '
        'cmdNormalMode
        '
        Me.cmdNormalMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNormalMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNormalMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNormalMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNormalMode.Location = New System.Drawing.Point(8, 52)
        Me.cmdNormalMode.Name = "cmdNormalMode"
        Me.cmdNormalMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNormalMode.Size = New System.Drawing.Size(65, 19)
        Me.cmdNormalMode.TabIndex = 27
        Me.cmdNormalMode.Text = "Normal"
        '
        'cmdSuspend
        '
        Me.cmdSuspend.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSuspend.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSuspend.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSuspend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSuspend.Location = New System.Drawing.Point(8, 34)
        Me.cmdSuspend.Name = "cmdSuspend"
        Me.cmdSuspend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSuspend.Size = New System.Drawing.Size(65, 19)
        Me.cmdSuspend.TabIndex = 18
        Me.cmdSuspend.Text = "SUSPEND"
        '
        'cmdDataMode
        '
        Me.cmdDataMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDataMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataMode.Location = New System.Drawing.Point(8, 16)
        Me.cmdDataMode.Name = "cmdDataMode"
        Me.cmdDataMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataMode.Size = New System.Drawing.Size(65, 19)
        Me.cmdDataMode.TabIndex = 19
        Me.cmdDataMode.Text = "AT+MODE"
        '
        'frmCPMode
        '
        Me.frmCPMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmCPMode.Controls.Add(Me.cmdGetCPMODE)
        Me.frmCPMode.Controls.Add(Me.cmdCpmodeCDMA1900)
        Me.frmCPMode.Controls.Add(Me.cmdCpmodeCDMA800)
        Me.frmCPMode.Controls.Add(Me.cmdCpmodeAmps)
        Me.frmCPMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCPMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCPMode.Location = New System.Drawing.Point(79, 0)
        Me.frmCPMode.Name = "frmCPMode"
        Me.frmCPMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCPMode.Size = New System.Drawing.Size(85, 97)
        Me.frmCPMode.TabIndex = 12
        Me.frmCPMode.TabStop = False
        Me.frmCPMode.Text = "CP_MODE"
        '
        'cmdGetCPMODE
        '
        Me.cmdGetCPMODE.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetCPMODE.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetCPMODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetCPMODE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetCPMODE.Location = New System.Drawing.Point(8, 74)
        Me.cmdGetCPMODE.Name = "cmdGetCPMODE"
        Me.cmdGetCPMODE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetCPMODE.Size = New System.Drawing.Size(69, 19)
        Me.cmdGetCPMODE.TabIndex = 29
        Me.cmdGetCPMODE.Text = "Get Mode"
        '
        'cmdCpmodeCDMA1900
        '
        Me.cmdCpmodeCDMA1900.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCpmodeCDMA1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCpmodeCDMA1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCpmodeCDMA1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCpmodeCDMA1900.Location = New System.Drawing.Point(8, 52)
        Me.cmdCpmodeCDMA1900.Name = "cmdCpmodeCDMA1900"
        Me.cmdCpmodeCDMA1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCpmodeCDMA1900.Size = New System.Drawing.Size(69, 19)
        Me.cmdCpmodeCDMA1900.TabIndex = 13
        Me.cmdCpmodeCDMA1900.Text = "CDMA 1900"
        '
        'cmdCpmodeCDMA800
        '
        Me.cmdCpmodeCDMA800.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCpmodeCDMA800.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCpmodeCDMA800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCpmodeCDMA800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCpmodeCDMA800.Location = New System.Drawing.Point(8, 34)
        Me.cmdCpmodeCDMA800.Name = "cmdCpmodeCDMA800"
        Me.cmdCpmodeCDMA800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCpmodeCDMA800.Size = New System.Drawing.Size(69, 19)
        Me.cmdCpmodeCDMA800.TabIndex = 14
        Me.cmdCpmodeCDMA800.Text = "CDMA 800"
        '
        'cmdCpmodeAmps
        '
        Me.cmdCpmodeAmps.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCpmodeAmps.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCpmodeAmps.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCpmodeAmps.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCpmodeAmps.Location = New System.Drawing.Point(8, 16)
        Me.cmdCpmodeAmps.Name = "cmdCpmodeAmps"
        Me.cmdCpmodeAmps.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCpmodeAmps.Size = New System.Drawing.Size(69, 19)
        Me.cmdCpmodeAmps.TabIndex = 15
        Me.cmdCpmodeAmps.Text = "AMPS"
        '
        'frmLoadSynth
        '
        Me.frmLoadSynth.BackColor = System.Drawing.SystemColors.Control
        Me.frmLoadSynth.Controls.Add(Me.txtFreqTX)
        Me.frmLoadSynth.Controls.Add(Me.txtFreqRX)
        Me.frmLoadSynth.Controls.Add(Me.txtLoadSyn)
        Me.frmLoadSynth.Controls.Add(Me.cmdSetChannel)
        Me.frmLoadSynth.Controls.Add(Me.lblChan2Freq1900Tx)
        Me.frmLoadSynth.Controls.Add(Me.lblChan2Freq1900Rx)
        Me.frmLoadSynth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLoadSynth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLoadSynth.Location = New System.Drawing.Point(162, 0)
        Me.frmLoadSynth.Name = "frmLoadSynth"
        Me.frmLoadSynth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLoadSynth.Size = New System.Drawing.Size(97, 97)
        Me.frmLoadSynth.TabIndex = 9
        Me.frmLoadSynth.TabStop = False
        Me.frmLoadSynth.Text = "LOAD_SYN"
        '
        'txtFreqTX
        '
        Me.txtFreqTX.AcceptsReturn = True
        Me.txtFreqTX.AutoSize = False
        Me.txtFreqTX.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreqTX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreqTX.Enabled = False
        Me.txtFreqTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreqTX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreqTX.Location = New System.Drawing.Point(32, 70)
        Me.txtFreqTX.MaxLength = 0
        Me.txtFreqTX.Name = "txtFreqTX"
        Me.txtFreqTX.ReadOnly = True
        Me.txtFreqTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreqTX.Size = New System.Drawing.Size(57, 19)
        Me.txtFreqTX.TabIndex = 31
        Me.txtFreqTX.Text = ""
        Me.txtFreqTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFreqRX
        '
        Me.txtFreqRX.AcceptsReturn = True
        Me.txtFreqRX.AutoSize = False
        Me.txtFreqRX.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreqRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreqRX.Enabled = False
        Me.txtFreqRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreqRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreqRX.Location = New System.Drawing.Point(32, 48)
        Me.txtFreqRX.MaxLength = 0
        Me.txtFreqRX.Name = "txtFreqRX"
        Me.txtFreqRX.ReadOnly = True
        Me.txtFreqRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreqRX.Size = New System.Drawing.Size(57, 19)
        Me.txtFreqRX.TabIndex = 30
        Me.txtFreqRX.Text = ""
        Me.txtFreqRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLoadSyn
        '
        Me.txtLoadSyn.AcceptsReturn = True
        Me.txtLoadSyn.AutoSize = False
        Me.txtLoadSyn.BackColor = System.Drawing.SystemColors.Window
        Me.txtLoadSyn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLoadSyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoadSyn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLoadSyn.Location = New System.Drawing.Point(8, 24)
        Me.txtLoadSyn.MaxLength = 4
        Me.txtLoadSyn.Name = "txtLoadSyn"
        Me.txtLoadSyn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadSyn.Size = New System.Drawing.Size(47, 19)
        Me.txtLoadSyn.TabIndex = 11
        Me.txtLoadSyn.Text = ""
        Me.txtLoadSyn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetChannel
        '
        Me.cmdSetChannel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetChannel.Location = New System.Drawing.Point(59, 24)
        Me.cmdSetChannel.Name = "cmdSetChannel"
        Me.cmdSetChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetChannel.Size = New System.Drawing.Size(33, 19)
        Me.cmdSetChannel.TabIndex = 10
        Me.cmdSetChannel.Text = "Set"
        '
        'lblChan2Freq1900Tx
        '
        Me.lblChan2Freq1900Tx.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2Freq1900Tx.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2Freq1900Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2Freq1900Tx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2Freq1900Tx.Location = New System.Drawing.Point(2, 73)
        Me.lblChan2Freq1900Tx.Name = "lblChan2Freq1900Tx"
        Me.lblChan2Freq1900Tx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2Freq1900Tx.Size = New System.Drawing.Size(27, 17)
        Me.lblChan2Freq1900Tx.TabIndex = 33
        Me.lblChan2Freq1900Tx.Text = "Tx:"
        Me.lblChan2Freq1900Tx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblChan2Freq1900Rx
        '
        Me.lblChan2Freq1900Rx.BackColor = System.Drawing.SystemColors.Control
        Me.lblChan2Freq1900Rx.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChan2Freq1900Rx.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChan2Freq1900Rx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChan2Freq1900Rx.Location = New System.Drawing.Point(2, 51)
        Me.lblChan2Freq1900Rx.Name = "lblChan2Freq1900Rx"
        Me.lblChan2Freq1900Rx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChan2Freq1900Rx.Size = New System.Drawing.Size(27, 17)
        Me.lblChan2Freq1900Rx.TabIndex = 32
        Me.lblChan2Freq1900Rx.Text = "Rx:"
        Me.lblChan2Freq1900Rx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'optStatusSingleEntry
        '
        Me.optStatusSingleEntry.BackColor = System.Drawing.SystemColors.Control
        Me.optStatusSingleEntry.Checked = True
        Me.optStatusSingleEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStatusSingleEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatusSingleEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStatusSingleEntry.Location = New System.Drawing.Point(336, 80)
        Me.optStatusSingleEntry.Name = "optStatusSingleEntry"
        Me.optStatusSingleEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStatusSingleEntry.Size = New System.Drawing.Size(52, 14)
        Me.optStatusSingleEntry.TabIndex = 5
        Me.optStatusSingleEntry.TabStop = True
        Me.optStatusSingleEntry.Text = "Single "
        '
        'optStatusMultipleEntry
        '
        Me.optStatusMultipleEntry.BackColor = System.Drawing.SystemColors.Control
        Me.optStatusMultipleEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStatusMultipleEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatusMultipleEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStatusMultipleEntry.Location = New System.Drawing.Point(400, 80)
        Me.optStatusMultipleEntry.Name = "optStatusMultipleEntry"
        Me.optStatusMultipleEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStatusMultipleEntry.Size = New System.Drawing.Size(84, 14)
        Me.optStatusMultipleEntry.TabIndex = 4
        Me.optStatusMultipleEntry.TabStop = True
        Me.optStatusMultipleEntry.Text = "Keep History"
        '
        'cmdClearStatus
        '
        Me.cmdClearStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearStatus.Location = New System.Drawing.Point(680, 80)
        Me.cmdClearStatus.Name = "cmdClearStatus"
        Me.cmdClearStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearStatus.Size = New System.Drawing.Size(74, 19)
        Me.cmdClearStatus.TabIndex = 17
        Me.cmdClearStatus.Text = "Clear Status"
        '
        'frmFLEXVersion
        '
        Me.frmFLEXVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmFLEXVersion.Controls.Add(Me.txtFLEXVersion)
        Me.frmFLEXVersion.Controls.Add(Me.cmdGetFLEXVersion)
        Me.frmFLEXVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFLEXVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmFLEXVersion.Location = New System.Drawing.Point(547, 100)
        Me.frmFLEXVersion.Name = "frmFLEXVersion"
        Me.frmFLEXVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmFLEXVersion.Size = New System.Drawing.Size(278, 41)
        Me.frmFLEXVersion.TabIndex = 24
        Me.frmFLEXVersion.TabStop = False
        Me.frmFLEXVersion.Text = "FLEX Version"
        '
        'txtFLEXVersion
        '
        Me.txtFLEXVersion.AcceptsReturn = True
        Me.txtFLEXVersion.AutoSize = False
        Me.txtFLEXVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtFLEXVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFLEXVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFLEXVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFLEXVersion.Location = New System.Drawing.Point(56, 16)
        Me.txtFLEXVersion.MaxLength = 0
        Me.txtFLEXVersion.Name = "txtFLEXVersion"
        Me.txtFLEXVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFLEXVersion.Size = New System.Drawing.Size(215, 19)
        Me.txtFLEXVersion.TabIndex = 26
        Me.txtFLEXVersion.Text = ""
        '
        'cmdGetFLEXVersion
        '
        Me.cmdGetFLEXVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetFLEXVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetFLEXVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetFLEXVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetFLEXVersion.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetFLEXVersion.Name = "cmdGetFLEXVersion"
        Me.cmdGetFLEXVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetFLEXVersion.Size = New System.Drawing.Size(41, 19)
        Me.cmdGetFLEXVersion.TabIndex = 25
        Me.cmdGetFLEXVersion.Text = "Get"
        '
        'frmESN
        '
        Me.frmESN.BackColor = System.Drawing.SystemColors.Control
        Me.frmESN.Controls.Add(Me.txtESN)
        Me.frmESN.Controls.Add(Me.cmdESN)
        Me.frmESN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmESN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmESN.Location = New System.Drawing.Point(413, 100)
        Me.frmESN.Name = "frmESN"
        Me.frmESN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmESN.Size = New System.Drawing.Size(136, 41)
        Me.frmESN.TabIndex = 20
        Me.frmESN.TabStop = False
        Me.frmESN.Text = "ESN"
        '
        'txtESN
        '
        Me.txtESN.AcceptsReturn = True
        Me.txtESN.AutoSize = False
        Me.txtESN.BackColor = System.Drawing.SystemColors.Window
        Me.txtESN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtESN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtESN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtESN.Location = New System.Drawing.Point(56, 16)
        Me.txtESN.MaxLength = 0
        Me.txtESN.Name = "txtESN"
        Me.txtESN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtESN.Size = New System.Drawing.Size(73, 19)
        Me.txtESN.TabIndex = 22
        Me.txtESN.Text = ""
        '
        'cmdESN
        '
        Me.cmdESN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdESN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdESN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdESN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdESN.Location = New System.Drawing.Point(8, 16)
        Me.cmdESN.Name = "cmdESN"
        Me.cmdESN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdESN.Size = New System.Drawing.Size(41, 19)
        Me.cmdESN.TabIndex = 21
        Me.cmdESN.Text = "ESN"
        '
        'frmUpid
        '
        Me.frmUpid.BackColor = System.Drawing.SystemColors.Control
        Me.frmUpid.Controls.Add(Me.cmdGetUpid)
        Me.frmUpid.Controls.Add(Me.txtUpidData)
        Me.frmUpid.Controls.Add(Me.cmdSetUpid)
        Me.frmUpid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmUpid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmUpid.Location = New System.Drawing.Point(277, 100)
        Me.frmUpid.Name = "frmUpid"
        Me.frmUpid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmUpid.Size = New System.Drawing.Size(139, 41)
        Me.frmUpid.TabIndex = 0
        Me.frmUpid.TabStop = False
        Me.frmUpid.Text = "UPID"
        '
        'cmdGetUpid
        '
        Me.cmdGetUpid.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetUpid.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetUpid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetUpid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetUpid.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetUpid.Name = "cmdGetUpid"
        Me.cmdGetUpid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetUpid.Size = New System.Drawing.Size(34, 19)
        Me.cmdGetUpid.TabIndex = 3
        Me.cmdGetUpid.Text = "Get"
        '
        'txtUpidData
        '
        Me.txtUpidData.AcceptsReturn = True
        Me.txtUpidData.AutoSize = False
        Me.txtUpidData.BackColor = System.Drawing.SystemColors.Window
        Me.txtUpidData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUpidData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpidData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUpidData.Location = New System.Drawing.Point(48, 16)
        Me.txtUpidData.MaxLength = 4
        Me.txtUpidData.Name = "txtUpidData"
        Me.txtUpidData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUpidData.Size = New System.Drawing.Size(41, 19)
        Me.txtUpidData.TabIndex = 2
        Me.txtUpidData.Text = ""
        '
        'cmdSetUpid
        '
        Me.cmdSetUpid.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetUpid.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetUpid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetUpid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetUpid.Location = New System.Drawing.Point(96, 16)
        Me.cmdSetUpid.Name = "cmdSetUpid"
        Me.cmdSetUpid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetUpid.Size = New System.Drawing.Size(34, 19)
        Me.cmdSetUpid.TabIndex = 1
        Me.cmdSetUpid.Text = "Set"
        '
        'frmVersion
        '
        Me.frmVersion.BackColor = System.Drawing.SystemColors.Control
        Me.frmVersion.Controls.Add(Me.cmdGetVersion)
        Me.frmVersion.Controls.Add(Me.txtVersion)
        Me.frmVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVersion.Location = New System.Drawing.Point(0, 100)
        Me.frmVersion.Name = "frmVersion"
        Me.frmVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVersion.Size = New System.Drawing.Size(279, 41)
        Me.frmVersion.TabIndex = 6
        Me.frmVersion.TabStop = False
        Me.frmVersion.Text = "VERSION"
        '
        'cmdGetVersion
        '
        Me.cmdGetVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetVersion.Location = New System.Drawing.Point(8, 16)
        Me.cmdGetVersion.Name = "cmdGetVersion"
        Me.cmdGetVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetVersion.Size = New System.Drawing.Size(54, 19)
        Me.cmdGetVersion.TabIndex = 8
        Me.cmdGetVersion.Text = "Version"
        '
        'txtVersion
        '
        Me.txtVersion.AcceptsReturn = True
        Me.txtVersion.AutoSize = False
        Me.txtVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVersion.Location = New System.Drawing.Point(64, 16)
        Me.txtVersion.MaxLength = 0
        Me.txtVersion.Name = "txtVersion"
        Me.txtVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVersion.Size = New System.Drawing.Size(200, 19)
        Me.txtVersion.TabIndex = 7
        Me.txtVersion.Text = ""
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(336, 0)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(576, 78)
        Me.txtStatus.TabIndex = 47
        Me.txtStatus.Text = ""
        '
        'FormCDMA_Header
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(920, 145)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.frmRestart)
        Me.Controls.Add(Me.frmUSB)
        Me.Controls.Add(Me.cmdSaveHistory)
        Me.Controls.Add(Me.frmSuspend)
        Me.Controls.Add(Me.frmCPMode)
        Me.Controls.Add(Me.frmLoadSynth)
        Me.Controls.Add(Me.optStatusSingleEntry)
        Me.Controls.Add(Me.optStatusMultipleEntry)
        Me.Controls.Add(Me.cmdClearStatus)
        Me.Controls.Add(Me.frmFLEXVersion)
        Me.Controls.Add(Me.frmESN)
        Me.Controls.Add(Me.frmUpid)
        Me.Controls.Add(Me.frmVersion)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCDMA_Header"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.frmRestart.ResumeLayout(False)
        Me.frmUSB.ResumeLayout(False)
        Me.frmSuspend.ResumeLayout(False)
        Me.frmCPMode.ResumeLayout(False)
        Me.frmLoadSynth.ResumeLayout(False)
        Me.frmFLEXVersion.ResumeLayout(False)
        Me.frmESN.ResumeLayout(False)
        Me.frmUpid.ResumeLayout(False)
        Me.frmVersion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdClearStatus As System.Windows.Forms.Button
    Public WithEvents frmLoadSynth As System.Windows.Forms.GroupBox
    Public WithEvents cmdCpmodeCDMA1900 As System.Windows.Forms.Button
    Public WithEvents cmdGetFLEXVersion As System.Windows.Forms.Button
    Public WithEvents lblChan2Freq1900Rx As System.Windows.Forms.Label
    Public WithEvents lblChan2Freq1900Tx As System.Windows.Forms.Label
    Public WithEvents cmdRestart As System.Windows.Forms.Button
    Public WithEvents cmdSetChannel As System.Windows.Forms.Button
    Public WithEvents cmdCpmodeCDMA800 As System.Windows.Forms.Button
    Public WithEvents txtLoadSyn As System.Windows.Forms.TextBox
    Public WithEvents txtFreqRX As System.Windows.Forms.TextBox
    Public WithEvents frmFLEXVersion As System.Windows.Forms.GroupBox
    Public WithEvents txtFreqTX As System.Windows.Forms.TextBox
    Public WithEvents cmdCpmodeAmps As System.Windows.Forms.Button
    Public WithEvents optStatusSingleEntry As System.Windows.Forms.RadioButton
    Public WithEvents optStatusMultipleEntry As System.Windows.Forms.RadioButton
    Public WithEvents txtESN As System.Windows.Forms.TextBox
    Public WithEvents txtVersion As System.Windows.Forms.TextBox
    Public WithEvents frmCPMode As System.Windows.Forms.GroupBox
    Public WithEvents cmdESN As System.Windows.Forms.Button
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Public WithEvents frmESN As System.Windows.Forms.GroupBox
    Public WithEvents cmdFindDevice As System.Windows.Forms.Button
    Public WithEvents cmdGetUpid As System.Windows.Forms.Button
    Public WithEvents frmUSB As System.Windows.Forms.GroupBox
    Public WithEvents txtUpidData As System.Windows.Forms.TextBox
    Public WithEvents cmdSetUpid As System.Windows.Forms.Button
    Public WithEvents cmdGetVersion As System.Windows.Forms.Button
    Public WithEvents frmUpid As System.Windows.Forms.GroupBox
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents frmRestart As System.Windows.Forms.GroupBox
    Public WithEvents cmdSaveHistory As System.Windows.Forms.Button
    Public WithEvents cmdGetMode As System.Windows.Forms.Button
    Public WithEvents cmdNormalMode As System.Windows.Forms.Button
    Public WithEvents cmdSuspend As System.Windows.Forms.Button
    Public WithEvents cmdDataMode As System.Windows.Forms.Button
    Public WithEvents frmSuspend As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetCPMODE As System.Windows.Forms.Button
    Public WithEvents txtFLEXVersion As System.Windows.Forms.TextBox
#End Region
End Class
