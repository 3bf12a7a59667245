Partial Class FormGSM_1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmTLPB = New System.Windows.Forms.GroupBox
        Me.UpDownTLPBPALev = New System.Windows.Forms.NumericUpDown
        Me.txtTimeSlot = New System.Windows.Forms.TextBox
        Me.txtTLPBChannel = New System.Windows.Forms.TextBox
        Me.cmdTLPBStop = New System.Windows.Forms.Button
        Me.cmdTLPBStart = New System.Windows.Forms.Button
        Me.lblTimeSlot = New System.Windows.Forms.Label
        Me.lblTLPBPALev = New System.Windows.Forms.Label
        Me.lblTLPBChannel = New System.Windows.Forms.Label
        Me.frmRQ = New System.Windows.Forms.GroupBox
        Me.ComboRQ = New System.Windows.Forms.ComboBox
        Me.cmdRQ = New System.Windows.Forms.Button
        Me.txtRQ = New System.Windows.Forms.TextBox
        Me.lblRQ = New System.Windows.Forms.Label
        Me.frmDualPortEdit = New System.Windows.Forms.GroupBox
        Me.UpDownDPDelay5 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPDelay4 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPDelay3 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPDelay2 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPDelay1 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPGain5 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPGain4 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPGain3 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPGain2 = New System.Windows.Forms.NumericUpDown
        Me.UpDownDPGain1 = New System.Windows.Forms.NumericUpDown
        Me.cmdDualPortWrite = New System.Windows.Forms.Button
        Me.optDualPortGSM900 = New System.Windows.Forms.RadioButton
        Me.optDualPortDCS1800 = New System.Windows.Forms.RadioButton
        Me.optDualPortPCS1900 = New System.Windows.Forms.RadioButton
        Me.optDualPortGSM850 = New System.Windows.Forms.RadioButton
        Me.cmdDualPortRead = New System.Windows.Forms.Button
        Me.lblDualPortGain1 = New System.Windows.Forms.Label
        Me.lblDualPortDelay1 = New System.Windows.Forms.Label
        Me.lblDualPortGain2 = New System.Windows.Forms.Label
        Me.lblDualPortDelay2 = New System.Windows.Forms.Label
        Me.lblDualPortGain3 = New System.Windows.Forms.Label
        Me.lblDualPortDelay3 = New System.Windows.Forms.Label
        Me.lblDualPortGain4 = New System.Windows.Forms.Label
        Me.lblDualPortDelay4 = New System.Windows.Forms.Label
        Me.lblDualPortGain5 = New System.Windows.Forms.Label
        Me.lblDualPortDelay5 = New System.Windows.Forms.Label
        Me.lblGain = New System.Windows.Forms.Label
        Me.lblDelay = New System.Windows.Forms.Label
        Me.frmRQEP = New System.Windows.Forms.GroupBox
        Me.chkLCA = New System.Windows.Forms.CheckBox
        Me.cmdRQEP = New System.Windows.Forms.Button
        Me.txtRQEP = New System.Windows.Forms.TextBox
        Me.lblRQEP = New System.Windows.Forms.Label
        Me.frmEGPM = New System.Windows.Forms.GroupBox
        Me.cmdEGPMDisable = New System.Windows.Forms.Button
        Me.cmdEGPMEnable = New System.Windows.Forms.Button
        Me.LblEGPMStatus = New System.Windows.Forms.Label
        Me.frmSCMP = New System.Windows.Forms.GroupBox
        Me.txtSCMPChannel = New System.Windows.Forms.TextBox
        Me.cmdSCMPStop = New System.Windows.Forms.Button
        Me.cmdSCMPInit = New System.Windows.Forms.Button
        Me.lblSCMPChannel = New System.Windows.Forms.Label
        Me.frmWriteDA = New System.Windows.Forms.GroupBox
        Me.cmdWriteDA = New System.Windows.Forms.Button
        Me.txtWriteDAData = New System.Windows.Forms.TextBox
        Me.comboWriteDA = New System.Windows.Forms.ComboBox
        Me.lblWriteDAData = New System.Windows.Forms.Label
        Me.frmAD = New System.Windows.Forms.GroupBox
        Me.ComboAD = New System.Windows.Forms.ComboBox
        Me.cmdADExecute = New System.Windows.Forms.Button
        Me.txtADData = New System.Windows.Forms.TextBox
        Me.lblADData = New System.Windows.Forms.Label
        Me.lblADParameter = New System.Windows.Forms.Label
        Me.FrmPhase = New System.Windows.Forms.GroupBox
        Me.chkPhaseFormatting = New System.Windows.Forms.CheckBox
        Me.txtRecordNumber = New System.Windows.Forms.TextBox
        Me.comboPhase = New System.Windows.Forms.ComboBox
        Me.cmdPhaseExecute = New System.Windows.Forms.Button
        Me.optPhaseGet = New System.Windows.Forms.RadioButton
        Me.optPhaseSet = New System.Windows.Forms.RadioButton
        Me.txtPhaseData = New System.Windows.Forms.TextBox
        Me.cmdClearPhaseData = New System.Windows.Forms.Button
        Me.lblRecordNumber = New System.Windows.Forms.Label
        Me.lblPhaseParameter = New System.Windows.Forms.Label
        Me.frmCarrier = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated = New System.Windows.Forms.RadioButton
        Me.RadioButtonCARRIERDynamicPowerAFCActivated = New System.Windows.Forms.RadioButton
        Me.TextBoxCARRIERDynamicPowerStepPower = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamicPowerStepPower = New System.Windows.Forms.Label
        Me.TextBoxCARRIERDynamicPowerNmbrBursts = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamiPowerNmbrBursts = New System.Windows.Forms.Label
        Me.NumericUpDownCARRIERDynamicPowerPALevel = New System.Windows.Forms.NumericUpDown
        Me.LabelCARRIERDynamicPowerPALevel = New System.Windows.Forms.Label
        Me.CheckBoxCARRIERDynamicPower = New System.Windows.Forms.CheckBox
        Me.CheckBoxCARRIER_SYN_ATTN = New System.Windows.Forms.CheckBox
        Me.Line4 = New System.Windows.Forms.Label
        Me.txtCARRIER_SYN_ATTNChannel = New System.Windows.Forms.TextBox
        Me.lblCARRIER_SYN_ATTNChannel = New System.Windows.Forms.Label
        Me.UpDownCARRIER_SYN_ATTNPALevel = New System.Windows.Forms.NumericUpDown
        Me.lblCARRIER_SYN_ATTNPALevel = New System.Windows.Forms.Label
        Me.txtCarrierDataSequence = New System.Windows.Forms.TextBox
        Me.ComboCarrier = New System.Windows.Forms.ComboBox
        Me.cmdCarrierOff = New System.Windows.Forms.Button
        Me.cmdCarrierOn = New System.Windows.Forms.Button
        Me.lblCarrierDataSequence = New System.Windows.Forms.Label
        Me.frmSetRFPower = New System.Windows.Forms.GroupBox
        Me.UpDownSetRFPower = New System.Windows.Forms.NumericUpDown
        Me.cmdSetRFPower = New System.Windows.Forms.Button
        Me.lblPowerStep = New System.Windows.Forms.Label
        Me.frmTLPB.SuspendLayout()
        CType(Me.UpDownTLPBPALev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmRQ.SuspendLayout()
        Me.frmDualPortEdit.SuspendLayout()
        CType(Me.UpDownDPDelay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPDelay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPDelay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPDelay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPDelay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPGain5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPGain4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPGain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPGain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownDPGain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmRQEP.SuspendLayout()
        Me.frmEGPM.SuspendLayout()
        Me.frmSCMP.SuspendLayout()
        Me.frmWriteDA.SuspendLayout()
        Me.frmAD.SuspendLayout()
        Me.FrmPhase.SuspendLayout()
        Me.frmCarrier.SuspendLayout()
        CType(Me.NumericUpDownCARRIERDynamicPowerPALevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownCARRIER_SYN_ATTNPALevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmSetRFPower.SuspendLayout()
        CType(Me.UpDownSetRFPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmTLPB
        '
        Me.frmTLPB.BackColor = System.Drawing.SystemColors.Control
        Me.frmTLPB.Controls.Add(Me.UpDownTLPBPALev)
        Me.frmTLPB.Controls.Add(Me.txtTimeSlot)
        Me.frmTLPB.Controls.Add(Me.txtTLPBChannel)
        Me.frmTLPB.Controls.Add(Me.cmdTLPBStop)
        Me.frmTLPB.Controls.Add(Me.cmdTLPBStart)
        Me.frmTLPB.Controls.Add(Me.lblTimeSlot)
        Me.frmTLPB.Controls.Add(Me.lblTLPBPALev)
        Me.frmTLPB.Controls.Add(Me.lblTLPBChannel)
        Me.frmTLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTLPB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTLPB.Location = New System.Drawing.Point(728, 0)
        Me.frmTLPB.Name = "frmTLPB"
        Me.frmTLPB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTLPB.Size = New System.Drawing.Size(161, 89)
        Me.frmTLPB.TabIndex = 33
        Me.frmTLPB.TabStop = False
        Me.frmTLPB.Text = "TLPB"
        '
        'UpDownTLPBPALev
        '
        Me.UpDownTLPBPALev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownTLPBPALev.Location = New System.Drawing.Point(112, 32)
        Me.UpDownTLPBPALev.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.UpDownTLPBPALev.Name = "UpDownTLPBPALev"
        Me.UpDownTLPBPALev.Size = New System.Drawing.Size(40, 20)
        Me.UpDownTLPBPALev.TabIndex = 62
        Me.UpDownTLPBPALev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTimeSlot
        '
        Me.txtTimeSlot.AcceptsReturn = True
        Me.txtTimeSlot.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimeSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeSlot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimeSlot.Location = New System.Drawing.Point(120, 56)
        Me.txtTimeSlot.MaxLength = 1
        Me.txtTimeSlot.Name = "txtTimeSlot"
        Me.txtTimeSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimeSlot.Size = New System.Drawing.Size(17, 19)
        Me.txtTimeSlot.TabIndex = 60
        Me.txtTimeSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTLPBChannel
        '
        Me.txtTLPBChannel.AcceptsReturn = True
        Me.txtTLPBChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtTLPBChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLPBChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTLPBChannel.Location = New System.Drawing.Point(52, 32)
        Me.txtTLPBChannel.MaxLength = 4
        Me.txtTLPBChannel.Name = "txtTLPBChannel"
        Me.txtTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTLPBChannel.Size = New System.Drawing.Size(41, 19)
        Me.txtTLPBChannel.TabIndex = 34
        Me.txtTLPBChannel.Text = "0"
        Me.txtTLPBChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdTLPBStop
        '
        Me.cmdTLPBStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTLPBStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTLPBStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTLPBStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTLPBStop.Location = New System.Drawing.Point(6, 33)
        Me.cmdTLPBStop.Name = "cmdTLPBStop"
        Me.cmdTLPBStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTLPBStop.Size = New System.Drawing.Size(40, 19)
        Me.cmdTLPBStop.TabIndex = 35
        Me.cmdTLPBStop.Text = "Stop"
        Me.cmdTLPBStop.UseVisualStyleBackColor = False
        '
        'cmdTLPBStart
        '
        Me.cmdTLPBStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTLPBStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTLPBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTLPBStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTLPBStart.Location = New System.Drawing.Point(6, 15)
        Me.cmdTLPBStart.Name = "cmdTLPBStart"
        Me.cmdTLPBStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTLPBStart.Size = New System.Drawing.Size(40, 19)
        Me.cmdTLPBStart.TabIndex = 36
        Me.cmdTLPBStart.Text = "Start"
        Me.cmdTLPBStart.UseVisualStyleBackColor = False
        '
        'lblTimeSlot
        '
        Me.lblTimeSlot.BackColor = System.Drawing.SystemColors.Control
        Me.lblTimeSlot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTimeSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeSlot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTimeSlot.Location = New System.Drawing.Point(16, 56)
        Me.lblTimeSlot.Name = "lblTimeSlot"
        Me.lblTimeSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTimeSlot.Size = New System.Drawing.Size(105, 27)
        Me.lblTimeSlot.TabIndex = 61
        Me.lblTimeSlot.Text = "Time Slot (if required)  Valid Entries are 1-8"
        '
        'lblTLPBPALev
        '
        Me.lblTLPBPALev.BackColor = System.Drawing.SystemColors.Control
        Me.lblTLPBPALev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTLPBPALev.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLPBPALev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTLPBPALev.Location = New System.Drawing.Point(103, 13)
        Me.lblTLPBPALev.Name = "lblTLPBPALev"
        Me.lblTLPBPALev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTLPBPALev.Size = New System.Drawing.Size(49, 17)
        Me.lblTLPBPALev.TabIndex = 40
        Me.lblTLPBPALev.Text = "PA Level"
        Me.lblTLPBPALev.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTLPBChannel
        '
        Me.lblTLPBChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblTLPBChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLPBChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTLPBChannel.Location = New System.Drawing.Point(52, 16)
        Me.lblTLPBChannel.Name = "lblTLPBChannel"
        Me.lblTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTLPBChannel.Size = New System.Drawing.Size(41, 17)
        Me.lblTLPBChannel.TabIndex = 37
        Me.lblTLPBChannel.Text = "Channel:"
        Me.lblTLPBChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmRQ
        '
        Me.frmRQ.BackColor = System.Drawing.SystemColors.Control
        Me.frmRQ.Controls.Add(Me.ComboRQ)
        Me.frmRQ.Controls.Add(Me.cmdRQ)
        Me.frmRQ.Controls.Add(Me.txtRQ)
        Me.frmRQ.Controls.Add(Me.lblRQ)
        Me.frmRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRQ.Location = New System.Drawing.Point(88, 294)
        Me.frmRQ.Name = "frmRQ"
        Me.frmRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQ.Size = New System.Drawing.Size(233, 94)
        Me.frmRQ.TabIndex = 148
        Me.frmRQ.TabStop = False
        Me.frmRQ.Text = "RQ"
        '
        'ComboRQ
        '
        Me.ComboRQ.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRQ.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - Camp Status", "01 - Generic Equilizer Data", "02 - Smart Battery Data", "03 - Request System Info", "0D - Alert Status", "0E - Hardware Band Capability", "0F - RQIQ", "10 - RQEP", "11 - Imbalance Phasing P2K", "11 - Imbalance Phasing P2K05", "12 - RQ-CHKSUM", "13 - RQPDR", "14 - RQPR", "16 - RQPDR2"})
        Me.ComboRQ.Location = New System.Drawing.Point(8, 16)
        Me.ComboRQ.Name = "ComboRQ"
        Me.ComboRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRQ.Size = New System.Drawing.Size(137, 21)
        Me.ComboRQ.TabIndex = 151
        Me.ComboRQ.Text = "RQ Parameter"
        '
        'cmdRQ
        '
        Me.cmdRQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQ.Location = New System.Drawing.Point(160, 16)
        Me.cmdRQ.Name = "cmdRQ"
        Me.cmdRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQ.Size = New System.Drawing.Size(49, 21)
        Me.cmdRQ.TabIndex = 150
        Me.cmdRQ.Text = "Execute"
        Me.cmdRQ.UseVisualStyleBackColor = False
        '
        'txtRQ
        '
        Me.txtRQ.AcceptsReturn = True
        Me.txtRQ.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQ.Location = New System.Drawing.Point(40, 48)
        Me.txtRQ.MaxLength = 0
        Me.txtRQ.Multiline = True
        Me.txtRQ.Name = "txtRQ"
        Me.txtRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQ.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtRQ.Size = New System.Drawing.Size(161, 37)
        Me.txtRQ.TabIndex = 149
        Me.txtRQ.WordWrap = False
        '
        'lblRQ
        '
        Me.lblRQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQ.Location = New System.Drawing.Point(8, 48)
        Me.lblRQ.Name = "lblRQ"
        Me.lblRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQ.Size = New System.Drawing.Size(25, 17)
        Me.lblRQ.TabIndex = 152
        Me.lblRQ.Text = "Data:"
        Me.lblRQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDualPortEdit
        '
        Me.frmDualPortEdit.BackColor = System.Drawing.SystemColors.Control
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPDelay5)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPDelay4)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPDelay3)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPDelay2)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPDelay1)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPGain5)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPGain4)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPGain3)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPGain2)
        Me.frmDualPortEdit.Controls.Add(Me.UpDownDPGain1)
        Me.frmDualPortEdit.Controls.Add(Me.cmdDualPortWrite)
        Me.frmDualPortEdit.Controls.Add(Me.optDualPortGSM900)
        Me.frmDualPortEdit.Controls.Add(Me.optDualPortDCS1800)
        Me.frmDualPortEdit.Controls.Add(Me.optDualPortPCS1900)
        Me.frmDualPortEdit.Controls.Add(Me.optDualPortGSM850)
        Me.frmDualPortEdit.Controls.Add(Me.cmdDualPortRead)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortGain1)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortDelay1)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortGain2)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortDelay2)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortGain3)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortDelay3)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortGain4)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortDelay4)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortGain5)
        Me.frmDualPortEdit.Controls.Add(Me.lblDualPortDelay5)
        Me.frmDualPortEdit.Controls.Add(Me.lblGain)
        Me.frmDualPortEdit.Controls.Add(Me.lblDelay)
        Me.frmDualPortEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDualPortEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDualPortEdit.Location = New System.Drawing.Point(321, 150)
        Me.frmDualPortEdit.Name = "frmDualPortEdit"
        Me.frmDualPortEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDualPortEdit.Size = New System.Drawing.Size(237, 225)
        Me.frmDualPortEdit.TabIndex = 109
        Me.frmDualPortEdit.TabStop = False
        Me.frmDualPortEdit.Text = "Dual Port Editing"
        '
        'UpDownDPDelay5
        '
        Me.UpDownDPDelay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPDelay5.Location = New System.Drawing.Point(176, 192)
        Me.UpDownDPDelay5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownDPDelay5.Name = "UpDownDPDelay5"
        Me.UpDownDPDelay5.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPDelay5.TabIndex = 157
        Me.UpDownDPDelay5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPDelay4
        '
        Me.UpDownDPDelay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPDelay4.Location = New System.Drawing.Point(176, 168)
        Me.UpDownDPDelay4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownDPDelay4.Name = "UpDownDPDelay4"
        Me.UpDownDPDelay4.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPDelay4.TabIndex = 156
        Me.UpDownDPDelay4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPDelay3
        '
        Me.UpDownDPDelay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPDelay3.Location = New System.Drawing.Point(176, 144)
        Me.UpDownDPDelay3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownDPDelay3.Name = "UpDownDPDelay3"
        Me.UpDownDPDelay3.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPDelay3.TabIndex = 155
        Me.UpDownDPDelay3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPDelay2
        '
        Me.UpDownDPDelay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPDelay2.Location = New System.Drawing.Point(176, 120)
        Me.UpDownDPDelay2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownDPDelay2.Name = "UpDownDPDelay2"
        Me.UpDownDPDelay2.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPDelay2.TabIndex = 154
        Me.UpDownDPDelay2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPDelay1
        '
        Me.UpDownDPDelay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPDelay1.Location = New System.Drawing.Point(176, 96)
        Me.UpDownDPDelay1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownDPDelay1.Name = "UpDownDPDelay1"
        Me.UpDownDPDelay1.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPDelay1.TabIndex = 153
        Me.UpDownDPDelay1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPGain5
        '
        Me.UpDownDPGain5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPGain5.Location = New System.Drawing.Point(64, 192)
        Me.UpDownDPGain5.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownDPGain5.Name = "UpDownDPGain5"
        Me.UpDownDPGain5.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPGain5.TabIndex = 152
        Me.UpDownDPGain5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPGain4
        '
        Me.UpDownDPGain4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPGain4.Location = New System.Drawing.Point(64, 168)
        Me.UpDownDPGain4.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownDPGain4.Name = "UpDownDPGain4"
        Me.UpDownDPGain4.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPGain4.TabIndex = 151
        Me.UpDownDPGain4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPGain3
        '
        Me.UpDownDPGain3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPGain3.Location = New System.Drawing.Point(64, 144)
        Me.UpDownDPGain3.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownDPGain3.Name = "UpDownDPGain3"
        Me.UpDownDPGain3.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPGain3.TabIndex = 150
        Me.UpDownDPGain3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPGain2
        '
        Me.UpDownDPGain2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPGain2.Location = New System.Drawing.Point(64, 120)
        Me.UpDownDPGain2.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownDPGain2.Name = "UpDownDPGain2"
        Me.UpDownDPGain2.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPGain2.TabIndex = 149
        Me.UpDownDPGain2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpDownDPGain1
        '
        Me.UpDownDPGain1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownDPGain1.Location = New System.Drawing.Point(64, 96)
        Me.UpDownDPGain1.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.UpDownDPGain1.Name = "UpDownDPGain1"
        Me.UpDownDPGain1.Size = New System.Drawing.Size(48, 20)
        Me.UpDownDPGain1.TabIndex = 148
        Me.UpDownDPGain1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDualPortWrite
        '
        Me.cmdDualPortWrite.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDualPortWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDualPortWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDualPortWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDualPortWrite.Location = New System.Drawing.Point(112, 56)
        Me.cmdDualPortWrite.Name = "cmdDualPortWrite"
        Me.cmdDualPortWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDualPortWrite.Size = New System.Drawing.Size(65, 19)
        Me.cmdDualPortWrite.TabIndex = 120
        Me.cmdDualPortWrite.Text = "Write"
        Me.cmdDualPortWrite.UseVisualStyleBackColor = False
        '
        'optDualPortGSM900
        '
        Me.optDualPortGSM900.BackColor = System.Drawing.SystemColors.Control
        Me.optDualPortGSM900.Checked = True
        Me.optDualPortGSM900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDualPortGSM900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDualPortGSM900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDualPortGSM900.Location = New System.Drawing.Point(24, 16)
        Me.optDualPortGSM900.Name = "optDualPortGSM900"
        Me.optDualPortGSM900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDualPortGSM900.Size = New System.Drawing.Size(89, 17)
        Me.optDualPortGSM900.TabIndex = 125
        Me.optDualPortGSM900.TabStop = True
        Me.optDualPortGSM900.Text = "GSM 900"
        Me.optDualPortGSM900.UseVisualStyleBackColor = False
        '
        'optDualPortDCS1800
        '
        Me.optDualPortDCS1800.BackColor = System.Drawing.SystemColors.Control
        Me.optDualPortDCS1800.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDualPortDCS1800.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDualPortDCS1800.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDualPortDCS1800.Location = New System.Drawing.Point(24, 32)
        Me.optDualPortDCS1800.Name = "optDualPortDCS1800"
        Me.optDualPortDCS1800.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDualPortDCS1800.Size = New System.Drawing.Size(89, 17)
        Me.optDualPortDCS1800.TabIndex = 124
        Me.optDualPortDCS1800.TabStop = True
        Me.optDualPortDCS1800.Text = "DCS 1800"
        Me.optDualPortDCS1800.UseVisualStyleBackColor = False
        '
        'optDualPortPCS1900
        '
        Me.optDualPortPCS1900.BackColor = System.Drawing.SystemColors.Control
        Me.optDualPortPCS1900.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDualPortPCS1900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDualPortPCS1900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDualPortPCS1900.Location = New System.Drawing.Point(112, 16)
        Me.optDualPortPCS1900.Name = "optDualPortPCS1900"
        Me.optDualPortPCS1900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDualPortPCS1900.Size = New System.Drawing.Size(89, 17)
        Me.optDualPortPCS1900.TabIndex = 123
        Me.optDualPortPCS1900.TabStop = True
        Me.optDualPortPCS1900.Text = "PCS 1900"
        Me.optDualPortPCS1900.UseVisualStyleBackColor = False
        '
        'optDualPortGSM850
        '
        Me.optDualPortGSM850.BackColor = System.Drawing.SystemColors.Control
        Me.optDualPortGSM850.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDualPortGSM850.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDualPortGSM850.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDualPortGSM850.Location = New System.Drawing.Point(112, 32)
        Me.optDualPortGSM850.Name = "optDualPortGSM850"
        Me.optDualPortGSM850.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDualPortGSM850.Size = New System.Drawing.Size(89, 17)
        Me.optDualPortGSM850.TabIndex = 122
        Me.optDualPortGSM850.TabStop = True
        Me.optDualPortGSM850.Text = "GSM 850"
        Me.optDualPortGSM850.UseVisualStyleBackColor = False
        '
        'cmdDualPortRead
        '
        Me.cmdDualPortRead.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDualPortRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDualPortRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDualPortRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDualPortRead.Location = New System.Drawing.Point(48, 56)
        Me.cmdDualPortRead.Name = "cmdDualPortRead"
        Me.cmdDualPortRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDualPortRead.Size = New System.Drawing.Size(65, 19)
        Me.cmdDualPortRead.TabIndex = 121
        Me.cmdDualPortRead.Text = "Read"
        Me.cmdDualPortRead.UseVisualStyleBackColor = False
        '
        'lblDualPortGain1
        '
        Me.lblDualPortGain1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortGain1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortGain1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortGain1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortGain1.Location = New System.Drawing.Point(16, 97)
        Me.lblDualPortGain1.Name = "lblDualPortGain1"
        Me.lblDualPortGain1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortGain1.Size = New System.Drawing.Size(41, 17)
        Me.lblDualPortGain1.TabIndex = 147
        Me.lblDualPortGain1.Text = "Gain 1:"
        Me.lblDualPortGain1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortDelay1
        '
        Me.lblDualPortDelay1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortDelay1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortDelay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortDelay1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortDelay1.Location = New System.Drawing.Point(128, 97)
        Me.lblDualPortDelay1.Name = "lblDualPortDelay1"
        Me.lblDualPortDelay1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortDelay1.Size = New System.Drawing.Size(47, 17)
        Me.lblDualPortDelay1.TabIndex = 146
        Me.lblDualPortDelay1.Text = "Delay 1:"
        Me.lblDualPortDelay1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortGain2
        '
        Me.lblDualPortGain2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortGain2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortGain2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortGain2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortGain2.Location = New System.Drawing.Point(16, 121)
        Me.lblDualPortGain2.Name = "lblDualPortGain2"
        Me.lblDualPortGain2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortGain2.Size = New System.Drawing.Size(41, 17)
        Me.lblDualPortGain2.TabIndex = 145
        Me.lblDualPortGain2.Text = "Gain 2:"
        Me.lblDualPortGain2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortDelay2
        '
        Me.lblDualPortDelay2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortDelay2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortDelay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortDelay2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortDelay2.Location = New System.Drawing.Point(128, 121)
        Me.lblDualPortDelay2.Name = "lblDualPortDelay2"
        Me.lblDualPortDelay2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortDelay2.Size = New System.Drawing.Size(47, 17)
        Me.lblDualPortDelay2.TabIndex = 144
        Me.lblDualPortDelay2.Text = "Delay 2:"
        Me.lblDualPortDelay2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortGain3
        '
        Me.lblDualPortGain3.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortGain3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortGain3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortGain3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortGain3.Location = New System.Drawing.Point(16, 145)
        Me.lblDualPortGain3.Name = "lblDualPortGain3"
        Me.lblDualPortGain3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortGain3.Size = New System.Drawing.Size(41, 17)
        Me.lblDualPortGain3.TabIndex = 143
        Me.lblDualPortGain3.Text = "Gain 3:"
        Me.lblDualPortGain3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortDelay3
        '
        Me.lblDualPortDelay3.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortDelay3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortDelay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortDelay3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortDelay3.Location = New System.Drawing.Point(128, 145)
        Me.lblDualPortDelay3.Name = "lblDualPortDelay3"
        Me.lblDualPortDelay3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortDelay3.Size = New System.Drawing.Size(47, 17)
        Me.lblDualPortDelay3.TabIndex = 142
        Me.lblDualPortDelay3.Text = "Delay 3:"
        Me.lblDualPortDelay3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortGain4
        '
        Me.lblDualPortGain4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortGain4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortGain4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortGain4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortGain4.Location = New System.Drawing.Point(16, 169)
        Me.lblDualPortGain4.Name = "lblDualPortGain4"
        Me.lblDualPortGain4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortGain4.Size = New System.Drawing.Size(41, 17)
        Me.lblDualPortGain4.TabIndex = 141
        Me.lblDualPortGain4.Text = "Gain 4:"
        Me.lblDualPortGain4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortDelay4
        '
        Me.lblDualPortDelay4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortDelay4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortDelay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortDelay4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortDelay4.Location = New System.Drawing.Point(128, 169)
        Me.lblDualPortDelay4.Name = "lblDualPortDelay4"
        Me.lblDualPortDelay4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortDelay4.Size = New System.Drawing.Size(47, 17)
        Me.lblDualPortDelay4.TabIndex = 140
        Me.lblDualPortDelay4.Text = "Delay 4:"
        Me.lblDualPortDelay4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortGain5
        '
        Me.lblDualPortGain5.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortGain5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortGain5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortGain5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortGain5.Location = New System.Drawing.Point(16, 193)
        Me.lblDualPortGain5.Name = "lblDualPortGain5"
        Me.lblDualPortGain5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortGain5.Size = New System.Drawing.Size(41, 17)
        Me.lblDualPortGain5.TabIndex = 139
        Me.lblDualPortGain5.Text = "Gain 5:"
        Me.lblDualPortGain5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDualPortDelay5
        '
        Me.lblDualPortDelay5.BackColor = System.Drawing.SystemColors.Control
        Me.lblDualPortDelay5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDualPortDelay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualPortDelay5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDualPortDelay5.Location = New System.Drawing.Point(128, 193)
        Me.lblDualPortDelay5.Name = "lblDualPortDelay5"
        Me.lblDualPortDelay5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDualPortDelay5.Size = New System.Drawing.Size(47, 17)
        Me.lblDualPortDelay5.TabIndex = 138
        Me.lblDualPortDelay5.Text = "Delay 5:"
        Me.lblDualPortDelay5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGain
        '
        Me.lblGain.BackColor = System.Drawing.SystemColors.Control
        Me.lblGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGain.Location = New System.Drawing.Point(14, 80)
        Me.lblGain.Name = "lblGain"
        Me.lblGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGain.Size = New System.Drawing.Size(108, 17)
        Me.lblGain.TabIndex = 137
        Me.lblGain.Text = "Valid Values: 0 to 63"
        Me.lblGain.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDelay
        '
        Me.lblDelay.BackColor = System.Drawing.SystemColors.Control
        Me.lblDelay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay.Location = New System.Drawing.Point(120, 80)
        Me.lblDelay.Name = "lblDelay"
        Me.lblDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDelay.Size = New System.Drawing.Size(104, 17)
        Me.lblDelay.TabIndex = 136
        Me.lblDelay.Text = "Valid Values: 0 to 3"
        Me.lblDelay.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmRQEP
        '
        Me.frmRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.frmRQEP.Controls.Add(Me.chkLCA)
        Me.frmRQEP.Controls.Add(Me.cmdRQEP)
        Me.frmRQEP.Controls.Add(Me.txtRQEP)
        Me.frmRQEP.Controls.Add(Me.lblRQEP)
        Me.frmRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRQEP.Location = New System.Drawing.Point(202, 224)
        Me.frmRQEP.Name = "frmRQEP"
        Me.frmRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRQEP.Size = New System.Drawing.Size(119, 65)
        Me.frmRQEP.TabIndex = 56
        Me.frmRQEP.TabStop = False
        Me.frmRQEP.Text = "RQEP"
        '
        'chkLCA
        '
        Me.chkLCA.Location = New System.Drawing.Point(8, 16)
        Me.chkLCA.Name = "chkLCA"
        Me.chkLCA.Size = New System.Drawing.Size(56, 16)
        Me.chkLCA.TabIndex = 60
        Me.chkLCA.Text = "LCA"
        '
        'cmdRQEP
        '
        Me.cmdRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRQEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRQEP.Location = New System.Drawing.Point(24, 40)
        Me.cmdRQEP.Name = "cmdRQEP"
        Me.cmdRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRQEP.Size = New System.Drawing.Size(32, 19)
        Me.cmdRQEP.TabIndex = 58
        Me.cmdRQEP.Text = "Get"
        Me.cmdRQEP.UseVisualStyleBackColor = False
        '
        'txtRQEP
        '
        Me.txtRQEP.AcceptsReturn = True
        Me.txtRQEP.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQEP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRQEP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQEP.Location = New System.Drawing.Point(72, 40)
        Me.txtRQEP.MaxLength = 0
        Me.txtRQEP.Name = "txtRQEP"
        Me.txtRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQEP.Size = New System.Drawing.Size(41, 19)
        Me.txtRQEP.TabIndex = 57
        Me.txtRQEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRQEP
        '
        Me.lblRQEP.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQEP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRQEP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQEP.Location = New System.Drawing.Point(72, 24)
        Me.lblRQEP.Name = "lblRQEP"
        Me.lblRQEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQEP.Size = New System.Drawing.Size(33, 17)
        Me.lblRQEP.TabIndex = 59
        Me.lblRQEP.Text = "Pnorm"
        '
        'frmEGPM
        '
        Me.frmEGPM.BackColor = System.Drawing.SystemColors.Control
        Me.frmEGPM.Controls.Add(Me.cmdEGPMDisable)
        Me.frmEGPM.Controls.Add(Me.cmdEGPMEnable)
        Me.frmEGPM.Controls.Add(Me.LblEGPMStatus)
        Me.frmEGPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEGPM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmEGPM.Location = New System.Drawing.Point(560, 152)
        Me.frmEGPM.Name = "frmEGPM"
        Me.frmEGPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmEGPM.Size = New System.Drawing.Size(113, 57)
        Me.frmEGPM.TabIndex = 43
        Me.frmEGPM.TabStop = False
        Me.frmEGPM.Text = "EGPM"
        '
        'cmdEGPMDisable
        '
        Me.cmdEGPMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMDisable.Location = New System.Drawing.Point(56, 16)
        Me.cmdEGPMDisable.Name = "cmdEGPMDisable"
        Me.cmdEGPMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMDisable.Size = New System.Drawing.Size(49, 19)
        Me.cmdEGPMDisable.TabIndex = 45
        Me.cmdEGPMDisable.Text = "Disable"
        Me.cmdEGPMDisable.UseVisualStyleBackColor = False
        '
        'cmdEGPMEnable
        '
        Me.cmdEGPMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEGPMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEGPMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEGPMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEGPMEnable.Location = New System.Drawing.Point(8, 16)
        Me.cmdEGPMEnable.Name = "cmdEGPMEnable"
        Me.cmdEGPMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEGPMEnable.Size = New System.Drawing.Size(49, 19)
        Me.cmdEGPMEnable.TabIndex = 44
        Me.cmdEGPMEnable.Text = "Enable"
        Me.cmdEGPMEnable.UseVisualStyleBackColor = False
        '
        'LblEGPMStatus
        '
        Me.LblEGPMStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LblEGPMStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEGPMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEGPMStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEGPMStatus.Location = New System.Drawing.Point(16, 37)
        Me.LblEGPMStatus.Name = "LblEGPMStatus"
        Me.LblEGPMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEGPMStatus.Size = New System.Drawing.Size(81, 17)
        Me.LblEGPMStatus.TabIndex = 46
        Me.LblEGPMStatus.Text = "Status:"
        Me.LblEGPMStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSCMP
        '
        Me.frmSCMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmSCMP.Controls.Add(Me.txtSCMPChannel)
        Me.frmSCMP.Controls.Add(Me.cmdSCMPStop)
        Me.frmSCMP.Controls.Add(Me.cmdSCMPInit)
        Me.frmSCMP.Controls.Add(Me.lblSCMPChannel)
        Me.frmSCMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSCMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSCMP.Location = New System.Drawing.Point(0, 294)
        Me.frmSCMP.Name = "frmSCMP"
        Me.frmSCMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSCMP.Size = New System.Drawing.Size(81, 81)
        Me.frmSCMP.TabIndex = 28
        Me.frmSCMP.TabStop = False
        Me.frmSCMP.Text = "SCMP"
        '
        'txtSCMPChannel
        '
        Me.txtSCMPChannel.AcceptsReturn = True
        Me.txtSCMPChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtSCMPChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSCMPChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSCMPChannel.Location = New System.Drawing.Point(16, 56)
        Me.txtSCMPChannel.MaxLength = 4
        Me.txtSCMPChannel.Name = "txtSCMPChannel"
        Me.txtSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSCMPChannel.Size = New System.Drawing.Size(41, 19)
        Me.txtSCMPChannel.TabIndex = 31
        Me.txtSCMPChannel.Text = "0"
        Me.txtSCMPChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSCMPStop
        '
        Me.cmdSCMPStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSCMPStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSCMPStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSCMPStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSCMPStop.Location = New System.Drawing.Point(40, 16)
        Me.cmdSCMPStop.Name = "cmdSCMPStop"
        Me.cmdSCMPStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSCMPStop.Size = New System.Drawing.Size(33, 19)
        Me.cmdSCMPStop.TabIndex = 30
        Me.cmdSCMPStop.Text = "Stop"
        Me.cmdSCMPStop.UseVisualStyleBackColor = False
        '
        'cmdSCMPInit
        '
        Me.cmdSCMPInit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSCMPInit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSCMPInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSCMPInit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSCMPInit.Location = New System.Drawing.Point(8, 16)
        Me.cmdSCMPInit.Name = "cmdSCMPInit"
        Me.cmdSCMPInit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSCMPInit.Size = New System.Drawing.Size(33, 19)
        Me.cmdSCMPInit.TabIndex = 29
        Me.cmdSCMPInit.Text = "INIT"
        Me.cmdSCMPInit.UseVisualStyleBackColor = False
        '
        'lblSCMPChannel
        '
        Me.lblSCMPChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCMPChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSCMPChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCMPChannel.Location = New System.Drawing.Point(16, 40)
        Me.lblSCMPChannel.Name = "lblSCMPChannel"
        Me.lblSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCMPChannel.Size = New System.Drawing.Size(41, 17)
        Me.lblSCMPChannel.TabIndex = 32
        Me.lblSCMPChannel.Text = "Channel:"
        Me.lblSCMPChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmWriteDA
        '
        Me.frmWriteDA.BackColor = System.Drawing.SystemColors.Control
        Me.frmWriteDA.Controls.Add(Me.cmdWriteDA)
        Me.frmWriteDA.Controls.Add(Me.txtWriteDAData)
        Me.frmWriteDA.Controls.Add(Me.comboWriteDA)
        Me.frmWriteDA.Controls.Add(Me.lblWriteDAData)
        Me.frmWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWriteDA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWriteDA.Location = New System.Drawing.Point(0, 224)
        Me.frmWriteDA.Name = "frmWriteDA"
        Me.frmWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWriteDA.Size = New System.Drawing.Size(201, 65)
        Me.frmWriteDA.TabIndex = 23
        Me.frmWriteDA.TabStop = False
        Me.frmWriteDA.Text = "WRITE_DA"
        '
        'cmdWriteDA
        '
        Me.cmdWriteDA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWriteDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWriteDA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWriteDA.Location = New System.Drawing.Point(120, 41)
        Me.cmdWriteDA.Name = "cmdWriteDA"
        Me.cmdWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWriteDA.Size = New System.Drawing.Size(73, 19)
        Me.cmdWriteDA.TabIndex = 27
        Me.cmdWriteDA.Text = "Write"
        Me.cmdWriteDA.UseVisualStyleBackColor = False
        '
        'txtWriteDAData
        '
        Me.txtWriteDAData.AcceptsReturn = True
        Me.txtWriteDAData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWriteDAData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWriteDAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWriteDAData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWriteDAData.Location = New System.Drawing.Point(40, 40)
        Me.txtWriteDAData.MaxLength = 0
        Me.txtWriteDAData.Name = "txtWriteDAData"
        Me.txtWriteDAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWriteDAData.Size = New System.Drawing.Size(60, 19)
        Me.txtWriteDAData.TabIndex = 26
        '
        'comboWriteDA
        '
        Me.comboWriteDA.BackColor = System.Drawing.SystemColors.Window
        Me.comboWriteDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboWriteDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboWriteDA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboWriteDA.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - D to A (Battery)", "01 - AGC DAC / Baseband Power", "02 - Set AFC DAC (NO MAGIC)", "03 - Set AFC DAC (MAGIC, TX)", "04 - Set AFC DAC (MAGIC, RX)", "05 - Set AOC Dac Merlin", "06 - Set AOC Dac Lewis", "07 - Set AFC Dac"})
        Me.comboWriteDA.Location = New System.Drawing.Point(8, 16)
        Me.comboWriteDA.Name = "comboWriteDA"
        Me.comboWriteDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboWriteDA.Size = New System.Drawing.Size(185, 21)
        Me.comboWriteDA.TabIndex = 24
        Me.comboWriteDA.Text = "Select DA Parameter"
        '
        'lblWriteDAData
        '
        Me.lblWriteDAData.BackColor = System.Drawing.SystemColors.Control
        Me.lblWriteDAData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWriteDAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWriteDAData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWriteDAData.Location = New System.Drawing.Point(8, 44)
        Me.lblWriteDAData.Name = "lblWriteDAData"
        Me.lblWriteDAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWriteDAData.Size = New System.Drawing.Size(27, 17)
        Me.lblWriteDAData.TabIndex = 25
        Me.lblWriteDAData.Text = "Data:"
        Me.lblWriteDAData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAD
        '
        Me.frmAD.BackColor = System.Drawing.SystemColors.Control
        Me.frmAD.Controls.Add(Me.ComboAD)
        Me.frmAD.Controls.Add(Me.cmdADExecute)
        Me.frmAD.Controls.Add(Me.txtADData)
        Me.frmAD.Controls.Add(Me.lblADData)
        Me.frmAD.Controls.Add(Me.lblADParameter)
        Me.frmAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAD.Location = New System.Drawing.Point(0, 150)
        Me.frmAD.Name = "frmAD"
        Me.frmAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAD.Size = New System.Drawing.Size(321, 73)
        Me.frmAD.TabIndex = 8
        Me.frmAD.TabStop = False
        Me.frmAD.Text = "A/D"
        '
        'ComboAD
        '
        Me.ComboAD.BackColor = System.Drawing.SystemColors.Window
        Me.ComboAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboAD.Items.AddRange(New Object() {"99 - (Manual Entry)", "0A - B+ Voltage", "0B - Phased B+", "0C - MAINBATT Voltage", "0D - Phased BATT+", "0E - RTCBATT Voltage", "10 - MPBSENSE", "11 - Phased MPBSENSE", "12 - BATT_THERM", "13 - Phased BATT_THERM", "14 - CG_DF1,2", "16 - BATT_FDBK", "18 - DSC_EN_OUT", "1A - DOWNLINK", "1C - AD9", "1E - Touch Screen X1", "20 - Touch Screen X2", "22 - Touch Screen Y1", "24 - Touch Screen Y2", "26 - REF_REG", "27 - Phased REF_REG", "28 - AD1", "29 - Phased AD1", "32 - Current Sense Charge", "33 - Phased Current Sense", "34 - Current Sense Discharge", "36 - Batt I ADC", "XX - Batt I ADC AUL Only", "37 - Charger I", "38 - USB ID", "FF - ALL Parameters"})
        Me.ComboAD.Location = New System.Drawing.Point(88, 19)
        Me.ComboAD.Name = "ComboAD"
        Me.ComboAD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboAD.Size = New System.Drawing.Size(170, 21)
        Me.ComboAD.TabIndex = 11
        Me.ComboAD.Text = "Select AD Parameter"
        '
        'cmdADExecute
        '
        Me.cmdADExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdADExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdADExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdADExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdADExecute.Location = New System.Drawing.Point(262, 19)
        Me.cmdADExecute.Name = "cmdADExecute"
        Me.cmdADExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdADExecute.Size = New System.Drawing.Size(54, 21)
        Me.cmdADExecute.TabIndex = 10
        Me.cmdADExecute.Text = "Execute"
        Me.cmdADExecute.UseVisualStyleBackColor = False
        '
        'txtADData
        '
        Me.txtADData.AcceptsReturn = True
        Me.txtADData.BackColor = System.Drawing.SystemColors.Window
        Me.txtADData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtADData.Location = New System.Drawing.Point(88, 46)
        Me.txtADData.MaxLength = 0
        Me.txtADData.Name = "txtADData"
        Me.txtADData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtADData.Size = New System.Drawing.Size(225, 19)
        Me.txtADData.TabIndex = 9
        '
        'lblADData
        '
        Me.lblADData.BackColor = System.Drawing.SystemColors.Control
        Me.lblADData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADData.Location = New System.Drawing.Point(40, 48)
        Me.lblADData.Name = "lblADData"
        Me.lblADData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADData.Size = New System.Drawing.Size(40, 17)
        Me.lblADData.TabIndex = 13
        Me.lblADData.Text = "Data"
        Me.lblADData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblADParameter
        '
        Me.lblADParameter.BackColor = System.Drawing.SystemColors.Control
        Me.lblADParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADParameter.Location = New System.Drawing.Point(5, 23)
        Me.lblADParameter.Name = "lblADParameter"
        Me.lblADParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADParameter.Size = New System.Drawing.Size(78, 13)
        Me.lblADParameter.TabIndex = 12
        Me.lblADParameter.Text = "A/D Parameter"
        Me.lblADParameter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmPhase
        '
        Me.FrmPhase.BackColor = System.Drawing.SystemColors.Control
        Me.FrmPhase.Controls.Add(Me.chkPhaseFormatting)
        Me.FrmPhase.Controls.Add(Me.txtRecordNumber)
        Me.FrmPhase.Controls.Add(Me.comboPhase)
        Me.FrmPhase.Controls.Add(Me.cmdPhaseExecute)
        Me.FrmPhase.Controls.Add(Me.optPhaseGet)
        Me.FrmPhase.Controls.Add(Me.optPhaseSet)
        Me.FrmPhase.Controls.Add(Me.txtPhaseData)
        Me.FrmPhase.Controls.Add(Me.cmdClearPhaseData)
        Me.FrmPhase.Controls.Add(Me.lblRecordNumber)
        Me.FrmPhase.Controls.Add(Me.lblPhaseParameter)
        Me.FrmPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrmPhase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmPhase.Location = New System.Drawing.Point(0, 384)
        Me.FrmPhase.Name = "FrmPhase"
        Me.FrmPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmPhase.Size = New System.Drawing.Size(560, 147)
        Me.FrmPhase.TabIndex = 0
        Me.FrmPhase.TabStop = False
        Me.FrmPhase.Text = "PHASE"
        '
        'chkPhaseFormatting
        '
        Me.chkPhaseFormatting.Location = New System.Drawing.Point(8, 120)
        Me.chkPhaseFormatting.Name = "chkPhaseFormatting"
        Me.chkPhaseFormatting.Size = New System.Drawing.Size(104, 24)
        Me.chkPhaseFormatting.TabIndex = 43
        Me.chkPhaseFormatting.Text = "Non-Formatted"
        '
        'txtRecordNumber
        '
        Me.txtRecordNumber.AcceptsReturn = True
        Me.txtRecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecordNumber.Location = New System.Drawing.Point(512, 24)
        Me.txtRecordNumber.MaxLength = 0
        Me.txtRecordNumber.Name = "txtRecordNumber"
        Me.txtRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecordNumber.Size = New System.Drawing.Size(33, 19)
        Me.txtRecordNumber.TabIndex = 42
        '
        'comboPhase
        '
        Me.comboPhase.BackColor = System.Drawing.SystemColors.Window
        Me.comboPhase.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPhase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboPhase.Items.AddRange(New Object() {"99 - (Manual Entry)", "5B - SEEM_PA_CALIBRATION", "5C - SEEM_PA_CALIBRATION_BAND_2", "5D - SEEM_PA_CALIBRATION_BAND_3", "5E - SEEM_AGC_TABLE", "5F - SEEM_AGC_TABLE_BAND_2", "60 - SEEM_AGC_TABLE_BAND_3", "61 - SEEM_AFC_ADJUST", "62 - SEEM_AFC_ADJUST_BAND_2", "63 - SEEM_DTOA_GAIN_OFFSET", "64 - SEEM_RTIME_ATOD_PHASING_VALUES", "65 - SEEM_PA_PHASING_CONFIGURATION", "66 - SEEM_DP_GAIN_PGSM_EGSM", "67 - SEEM_DP_GAIN_DCS1800", "68 - SEEM_DP_GAIN_PCS1900", "69 - SEEM_PA_CALIBRATION_BAND_4", "6A - SEEM_AGC_TABLE_BAND_4", "77 - SEEM_DP_GAIN_GSM850", "78 - SEEM_RF_DEFAULT_SPI", "79 - SEEM_PA_RANGE", "7A - SEEM_PA_ACC_INIT", "7B - SEEM_AGC_LUT", "7C - SEEM_PA_EDGE", "7D - SEEM_ANTENNA_SWITCH", "7E - SEEM_RX_IQ_BALANCE", "7F - SEEM_RF_SEQ_MGR", "80 - SEEM_RF_TA", "81 - SEEM_SACCH_FACCH_PA_BOOST", "82 - SEEM_PA_CALIBRATION_8PSK_COLD", "83 - SEEM_PA_CALIBRATION_8PSK_HOT", "84 - SEEM_PA_EDGE_COLD", "85 - SEEM_PA_EDGE_HOT", "86 - SEEM_TEMPERATURE_RANGE", "87 - SEEM_DBG_STACK"})
        Me.comboPhase.Location = New System.Drawing.Point(104, 24)
        Me.comboPhase.Name = "comboPhase"
        Me.comboPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboPhase.Size = New System.Drawing.Size(237, 21)
        Me.comboPhase.TabIndex = 6
        Me.comboPhase.Text = "Select PHASE Parameter"
        '
        'cmdPhaseExecute
        '
        Me.cmdPhaseExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhaseExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhaseExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhaseExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhaseExecute.Location = New System.Drawing.Point(64, 88)
        Me.cmdPhaseExecute.Name = "cmdPhaseExecute"
        Me.cmdPhaseExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhaseExecute.Size = New System.Drawing.Size(57, 25)
        Me.cmdPhaseExecute.TabIndex = 5
        Me.cmdPhaseExecute.Text = "Execute"
        Me.cmdPhaseExecute.UseVisualStyleBackColor = False
        '
        'optPhaseGet
        '
        Me.optPhaseGet.BackColor = System.Drawing.SystemColors.Control
        Me.optPhaseGet.Checked = True
        Me.optPhaseGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhaseGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhaseGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhaseGet.Location = New System.Drawing.Point(8, 96)
        Me.optPhaseGet.Name = "optPhaseGet"
        Me.optPhaseGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhaseGet.Size = New System.Drawing.Size(49, 15)
        Me.optPhaseGet.TabIndex = 4
        Me.optPhaseGet.TabStop = True
        Me.optPhaseGet.Text = "Get"
        Me.optPhaseGet.UseVisualStyleBackColor = False
        '
        'optPhaseSet
        '
        Me.optPhaseSet.BackColor = System.Drawing.SystemColors.Control
        Me.optPhaseSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhaseSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhaseSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhaseSet.Location = New System.Drawing.Point(8, 80)
        Me.optPhaseSet.Name = "optPhaseSet"
        Me.optPhaseSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhaseSet.Size = New System.Drawing.Size(49, 15)
        Me.optPhaseSet.TabIndex = 3
        Me.optPhaseSet.TabStop = True
        Me.optPhaseSet.Text = "Set"
        Me.optPhaseSet.UseVisualStyleBackColor = False
        '
        'txtPhaseData
        '
        Me.txtPhaseData.AcceptsReturn = True
        Me.txtPhaseData.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhaseData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhaseData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhaseData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhaseData.Location = New System.Drawing.Point(208, 56)
        Me.txtPhaseData.MaxLength = 0
        Me.txtPhaseData.Multiline = True
        Me.txtPhaseData.Name = "txtPhaseData"
        Me.txtPhaseData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhaseData.Size = New System.Drawing.Size(332, 88)
        Me.txtPhaseData.TabIndex = 2
        '
        'cmdClearPhaseData
        '
        Me.cmdClearPhaseData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearPhaseData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearPhaseData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearPhaseData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearPhaseData.Location = New System.Drawing.Point(144, 88)
        Me.cmdClearPhaseData.Name = "cmdClearPhaseData"
        Me.cmdClearPhaseData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearPhaseData.Size = New System.Drawing.Size(41, 25)
        Me.cmdClearPhaseData.TabIndex = 1
        Me.cmdClearPhaseData.Text = "Clear"
        Me.cmdClearPhaseData.UseVisualStyleBackColor = False
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblRecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecordNumber.Location = New System.Drawing.Point(432, 24)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRecordNumber.Size = New System.Drawing.Size(81, 29)
        Me.lblRecordNumber.TabIndex = 41
        Me.lblRecordNumber.Text = "Record Number        (Decimal)"
        '
        'lblPhaseParameter
        '
        Me.lblPhaseParameter.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhaseParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhaseParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhaseParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhaseParameter.Location = New System.Drawing.Point(8, 24)
        Me.lblPhaseParameter.Name = "lblPhaseParameter"
        Me.lblPhaseParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhaseParameter.Size = New System.Drawing.Size(100, 14)
        Me.lblPhaseParameter.TabIndex = 7
        Me.lblPhaseParameter.Text = "Phase Parameter:"
        '
        'frmCarrier
        '
        Me.frmCarrier.BackColor = System.Drawing.SystemColors.Control
        Me.frmCarrier.Controls.Add(Me.Label1)
        Me.frmCarrier.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCDeactivated)
        Me.frmCarrier.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCActivated)
        Me.frmCarrier.Controls.Add(Me.TextBoxCARRIERDynamicPowerStepPower)
        Me.frmCarrier.Controls.Add(Me.LabelCARRIERDynamicPowerStepPower)
        Me.frmCarrier.Controls.Add(Me.TextBoxCARRIERDynamicPowerNmbrBursts)
        Me.frmCarrier.Controls.Add(Me.LabelCARRIERDynamiPowerNmbrBursts)
        Me.frmCarrier.Controls.Add(Me.NumericUpDownCARRIERDynamicPowerPALevel)
        Me.frmCarrier.Controls.Add(Me.LabelCARRIERDynamicPowerPALevel)
        Me.frmCarrier.Controls.Add(Me.CheckBoxCARRIERDynamicPower)
        Me.frmCarrier.Controls.Add(Me.CheckBoxCARRIER_SYN_ATTN)
        Me.frmCarrier.Controls.Add(Me.Line4)
        Me.frmCarrier.Controls.Add(Me.txtCARRIER_SYN_ATTNChannel)
        Me.frmCarrier.Controls.Add(Me.lblCARRIER_SYN_ATTNChannel)
        Me.frmCarrier.Controls.Add(Me.UpDownCARRIER_SYN_ATTNPALevel)
        Me.frmCarrier.Controls.Add(Me.lblCARRIER_SYN_ATTNPALevel)
        Me.frmCarrier.Controls.Add(Me.txtCarrierDataSequence)
        Me.frmCarrier.Controls.Add(Me.ComboCarrier)
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOff)
        Me.frmCarrier.Controls.Add(Me.cmdCarrierOn)
        Me.frmCarrier.Controls.Add(Me.lblCarrierDataSequence)
        Me.frmCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCarrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCarrier.Location = New System.Drawing.Point(0, 0)
        Me.frmCarrier.Name = "frmCarrier"
        Me.frmCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCarrier.Size = New System.Drawing.Size(616, 144)
        Me.frmCarrier.TabIndex = 14
        Me.frmCarrier.TabStop = False
        Me.frmCarrier.Text = "CARRIER and CARRIER_SYN_ATTN"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(528, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 126)
        Me.Label1.TabIndex = 148
        '
        'RadioButtonCARRIERDynamicPowerAFCDeactivated
        '
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Enabled = False
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Location = New System.Drawing.Point(328, 120)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Name = "RadioButtonCARRIERDynamicPowerAFCDeactivated"
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.TabIndex = 147
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Text = "AFC Deactivated"
        '
        'RadioButtonCARRIERDynamicPowerAFCActivated
        '
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Checked = True
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = False
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Location = New System.Drawing.Point(328, 104)
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Name = "RadioButtonCARRIERDynamicPowerAFCActivated"
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Size = New System.Drawing.Size(88, 16)
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.TabIndex = 146
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.TabStop = True
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Text = "AFC Activated"
        '
        'TextBoxCARRIERDynamicPowerStepPower
        '
        Me.TextBoxCARRIERDynamicPowerStepPower.AcceptsReturn = True
        Me.TextBoxCARRIERDynamicPowerStepPower.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCARRIERDynamicPowerStepPower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCARRIERDynamicPowerStepPower.Enabled = False
        Me.TextBoxCARRIERDynamicPowerStepPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCARRIERDynamicPowerStepPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(376, 80)
        Me.TextBoxCARRIERDynamicPowerStepPower.MaxLength = 0
        Me.TextBoxCARRIERDynamicPowerStepPower.Name = "TextBoxCARRIERDynamicPowerStepPower"
        Me.TextBoxCARRIERDynamicPowerStepPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(41, 19)
        Me.TextBoxCARRIERDynamicPowerStepPower.TabIndex = 144
        Me.TextBoxCARRIERDynamicPowerStepPower.Text = "0"
        Me.TextBoxCARRIERDynamicPowerStepPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCARRIERDynamicPowerStepPower
        '
        Me.LabelCARRIERDynamicPowerStepPower.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIERDynamicPowerStepPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIERDynamicPowerStepPower.Enabled = False
        Me.LabelCARRIERDynamicPowerStepPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIERDynamicPowerStepPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(303, 80)
        Me.LabelCARRIERDynamicPowerStepPower.Name = "LabelCARRIERDynamicPowerStepPower"
        Me.LabelCARRIERDynamicPowerStepPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(73, 17)
        Me.LabelCARRIERDynamicPowerStepPower.TabIndex = 145
        Me.LabelCARRIERDynamicPowerStepPower.Text = "Step Power:"
        Me.LabelCARRIERDynamicPowerStepPower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxCARRIERDynamicPowerNmbrBursts
        '
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.AcceptsReturn = True
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Enabled = False
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Location = New System.Drawing.Point(376, 56)
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.MaxLength = 0
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Name = "TextBoxCARRIERDynamicPowerNmbrBursts"
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Size = New System.Drawing.Size(41, 19)
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.TabIndex = 142
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Text = "0"
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCARRIERDynamiPowerNmbrBursts
        '
        Me.LabelCARRIERDynamiPowerNmbrBursts.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIERDynamiPowerNmbrBursts.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIERDynamiPowerNmbrBursts.Enabled = False
        Me.LabelCARRIERDynamiPowerNmbrBursts.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIERDynamiPowerNmbrBursts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIERDynamiPowerNmbrBursts.Location = New System.Drawing.Point(312, 56)
        Me.LabelCARRIERDynamiPowerNmbrBursts.Name = "LabelCARRIERDynamiPowerNmbrBursts"
        Me.LabelCARRIERDynamiPowerNmbrBursts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamiPowerNmbrBursts.Size = New System.Drawing.Size(64, 17)
        Me.LabelCARRIERDynamiPowerNmbrBursts.TabIndex = 143
        Me.LabelCARRIERDynamiPowerNmbrBursts.Text = "# Bursts:"
        Me.LabelCARRIERDynamiPowerNmbrBursts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDownCARRIERDynamicPowerPALevel
        '
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Enabled = False
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Location = New System.Drawing.Point(472, 56)
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Name = "NumericUpDownCARRIERDynamicPowerPALevel"
        Me.NumericUpDownCARRIERDynamicPowerPALevel.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownCARRIERDynamicPowerPALevel.TabIndex = 141
        Me.NumericUpDownCARRIERDynamicPowerPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCARRIERDynamicPowerPALevel
        '
        Me.LabelCARRIERDynamicPowerPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIERDynamicPowerPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIERDynamicPowerPALevel.Enabled = False
        Me.LabelCARRIERDynamicPowerPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIERDynamicPowerPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIERDynamicPowerPALevel.Location = New System.Drawing.Point(433, 49)
        Me.LabelCARRIERDynamicPowerPALevel.Name = "LabelCARRIERDynamicPowerPALevel"
        Me.LabelCARRIERDynamicPowerPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamicPowerPALevel.Size = New System.Drawing.Size(40, 33)
        Me.LabelCARRIERDynamicPowerPALevel.TabIndex = 140
        Me.LabelCARRIERDynamicPowerPALevel.Text = "PA Level"
        Me.LabelCARRIERDynamicPowerPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxCARRIERDynamicPower
        '
        Me.CheckBoxCARRIERDynamicPower.Location = New System.Drawing.Point(328, 24)
        Me.CheckBoxCARRIERDynamicPower.Name = "CheckBoxCARRIERDynamicPower"
        Me.CheckBoxCARRIERDynamicPower.Size = New System.Drawing.Size(136, 24)
        Me.CheckBoxCARRIERDynamicPower.TabIndex = 139
        Me.CheckBoxCARRIERDynamicPower.Text = "Dynamic Power?"
        '
        'CheckBoxCARRIER_SYN_ATTN
        '
        Me.CheckBoxCARRIER_SYN_ATTN.Location = New System.Drawing.Point(56, 72)
        Me.CheckBoxCARRIER_SYN_ATTN.Name = "CheckBoxCARRIER_SYN_ATTN"
        Me.CheckBoxCARRIER_SYN_ATTN.Size = New System.Drawing.Size(136, 24)
        Me.CheckBoxCARRIER_SYN_ATTN.TabIndex = 138
        Me.CheckBoxCARRIER_SYN_ATTN.Text = "CARRIER_SYN_ATTN?"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(296, 10)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 126)
        Me.Line4.TabIndex = 137
        '
        'txtCARRIER_SYN_ATTNChannel
        '
        Me.txtCARRIER_SYN_ATTNChannel.AcceptsReturn = True
        Me.txtCARRIER_SYN_ATTNChannel.BackColor = System.Drawing.SystemColors.Window
        Me.txtCARRIER_SYN_ATTNChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCARRIER_SYN_ATTNChannel.Enabled = False
        Me.txtCARRIER_SYN_ATTNChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCARRIER_SYN_ATTNChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(152, 104)
        Me.txtCARRIER_SYN_ATTNChannel.MaxLength = 0
        Me.txtCARRIER_SYN_ATTNChannel.Name = "txtCARRIER_SYN_ATTNChannel"
        Me.txtCARRIER_SYN_ATTNChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(41, 19)
        Me.txtCARRIER_SYN_ATTNChannel.TabIndex = 66
        Me.txtCARRIER_SYN_ATTNChannel.Text = "0"
        Me.txtCARRIER_SYN_ATTNChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCARRIER_SYN_ATTNChannel
        '
        Me.lblCARRIER_SYN_ATTNChannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblCARRIER_SYN_ATTNChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCARRIER_SYN_ATTNChannel.Enabled = False
        Me.lblCARRIER_SYN_ATTNChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCARRIER_SYN_ATTNChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(104, 104)
        Me.lblCARRIER_SYN_ATTNChannel.Name = "lblCARRIER_SYN_ATTNChannel"
        Me.lblCARRIER_SYN_ATTNChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(49, 17)
        Me.lblCARRIER_SYN_ATTNChannel.TabIndex = 67
        Me.lblCARRIER_SYN_ATTNChannel.Text = "Channel:"
        Me.lblCARRIER_SYN_ATTNChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UpDownCARRIER_SYN_ATTNPALevel
        '
        Me.UpDownCARRIER_SYN_ATTNPALevel.Enabled = False
        Me.UpDownCARRIER_SYN_ATTNPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownCARRIER_SYN_ATTNPALevel.Location = New System.Drawing.Point(48, 104)
        Me.UpDownCARRIER_SYN_ATTNPALevel.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.UpDownCARRIER_SYN_ATTNPALevel.Name = "UpDownCARRIER_SYN_ATTNPALevel"
        Me.UpDownCARRIER_SYN_ATTNPALevel.Size = New System.Drawing.Size(40, 20)
        Me.UpDownCARRIER_SYN_ATTNPALevel.TabIndex = 65
        Me.UpDownCARRIER_SYN_ATTNPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCARRIER_SYN_ATTNPALevel
        '
        Me.lblCARRIER_SYN_ATTNPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblCARRIER_SYN_ATTNPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCARRIER_SYN_ATTNPALevel.Enabled = False
        Me.lblCARRIER_SYN_ATTNPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCARRIER_SYN_ATTNPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCARRIER_SYN_ATTNPALevel.Location = New System.Drawing.Point(16, 104)
        Me.lblCARRIER_SYN_ATTNPALevel.Name = "lblCARRIER_SYN_ATTNPALevel"
        Me.lblCARRIER_SYN_ATTNPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCARRIER_SYN_ATTNPALevel.Size = New System.Drawing.Size(33, 24)
        Me.lblCARRIER_SYN_ATTNPALevel.TabIndex = 64
        Me.lblCARRIER_SYN_ATTNPALevel.Text = "PA Level"
        Me.lblCARRIER_SYN_ATTNPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtCarrierDataSequence
        '
        Me.txtCarrierDataSequence.AcceptsReturn = True
        Me.txtCarrierDataSequence.BackColor = System.Drawing.SystemColors.Window
        Me.txtCarrierDataSequence.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCarrierDataSequence.Enabled = False
        Me.txtCarrierDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCarrierDataSequence.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCarrierDataSequence.Location = New System.Drawing.Point(136, 40)
        Me.txtCarrierDataSequence.MaxLength = 4
        Me.txtCarrierDataSequence.Name = "txtCarrierDataSequence"
        Me.txtCarrierDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCarrierDataSequence.Size = New System.Drawing.Size(152, 19)
        Me.txtCarrierDataSequence.TabIndex = 62
        '
        'ComboCarrier
        '
        Me.ComboCarrier.BackColor = System.Drawing.SystemColors.Window
        Me.ComboCarrier.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCarrier.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboCarrier.Items.AddRange(New Object() {"99 - Manual Entry", "00 - All Zeroes", "01 - All Ones", "02 - Pseudo Random w/Midamble 0", "03 - Pseudo Random w/Midamble 1", "04 - Pseudo Random w/Midamble 2", "05 - Pseudo Random w/Midamble 3", "06 - Pseudo Random w/Midamble 4", "07 - Pseudo Random w/Midamble 5", "08 - Pseudo Random w/Midamble 6", "09 - Pseudo Random w/Midamble 7", "0A - RACH Burst", "0C - Pseudo Random w/Midamble 0, Two Time Slot", "0D - Pseudo Random w/Midamble 0, Three Time Slot", "12 - 8PSK Pseudo Random w/Midamble 0", "13 - 8PSK Pseudo Random w/Midamble 1", "14 - 8PSK Pseudo Random w/Midamble 2", "15 - 8PSK Pseudo Random w/Midamble 3", "16 - 8PSK Pseudo Random w/Midamble 4", "17 - 8PSK Pseudo Random w/Midamble 5", "18 - 8PSK Pseudo Random w/Midamble 6", "19 - 8PSK Pseudo Random w/Midamble 7", "22 - 8PSK Mod Repeating Seq Full Timeslot", "- Below are for SACCH_FACCH PA Boost", "40 - All Zeroes", "41 - All Ones", "42 - Pseudo Random w/Midamble 0", "43 - Pseudo Random w/Midamble 1", "44 - Pseudo Random w/Midamble 2", "45 - Pseudo Random w/Midamble 3", "46 - Pseudo Random w/Midamble 4", "47 - Pseudo Random w/Midamble 5", "48 - Pseudo Random w/Midamble 6", "49 - Pseudo Random w/Midamble 7", "4A - RACH Burst", "4C - Pseudo Random w/Midamble 0, Two Time Slot", "4D - Pseudo Random w/Midamble 0, Three Time Slot"})
        Me.ComboCarrier.Location = New System.Drawing.Point(8, 16)
        Me.ComboCarrier.Name = "ComboCarrier"
        Me.ComboCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboCarrier.Size = New System.Drawing.Size(281, 21)
        Me.ComboCarrier.TabIndex = 17
        Me.ComboCarrier.Text = "Carrier Options"
        '
        'cmdCarrierOff
        '
        Me.cmdCarrierOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOff.Location = New System.Drawing.Point(560, 48)
        Me.cmdCarrierOff.Name = "cmdCarrierOff"
        Me.cmdCarrierOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOff.Size = New System.Drawing.Size(40, 25)
        Me.cmdCarrierOff.TabIndex = 15
        Me.cmdCarrierOff.Text = "OFF"
        Me.cmdCarrierOff.UseVisualStyleBackColor = False
        '
        'cmdCarrierOn
        '
        Me.cmdCarrierOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCarrierOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCarrierOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCarrierOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCarrierOn.Location = New System.Drawing.Point(560, 24)
        Me.cmdCarrierOn.Name = "cmdCarrierOn"
        Me.cmdCarrierOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCarrierOn.Size = New System.Drawing.Size(40, 25)
        Me.cmdCarrierOn.TabIndex = 16
        Me.cmdCarrierOn.Text = "ON"
        Me.cmdCarrierOn.UseVisualStyleBackColor = False
        '
        'lblCarrierDataSequence
        '
        Me.lblCarrierDataSequence.BackColor = System.Drawing.SystemColors.Control
        Me.lblCarrierDataSequence.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCarrierDataSequence.Enabled = False
        Me.lblCarrierDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarrierDataSequence.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCarrierDataSequence.Location = New System.Drawing.Point(2, 40)
        Me.lblCarrierDataSequence.Name = "lblCarrierDataSequence"
        Me.lblCarrierDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCarrierDataSequence.Size = New System.Drawing.Size(137, 17)
        Me.lblCarrierDataSequence.TabIndex = 63
        Me.lblCarrierDataSequence.Text = "Data Sequence (if required)"
        '
        'frmSetRFPower
        '
        Me.frmSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetRFPower.Controls.Add(Me.UpDownSetRFPower)
        Me.frmSetRFPower.Controls.Add(Me.cmdSetRFPower)
        Me.frmSetRFPower.Controls.Add(Me.lblPowerStep)
        Me.frmSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetRFPower.Location = New System.Drawing.Point(624, 0)
        Me.frmSetRFPower.Name = "frmSetRFPower"
        Me.frmSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetRFPower.Size = New System.Drawing.Size(92, 73)
        Me.frmSetRFPower.TabIndex = 18
        Me.frmSetRFPower.TabStop = False
        Me.frmSetRFPower.Text = "SET_RF_PWR"
        '
        'UpDownSetRFPower
        '
        Me.UpDownSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownSetRFPower.Location = New System.Drawing.Point(40, 16)
        Me.UpDownSetRFPower.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.UpDownSetRFPower.Name = "UpDownSetRFPower"
        Me.UpDownSetRFPower.Size = New System.Drawing.Size(40, 20)
        Me.UpDownSetRFPower.TabIndex = 57
        Me.UpDownSetRFPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSetRFPower
        '
        Me.cmdSetRFPower.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetRFPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetRFPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetRFPower.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetRFPower.Location = New System.Drawing.Point(24, 48)
        Me.cmdSetRFPower.Name = "cmdSetRFPower"
        Me.cmdSetRFPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetRFPower.Size = New System.Drawing.Size(41, 19)
        Me.cmdSetRFPower.TabIndex = 20
        Me.cmdSetRFPower.Text = "Set"
        Me.cmdSetRFPower.UseVisualStyleBackColor = False
        '
        'lblPowerStep
        '
        Me.lblPowerStep.BackColor = System.Drawing.SystemColors.Control
        Me.lblPowerStep.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPowerStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerStep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPowerStep.Location = New System.Drawing.Point(8, 16)
        Me.lblPowerStep.Name = "lblPowerStep"
        Me.lblPowerStep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPowerStep.Size = New System.Drawing.Size(33, 33)
        Me.lblPowerStep.TabIndex = 22
        Me.lblPowerStep.Text = "PA Level"
        Me.lblPowerStep.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormGSM_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmTLPB)
        Me.Controls.Add(Me.frmRQ)
        Me.Controls.Add(Me.frmDualPortEdit)
        Me.Controls.Add(Me.frmRQEP)
        Me.Controls.Add(Me.frmEGPM)
        Me.Controls.Add(Me.frmSCMP)
        Me.Controls.Add(Me.frmWriteDA)
        Me.Controls.Add(Me.frmAD)
        Me.Controls.Add(Me.FrmPhase)
        Me.Controls.Add(Me.frmCarrier)
        Me.Controls.Add(Me.frmSetRFPower)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormGSM_1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmTLPB.ResumeLayout(False)
        CType(Me.UpDownTLPBPALev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmRQ.ResumeLayout(False)
        Me.frmDualPortEdit.ResumeLayout(False)
        CType(Me.UpDownDPDelay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPDelay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPDelay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPDelay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPDelay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPGain5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPGain4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPGain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPGain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownDPGain1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmRQEP.ResumeLayout(False)
        Me.frmEGPM.ResumeLayout(False)
        Me.frmSCMP.ResumeLayout(False)
        Me.frmWriteDA.ResumeLayout(False)
        Me.frmAD.ResumeLayout(False)
        Me.FrmPhase.ResumeLayout(False)
        Me.frmCarrier.ResumeLayout(False)
        CType(Me.NumericUpDownCARRIERDynamicPowerPALevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownCARRIER_SYN_ATTNPALevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSetRFPower.ResumeLayout(False)
        CType(Me.UpDownSetRFPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
