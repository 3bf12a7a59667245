Partial Friend Class Form3G_5
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmRD_IC = New System.Windows.Forms.GroupBox
        Me.cmdRD_IC = New System.Windows.Forms.Button
        Me.frmIO = New System.Windows.Forms.GroupBox
        Me.ComboIOAction = New System.Windows.Forms.ComboBox
        Me.cmdSPIExecute = New System.Windows.Forms.Button
        Me.ComboIOSignal = New System.Windows.Forms.ComboBox
        Me.txtIOWriteData = New System.Windows.Forms.TextBox
        Me.txtIOReadData = New System.Windows.Forms.TextBox
        Me.lblIOAction = New System.Windows.Forms.Label
        Me.lblIOSignal = New System.Windows.Forms.Label
        Me.lblIOWriteData = New System.Windows.Forms.Label
        Me.lblIOReadData = New System.Windows.Forms.Label
        Me.frmBT = New System.Windows.Forms.GroupBox
        Me.txtBTPollData = New System.Windows.Forms.TextBox
        Me.lblBTPollData = New System.Windows.Forms.Label
        Me.chkBlueTooth = New System.Windows.Forms.CheckBox
        Me.cmdBTExecute = New System.Windows.Forms.Button
        Me.txtBTDataFromRadio = New System.Windows.Forms.TextBox
        Me.txtBTDataToRadio = New System.Windows.Forms.TextBox
        Me.ComboBTTCIParm = New System.Windows.Forms.ComboBox
        Me.lblBTDataToRadio = New System.Windows.Forms.Label
        Me.lblBTParam = New System.Windows.Forms.Label
        Me.lblBTDataFromRadio = New System.Windows.Forms.Label
        Me.frmAud_SAMP = New System.Windows.Forms.GroupBox
        Me.txtAUD_SAMP = New System.Windows.Forms.TextBox
        Me.frmAUD_SAMPTime = New System.Windows.Forms.GroupBox
        Me.optAUD_SAMPTime100 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime80 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime60 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime40 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPTime20 = New System.Windows.Forms.RadioButton
        Me.txtAUD_SAMPSamples = New System.Windows.Forms.TextBox
        Me.cmdAUD_SAMP = New System.Windows.Forms.Button
        Me.frmAUD_SAMPRate = New System.Windows.Forms.GroupBox
        Me.optAUD_SAMPRate16 = New System.Windows.Forms.RadioButton
        Me.optAUD_SAMPRate8 = New System.Windows.Forms.RadioButton
        Me.lblAUD_SAMPData = New System.Windows.Forms.Label
        Me.lblAUD_SAMPSamples = New System.Windows.Forms.Label
        Me.frmMSG_RT = New System.Windows.Forms.GroupBox
        Me.txtFailIndex = New System.Windows.Forms.TextBox
        Me.optMSG_RTSelectionBoth = New System.Windows.Forms.RadioButton
        Me.optMSG_RTSelectionImmediate = New System.Windows.Forms.RadioButton
        Me.optMSG_RTSelectionPowerUp = New System.Windows.Forms.RadioButton
        Me.txtMSG_RTPortList = New System.Windows.Forms.TextBox
        Me.cmdMSG_RT = New System.Windows.Forms.Button
        Me.txtMSG_RTResult = New System.Windows.Forms.TextBox
        Me.lblMSG_RTFailIndex = New System.Windows.Forms.Label
        Me.lblMSG_RTPortList = New System.Windows.Forms.Label
        Me.lblMSG_RTResult = New System.Windows.Forms.Label
        Me.frmMSG_INJ = New System.Windows.Forms.GroupBox
        Me.txtMSG_INJResponse = New System.Windows.Forms.TextBox
        Me.cmdMSG_INJ = New System.Windows.Forms.Button
        Me.txtMSG_INJData = New System.Windows.Forms.TextBox
        Me.txtMSG_INJReplyPort = New System.Windows.Forms.TextBox
        Me.txtMSG_INJDestPort = New System.Windows.Forms.TextBox
        Me.txtMSG_INJType = New System.Windows.Forms.TextBox
        Me.lblMSG_INJResponse = New System.Windows.Forms.Label
        Me.lblMSG_INJMesgData = New System.Windows.Forms.Label
        Me.lblMSG_INJReplyPort = New System.Windows.Forms.Label
        Me.lblMSG_INJDestPort = New System.Windows.Forms.Label
        Me.lblMSG_INJType = New System.Windows.Forms.Label
        Me.frmGENERIC_DSP = New System.Windows.Forms.GroupBox
        Me.txtGenericDSP = New System.Windows.Forms.RichTextBox
        Me.cmdSaveDSPData = New System.Windows.Forms.Button
        Me.cmdGENERIC_DSP = New System.Windows.Forms.Button
        Me.txtGENERIC_DSPMessage = New System.Windows.Forms.TextBox
        Me.optGENERIC_DSPNoReply = New System.Windows.Forms.RadioButton
        Me.optGENERIC_DSPReply = New System.Windows.Forms.RadioButton
        Me.txtGENERIC_DSPQueSelect = New System.Windows.Forms.TextBox
        Me.lblGenericDSPResponse = New System.Windows.Forms.Label
        Me.lblGENERIC_DSPMessage = New System.Windows.Forms.Label
        Me.lblGENERIC_DSPQue = New System.Windows.Forms.Label
        Me.frmRDWR_HARM = New System.Windows.Forms.GroupBox
        Me.txtRDWR_HARMReadData = New System.Windows.Forms.TextBox
        Me.cmdRDWR_HARM = New System.Windows.Forms.Button
        Me.txtRDWR_HARMData = New System.Windows.Forms.TextBox
        Me.txtRDWR_HARMFieldLSB = New System.Windows.Forms.TextBox
        Me.txtRDWR_HARMFieldMSB = New System.Windows.Forms.TextBox
        Me.txtRDWR_HARMRegLength = New System.Windows.Forms.TextBox
        Me.txtRDWR_HARMRegAdd = New System.Windows.Forms.TextBox
        Me.frmRDWR_HARMMode = New System.Windows.Forms.GroupBox
        Me.optRDWR_HARMModeRead = New System.Windows.Forms.RadioButton
        Me.optRDWR_HARMModeWrite = New System.Windows.Forms.RadioButton
        Me.optRDWR_HARMModeModify = New System.Windows.Forms.RadioButton
        Me.lblRDWR_HARMReturnData = New System.Windows.Forms.Label
        Me.lblRDWR_HARMData = New System.Windows.Forms.Label
        Me.lblRDWR_HARMFieldLSB = New System.Windows.Forms.Label
        Me.lblRDWR_HARMFieldMSB = New System.Windows.Forms.Label
        Me.lblRDWR_HARMRegLength = New System.Windows.Forms.Label
        Me.lblRDWR_HARMRegAdd = New System.Windows.Forms.Label
        Me.frmRDWR_UART = New System.Windows.Forms.GroupBox
        Me.txtRDWR_UARTDataOut = New System.Windows.Forms.TextBox
        Me.cmdRDWR_UART = New System.Windows.Forms.Button
        Me.txtRDWR_UARTData = New System.Windows.Forms.TextBox
        Me.frmRDWR_UARTDataBits = New System.Windows.Forms.GroupBox
        Me.optRDWR_UARTDataBits8 = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTDataBits7 = New System.Windows.Forms.RadioButton
        Me.ComboRDWR_UARTBaud = New System.Windows.Forms.ComboBox
        Me.frmRDWR_UARTStopBits = New System.Windows.Forms.GroupBox
        Me.optRDWR_UARTStopBits2 = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTStopBits1 = New System.Windows.Forms.RadioButton
        Me.frmRDWR_UARTParity = New System.Windows.Forms.GroupBox
        Me.optRDWR_UARTParityOff = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTParityOdd = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTParityEven = New System.Windows.Forms.RadioButton
        Me.frmRDWR_UARTPort = New System.Windows.Forms.GroupBox
        Me.optRDWR_UARTPortUART3 = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTPortUART2 = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTPortUART1 = New System.Windows.Forms.RadioButton
        Me.frmRDWR_UARTAction = New System.Windows.Forms.GroupBox
        Me.optRDWR_UARTActionConfigure = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTActionWrite = New System.Windows.Forms.RadioButton
        Me.optRDWR_UARTActionRead = New System.Windows.Forms.RadioButton
        Me.lblRDWR_UARTReadData = New System.Windows.Forms.Label
        Me.lblRDWR_UARTData = New System.Windows.Forms.Label
        Me.lblRDWR_UARTBaud = New System.Windows.Forms.Label
        Me.frmWLAN = New System.Windows.Forms.GroupBox
        Me.txtWLANPollData = New System.Windows.Forms.TextBox
        Me.lblWLANPollData = New System.Windows.Forms.Label
        Me.chkWLAN = New System.Windows.Forms.CheckBox
        Me.ComboWLAN = New System.Windows.Forms.ComboBox
        Me.cmdWLANExecute = New System.Windows.Forms.Button
        Me.txtWLANOut = New System.Windows.Forms.TextBox
        Me.txtWLANIn = New System.Windows.Forms.TextBox
        Me.lblWLANIn = New System.Windows.Forms.Label
        Me.lblWLANOut = New System.Windows.Forms.Label
        Me.GroupBoxBatch = New System.Windows.Forms.GroupBox
        Me.LabelBatchInputData = New System.Windows.Forms.Label
        Me.TextBoxBatchInputData = New System.Windows.Forms.TextBox
        Me.LabelBatchReturnData = New System.Windows.Forms.Label
        Me.TextBoxBatchReturnData = New System.Windows.Forms.TextBox
        Me.ButtonBatch = New System.Windows.Forms.Button
        Me.LabelBatchRepeatCount = New System.Windows.Forms.Label
        Me.TextBoxBatchRepeatCount = New System.Windows.Forms.TextBox
        Me.LabelBatchData = New System.Windows.Forms.Label
        Me.ComboBoxBatchLogging = New System.Windows.Forms.ComboBox
        Me.TextBoxBatchData = New System.Windows.Forms.TextBox
        Me.ComboBoxBatchAction = New System.Windows.Forms.ComboBox
        Me.GroupBoxPowerUpCounter = New System.Windows.Forms.GroupBox
        Me.RichTextBoxPowerDownCounter = New System.Windows.Forms.RichTextBox
        Me.LabelHardPowerDownCounter = New System.Windows.Forms.Label
        Me.LabelPowerDownCounter = New System.Windows.Forms.Label
        Me.LabelPowerUpCounter = New System.Windows.Forms.Label
        Me.TextBoxHardPowerDownCounter = New System.Windows.Forms.TextBox
        Me.TextBoxPowerDownCounter = New System.Windows.Forms.TextBox
        Me.TextBoxPowerUpCounter = New System.Windows.Forms.TextBox
        Me.ButtonPowerDownCounter = New System.Windows.Forms.Button
        Me.frmRD_IC.SuspendLayout()
        Me.frmIO.SuspendLayout()
        Me.frmBT.SuspendLayout()
        Me.frmAud_SAMP.SuspendLayout()
        Me.frmAUD_SAMPTime.SuspendLayout()
        Me.frmAUD_SAMPRate.SuspendLayout()
        Me.frmMSG_RT.SuspendLayout()
        Me.frmMSG_INJ.SuspendLayout()
        Me.frmGENERIC_DSP.SuspendLayout()
        Me.frmRDWR_HARM.SuspendLayout()
        Me.frmRDWR_HARMMode.SuspendLayout()
        Me.frmRDWR_UART.SuspendLayout()
        Me.frmRDWR_UARTDataBits.SuspendLayout()
        Me.frmRDWR_UARTStopBits.SuspendLayout()
        Me.frmRDWR_UARTParity.SuspendLayout()
        Me.frmRDWR_UARTPort.SuspendLayout()
        Me.frmRDWR_UARTAction.SuspendLayout()
        Me.frmWLAN.SuspendLayout()
        Me.GroupBoxBatch.SuspendLayout()
        Me.GroupBoxPowerUpCounter.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRD_IC
        '
        Me.frmRD_IC.BackColor = System.Drawing.SystemColors.Control
        Me.frmRD_IC.Controls.Add(Me.cmdRD_IC)
        Me.frmRD_IC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRD_IC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRD_IC.Location = New System.Drawing.Point(0, 479)
        Me.frmRD_IC.Name = "frmRD_IC"
        Me.frmRD_IC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRD_IC.Size = New System.Drawing.Size(81, 49)
        Me.frmRD_IC.TabIndex = 119
        Me.frmRD_IC.TabStop = False
        Me.frmRD_IC.Text = "RD_ID"
        '
        'cmdRD_IC
        '
        Me.cmdRD_IC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRD_IC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRD_IC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRD_IC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRD_IC.Location = New System.Drawing.Point(16, 16)
        Me.cmdRD_IC.Name = "cmdRD_IC"
        Me.cmdRD_IC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRD_IC.Size = New System.Drawing.Size(53, 25)
        Me.cmdRD_IC.TabIndex = 120
        Me.cmdRD_IC.Text = "Execute"
        Me.cmdRD_IC.UseVisualStyleBackColor = False
        '
        'frmIO
        '
        Me.frmIO.BackColor = System.Drawing.SystemColors.Control
        Me.frmIO.Controls.Add(Me.ComboIOAction)
        Me.frmIO.Controls.Add(Me.cmdSPIExecute)
        Me.frmIO.Controls.Add(Me.ComboIOSignal)
        Me.frmIO.Controls.Add(Me.txtIOWriteData)
        Me.frmIO.Controls.Add(Me.txtIOReadData)
        Me.frmIO.Controls.Add(Me.lblIOAction)
        Me.frmIO.Controls.Add(Me.lblIOSignal)
        Me.frmIO.Controls.Add(Me.lblIOWriteData)
        Me.frmIO.Controls.Add(Me.lblIOReadData)
        Me.frmIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIO.Location = New System.Drawing.Point(590, 202)
        Me.frmIO.Name = "frmIO"
        Me.frmIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIO.Size = New System.Drawing.Size(320, 83)
        Me.frmIO.TabIndex = 109
        Me.frmIO.TabStop = False
        Me.frmIO.Text = "RDWR_IO"
        '
        'ComboIOAction
        '
        Me.ComboIOAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOAction.Items.AddRange(New Object() {"00 - Read", "01 - Write", "02 - Enable Alt Sig", "03 - Disable Alt Sig"})
        Me.ComboIOAction.Location = New System.Drawing.Point(56, 22)
        Me.ComboIOAction.Name = "ComboIOAction"
        Me.ComboIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOAction.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOAction.TabIndex = 114
        '
        'cmdSPIExecute
        '
        Me.cmdSPIExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSPIExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSPIExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSPIExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSPIExecute.Location = New System.Drawing.Point(241, 36)
        Me.cmdSPIExecute.Name = "cmdSPIExecute"
        Me.cmdSPIExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSPIExecute.Size = New System.Drawing.Size(54, 21)
        Me.cmdSPIExecute.TabIndex = 113
        Me.cmdSPIExecute.Text = "Execute"
        Me.cmdSPIExecute.UseVisualStyleBackColor = False
        '
        'ComboIOSignal
        '
        Me.ComboIOSignal.BackColor = System.Drawing.SystemColors.Window
        Me.ComboIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboIOSignal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboIOSignal.Enabled = False
        Me.ComboIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboIOSignal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboIOSignal.Items.AddRange(New Object() {"99 - Manual Entry", "00 - CTS2_B", "01 - RI2_B", "02 - DSR2_B", "03 - DCD2_B", "04 - DTR2_B", "05 - OPT1", "06 - OPT2", "07 - BLUE_HOST_WAKE", "08 - BLUE_WAKE", "09 - LOGIC_SENSE", "0A - SWB+_EN", "0B - Midrate 1", "0C - Midrate 2", "0D - VID_RESET", "0E - VID_MODE_SEL", "0F - VID_PD", "10 - VID_CTS", "11 - VID_RTS", "12 - VID_RX", "13 - VID_TX", "14 - VID_SWB+_EN", "15 - MUX CTS", "16 - MUX RI/DSR", "60 - Alt CTS", "61 - Alt RI", "62 - Alt DSR"})
        Me.ComboIOSignal.Location = New System.Drawing.Point(56, 48)
        Me.ComboIOSignal.Name = "ComboIOSignal"
        Me.ComboIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboIOSignal.Size = New System.Drawing.Size(145, 21)
        Me.ComboIOSignal.TabIndex = 112
        '
        'txtIOWriteData
        '
        Me.txtIOWriteData.AcceptsReturn = True
        Me.txtIOWriteData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOWriteData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOWriteData.Enabled = False
        Me.txtIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOWriteData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOWriteData.Location = New System.Drawing.Point(281, 10)
        Me.txtIOWriteData.MaxLength = 1
        Me.txtIOWriteData.Name = "txtIOWriteData"
        Me.txtIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOWriteData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOWriteData.TabIndex = 111
        Me.txtIOWriteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIOReadData
        '
        Me.txtIOReadData.AcceptsReturn = True
        Me.txtIOReadData.BackColor = System.Drawing.SystemColors.Window
        Me.txtIOReadData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIOReadData.Enabled = False
        Me.txtIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIOReadData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIOReadData.Location = New System.Drawing.Point(289, 58)
        Me.txtIOReadData.MaxLength = 1
        Me.txtIOReadData.Name = "txtIOReadData"
        Me.txtIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIOReadData.Size = New System.Drawing.Size(25, 20)
        Me.txtIOReadData.TabIndex = 110
        Me.txtIOReadData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblIOAction
        '
        Me.lblIOAction.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOAction.Location = New System.Drawing.Point(8, 24)
        Me.lblIOAction.Name = "lblIOAction"
        Me.lblIOAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOAction.Size = New System.Drawing.Size(40, 13)
        Me.lblIOAction.TabIndex = 118
        Me.lblIOAction.Text = "Action:  "
        Me.lblIOAction.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOSignal
        '
        Me.lblIOSignal.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOSignal.Enabled = False
        Me.lblIOSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOSignal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOSignal.Location = New System.Drawing.Point(8, 51)
        Me.lblIOSignal.Name = "lblIOSignal"
        Me.lblIOSignal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOSignal.Size = New System.Drawing.Size(40, 13)
        Me.lblIOSignal.TabIndex = 117
        Me.lblIOSignal.Text = "Signal:  "
        Me.lblIOSignal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOWriteData
        '
        Me.lblIOWriteData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOWriteData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOWriteData.Enabled = False
        Me.lblIOWriteData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOWriteData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOWriteData.Location = New System.Drawing.Point(217, 10)
        Me.lblIOWriteData.Name = "lblIOWriteData"
        Me.lblIOWriteData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOWriteData.Size = New System.Drawing.Size(65, 13)
        Me.lblIOWriteData.TabIndex = 116
        Me.lblIOWriteData.Text = "Write Data:  "
        Me.lblIOWriteData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIOReadData
        '
        Me.lblIOReadData.BackColor = System.Drawing.SystemColors.Control
        Me.lblIOReadData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIOReadData.Enabled = False
        Me.lblIOReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIOReadData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIOReadData.Location = New System.Drawing.Point(193, 58)
        Me.lblIOReadData.Name = "lblIOReadData"
        Me.lblIOReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIOReadData.Size = New System.Drawing.Size(97, 13)
        Me.lblIOReadData.TabIndex = 115
        Me.lblIOReadData.Text = "Response Data:  "
        Me.lblIOReadData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmBT
        '
        Me.frmBT.BackColor = System.Drawing.SystemColors.Control
        Me.frmBT.Controls.Add(Me.txtBTPollData)
        Me.frmBT.Controls.Add(Me.lblBTPollData)
        Me.frmBT.Controls.Add(Me.chkBlueTooth)
        Me.frmBT.Controls.Add(Me.cmdBTExecute)
        Me.frmBT.Controls.Add(Me.txtBTDataFromRadio)
        Me.frmBT.Controls.Add(Me.txtBTDataToRadio)
        Me.frmBT.Controls.Add(Me.ComboBTTCIParm)
        Me.frmBT.Controls.Add(Me.lblBTDataToRadio)
        Me.frmBT.Controls.Add(Me.lblBTParam)
        Me.frmBT.Controls.Add(Me.lblBTDataFromRadio)
        Me.frmBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBT.Location = New System.Drawing.Point(315, 347)
        Me.frmBT.Name = "frmBT"
        Me.frmBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBT.Size = New System.Drawing.Size(264, 181)
        Me.frmBT.TabIndex = 93
        Me.frmBT.TabStop = False
        Me.frmBT.Text = "Blue Tooth"
        '
        'txtBTPollData
        '
        Me.txtBTPollData.AcceptsReturn = True
        Me.txtBTPollData.BackColor = System.Drawing.SystemColors.Window
        Me.txtBTPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBTPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBTPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBTPollData.Location = New System.Drawing.Point(88, 140)
        Me.txtBTPollData.MaxLength = 0
        Me.txtBTPollData.Multiline = True
        Me.txtBTPollData.Name = "txtBTPollData"
        Me.txtBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtBTPollData.Size = New System.Drawing.Size(161, 37)
        Me.txtBTPollData.TabIndex = 102
        Me.txtBTPollData.WordWrap = False
        '
        'lblBTPollData
        '
        Me.lblBTPollData.BackColor = System.Drawing.SystemColors.Control
        Me.lblBTPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBTPollData.Location = New System.Drawing.Point(16, 144)
        Me.lblBTPollData.Name = "lblBTPollData"
        Me.lblBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBTPollData.Size = New System.Drawing.Size(70, 17)
        Me.lblBTPollData.TabIndex = 103
        Me.lblBTPollData.Text = "Poll Data:"
        Me.lblBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkBlueTooth
        '
        Me.chkBlueTooth.BackColor = System.Drawing.SystemColors.Control
        Me.chkBlueTooth.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBlueTooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBlueTooth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlueTooth.Location = New System.Drawing.Point(80, 120)
        Me.chkBlueTooth.Name = "chkBlueTooth"
        Me.chkBlueTooth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBlueTooth.Size = New System.Drawing.Size(169, 17)
        Me.chkBlueTooth.TabIndex = 101
        Me.chkBlueTooth.Text = "Poll Port After Command"
        Me.chkBlueTooth.UseVisualStyleBackColor = False
        '
        'cmdBTExecute
        '
        Me.cmdBTExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBTExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBTExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBTExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBTExecute.Location = New System.Drawing.Point(204, 14)
        Me.cmdBTExecute.Name = "cmdBTExecute"
        Me.cmdBTExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBTExecute.Size = New System.Drawing.Size(54, 21)
        Me.cmdBTExecute.TabIndex = 97
        Me.cmdBTExecute.Text = "Execute"
        Me.cmdBTExecute.UseVisualStyleBackColor = False
        '
        'txtBTDataFromRadio
        '
        Me.txtBTDataFromRadio.AcceptsReturn = True
        Me.txtBTDataFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBTDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBTDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBTDataFromRadio.Location = New System.Drawing.Point(74, 81)
        Me.txtBTDataFromRadio.MaxLength = 0
        Me.txtBTDataFromRadio.Multiline = True
        Me.txtBTDataFromRadio.Name = "txtBTDataFromRadio"
        Me.txtBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBTDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtBTDataFromRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtBTDataFromRadio.TabIndex = 96
        Me.txtBTDataFromRadio.WordWrap = False
        '
        'txtBTDataToRadio
        '
        Me.txtBTDataToRadio.AcceptsReturn = True
        Me.txtBTDataToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.txtBTDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBTDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBTDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBTDataToRadio.Location = New System.Drawing.Point(74, 39)
        Me.txtBTDataToRadio.MaxLength = 0
        Me.txtBTDataToRadio.Multiline = True
        Me.txtBTDataToRadio.Name = "txtBTDataToRadio"
        Me.txtBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBTDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtBTDataToRadio.Size = New System.Drawing.Size(161, 37)
        Me.txtBTDataToRadio.TabIndex = 95
        Me.txtBTDataToRadio.WordWrap = False
        '
        'ComboBTTCIParm
        '
        Me.ComboBTTCIParm.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBTTCIParm.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBTTCIParm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBTTCIParm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBTTCIParm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBTTCIParm.Items.AddRange(New Object() {"99 - (Manual Entry)", "01 - HCI Command", "02 - HCI ACL Data", "03 - HCI SCO Data", "04 - HCI Event", "80 - No test mode", "81 - HCI test mode", "82 - L2CAP test mode", "83 - BT trans test mode", "84 - Start BT, Test Firmware", "85 - Start BT, Normal Firmware", "86 - Terminate BT", "B0 - Audio Loopback", "B1 - CW Power Out", "B2 - Connection Test"})
        Me.ComboBTTCIParm.Location = New System.Drawing.Point(56, 14)
        Me.ComboBTTCIParm.Name = "ComboBTTCIParm"
        Me.ComboBTTCIParm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBTTCIParm.Size = New System.Drawing.Size(145, 21)
        Me.ComboBTTCIParm.TabIndex = 94
        '
        'lblBTDataToRadio
        '
        Me.lblBTDataToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblBTDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBTDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBTDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBTDataToRadio.Location = New System.Drawing.Point(16, 42)
        Me.lblBTDataToRadio.Name = "lblBTDataToRadio"
        Me.lblBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBTDataToRadio.Size = New System.Drawing.Size(55, 17)
        Me.lblBTDataToRadio.TabIndex = 100
        Me.lblBTDataToRadio.Text = "TO Radio: "
        Me.lblBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBTParam
        '
        Me.lblBTParam.BackColor = System.Drawing.SystemColors.Control
        Me.lblBTParam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBTParam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBTParam.Location = New System.Drawing.Point(8, 16)
        Me.lblBTParam.Name = "lblBTParam"
        Me.lblBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBTParam.Size = New System.Drawing.Size(40, 13)
        Me.lblBTParam.TabIndex = 99
        Me.lblBTParam.Text = "Param:  "
        Me.lblBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBTDataFromRadio
        '
        Me.lblBTDataFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.lblBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBTDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBTDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBTDataFromRadio.Location = New System.Drawing.Point(2, 84)
        Me.lblBTDataFromRadio.Name = "lblBTDataFromRadio"
        Me.lblBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBTDataFromRadio.Size = New System.Drawing.Size(70, 17)
        Me.lblBTDataFromRadio.TabIndex = 98
        Me.lblBTDataFromRadio.Text = "FROM Radio: "
        Me.lblBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmAud_SAMP
        '
        Me.frmAud_SAMP.BackColor = System.Drawing.SystemColors.Control
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.frmAUD_SAMPTime)
        Me.frmAud_SAMP.Controls.Add(Me.txtAUD_SAMPSamples)
        Me.frmAud_SAMP.Controls.Add(Me.cmdAUD_SAMP)
        Me.frmAud_SAMP.Controls.Add(Me.frmAUD_SAMPRate)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPData)
        Me.frmAud_SAMP.Controls.Add(Me.lblAUD_SAMPSamples)
        Me.frmAud_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAud_SAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAud_SAMP.Location = New System.Drawing.Point(0, 296)
        Me.frmAud_SAMP.Name = "frmAud_SAMP"
        Me.frmAud_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAud_SAMP.Size = New System.Drawing.Size(313, 180)
        Me.frmAud_SAMP.TabIndex = 75
        Me.frmAud_SAMP.TabStop = False
        Me.frmAud_SAMP.Text = "AUD_SAMP"
        '
        'txtAUD_SAMP
        '
        Me.txtAUD_SAMP.AcceptsReturn = True
        Me.txtAUD_SAMP.BackColor = System.Drawing.SystemColors.Window
        Me.txtAUD_SAMP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAUD_SAMP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAUD_SAMP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAUD_SAMP.Location = New System.Drawing.Point(16, 110)
        Me.txtAUD_SAMP.MaxLength = 0
        Me.txtAUD_SAMP.Multiline = True
        Me.txtAUD_SAMP.Name = "txtAUD_SAMP"
        Me.txtAUD_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAUD_SAMP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAUD_SAMP.Size = New System.Drawing.Size(281, 59)
        Me.txtAUD_SAMP.TabIndex = 89
        '
        'frmAUD_SAMPTime
        '
        Me.frmAUD_SAMPTime.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime100)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime80)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime60)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime40)
        Me.frmAUD_SAMPTime.Controls.Add(Me.optAUD_SAMPTime20)
        Me.frmAUD_SAMPTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUD_SAMPTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUD_SAMPTime.Location = New System.Drawing.Point(88, 16)
        Me.frmAUD_SAMPTime.Name = "frmAUD_SAMPTime"
        Me.frmAUD_SAMPTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUD_SAMPTime.Size = New System.Drawing.Size(177, 57)
        Me.frmAUD_SAMPTime.TabIndex = 83
        Me.frmAUD_SAMPTime.TabStop = False
        Me.frmAUD_SAMPTime.Text = "Sample Time"
        '
        'optAUD_SAMPTime100
        '
        Me.optAUD_SAMPTime100.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime100.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime100.Location = New System.Drawing.Point(112, 16)
        Me.optAUD_SAMPTime100.Name = "optAUD_SAMPTime100"
        Me.optAUD_SAMPTime100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime100.Size = New System.Drawing.Size(60, 17)
        Me.optAUD_SAMPTime100.TabIndex = 88
        Me.optAUD_SAMPTime100.TabStop = True
        Me.optAUD_SAMPTime100.Text = "100mS"
        Me.optAUD_SAMPTime100.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime80
        '
        Me.optAUD_SAMPTime80.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime80.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime80.Location = New System.Drawing.Point(56, 32)
        Me.optAUD_SAMPTime80.Name = "optAUD_SAMPTime80"
        Me.optAUD_SAMPTime80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime80.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime80.TabIndex = 87
        Me.optAUD_SAMPTime80.TabStop = True
        Me.optAUD_SAMPTime80.Text = "80mS"
        Me.optAUD_SAMPTime80.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime60
        '
        Me.optAUD_SAMPTime60.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime60.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime60.Location = New System.Drawing.Point(56, 16)
        Me.optAUD_SAMPTime60.Name = "optAUD_SAMPTime60"
        Me.optAUD_SAMPTime60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime60.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime60.TabIndex = 86
        Me.optAUD_SAMPTime60.TabStop = True
        Me.optAUD_SAMPTime60.Text = "60mS"
        Me.optAUD_SAMPTime60.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime40
        '
        Me.optAUD_SAMPTime40.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime40.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime40.Location = New System.Drawing.Point(8, 32)
        Me.optAUD_SAMPTime40.Name = "optAUD_SAMPTime40"
        Me.optAUD_SAMPTime40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime40.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime40.TabIndex = 85
        Me.optAUD_SAMPTime40.TabStop = True
        Me.optAUD_SAMPTime40.Text = "40mS"
        Me.optAUD_SAMPTime40.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPTime20
        '
        Me.optAUD_SAMPTime20.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPTime20.Checked = True
        Me.optAUD_SAMPTime20.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPTime20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPTime20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPTime20.Location = New System.Drawing.Point(8, 16)
        Me.optAUD_SAMPTime20.Name = "optAUD_SAMPTime20"
        Me.optAUD_SAMPTime20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPTime20.Size = New System.Drawing.Size(52, 17)
        Me.optAUD_SAMPTime20.TabIndex = 84
        Me.optAUD_SAMPTime20.TabStop = True
        Me.optAUD_SAMPTime20.Text = "20mS"
        Me.optAUD_SAMPTime20.UseVisualStyleBackColor = False
        '
        'txtAUD_SAMPSamples
        '
        Me.txtAUD_SAMPSamples.AcceptsReturn = True
        Me.txtAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Window
        Me.txtAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAUD_SAMPSamples.Location = New System.Drawing.Point(224, 80)
        Me.txtAUD_SAMPSamples.MaxLength = 0
        Me.txtAUD_SAMPSamples.Name = "txtAUD_SAMPSamples"
        Me.txtAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAUD_SAMPSamples.Size = New System.Drawing.Size(41, 20)
        Me.txtAUD_SAMPSamples.TabIndex = 80
        '
        'cmdAUD_SAMP
        '
        Me.cmdAUD_SAMP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAUD_SAMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAUD_SAMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAUD_SAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAUD_SAMP.Location = New System.Drawing.Point(32, 77)
        Me.cmdAUD_SAMP.Name = "cmdAUD_SAMP"
        Me.cmdAUD_SAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAUD_SAMP.Size = New System.Drawing.Size(57, 21)
        Me.cmdAUD_SAMP.TabIndex = 79
        Me.cmdAUD_SAMP.Text = "Execute"
        Me.cmdAUD_SAMP.UseVisualStyleBackColor = False
        '
        'frmAUD_SAMPRate
        '
        Me.frmAUD_SAMPRate.BackColor = System.Drawing.SystemColors.Control
        Me.frmAUD_SAMPRate.Controls.Add(Me.optAUD_SAMPRate16)
        Me.frmAUD_SAMPRate.Controls.Add(Me.optAUD_SAMPRate8)
        Me.frmAUD_SAMPRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAUD_SAMPRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAUD_SAMPRate.Location = New System.Drawing.Point(8, 16)
        Me.frmAUD_SAMPRate.Name = "frmAUD_SAMPRate"
        Me.frmAUD_SAMPRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUD_SAMPRate.Size = New System.Drawing.Size(81, 57)
        Me.frmAUD_SAMPRate.TabIndex = 76
        Me.frmAUD_SAMPRate.TabStop = False
        Me.frmAUD_SAMPRate.Text = "Sample Rate"
        '
        'optAUD_SAMPRate16
        '
        Me.optAUD_SAMPRate16.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate16.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate16.Location = New System.Drawing.Point(8, 32)
        Me.optAUD_SAMPRate16.Name = "optAUD_SAMPRate16"
        Me.optAUD_SAMPRate16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate16.Size = New System.Drawing.Size(57, 17)
        Me.optAUD_SAMPRate16.TabIndex = 78
        Me.optAUD_SAMPRate16.TabStop = True
        Me.optAUD_SAMPRate16.Text = "16 kHz"
        Me.optAUD_SAMPRate16.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPRate8
        '
        Me.optAUD_SAMPRate8.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate8.Checked = True
        Me.optAUD_SAMPRate8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate8.Location = New System.Drawing.Point(8, 16)
        Me.optAUD_SAMPRate8.Name = "optAUD_SAMPRate8"
        Me.optAUD_SAMPRate8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate8.Size = New System.Drawing.Size(65, 17)
        Me.optAUD_SAMPRate8.TabIndex = 77
        Me.optAUD_SAMPRate8.TabStop = True
        Me.optAUD_SAMPRate8.Text = "8 kHz"
        Me.optAUD_SAMPRate8.UseVisualStyleBackColor = False
        '
        'lblAUD_SAMPData
        '
        Me.lblAUD_SAMPData.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPData.Location = New System.Drawing.Point(16, 96)
        Me.lblAUD_SAMPData.Name = "lblAUD_SAMPData"
        Me.lblAUD_SAMPData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPData.Size = New System.Drawing.Size(81, 17)
        Me.lblAUD_SAMPData.TabIndex = 82
        Me.lblAUD_SAMPData.Text = "Returned Data"
        '
        'lblAUD_SAMPSamples
        '
        Me.lblAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPSamples.Location = New System.Drawing.Point(120, 80)
        Me.lblAUD_SAMPSamples.Name = "lblAUD_SAMPSamples"
        Me.lblAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPSamples.Size = New System.Drawing.Size(105, 17)
        Me.lblAUD_SAMPSamples.TabIndex = 81
        Me.lblAUD_SAMPSamples.Text = "# Samples Returned"
        '
        'frmMSG_RT
        '
        Me.frmMSG_RT.BackColor = System.Drawing.SystemColors.Control
        Me.frmMSG_RT.Controls.Add(Me.txtFailIndex)
        Me.frmMSG_RT.Controls.Add(Me.optMSG_RTSelectionBoth)
        Me.frmMSG_RT.Controls.Add(Me.optMSG_RTSelectionImmediate)
        Me.frmMSG_RT.Controls.Add(Me.optMSG_RTSelectionPowerUp)
        Me.frmMSG_RT.Controls.Add(Me.txtMSG_RTPortList)
        Me.frmMSG_RT.Controls.Add(Me.cmdMSG_RT)
        Me.frmMSG_RT.Controls.Add(Me.txtMSG_RTResult)
        Me.frmMSG_RT.Controls.Add(Me.lblMSG_RTFailIndex)
        Me.frmMSG_RT.Controls.Add(Me.lblMSG_RTPortList)
        Me.frmMSG_RT.Controls.Add(Me.lblMSG_RTResult)
        Me.frmMSG_RT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMSG_RT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMSG_RT.Location = New System.Drawing.Point(315, 0)
        Me.frmMSG_RT.Name = "frmMSG_RT"
        Me.frmMSG_RT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMSG_RT.Size = New System.Drawing.Size(137, 225)
        Me.frmMSG_RT.TabIndex = 64
        Me.frmMSG_RT.TabStop = False
        Me.frmMSG_RT.Text = "MSG_RT"
        '
        'txtFailIndex
        '
        Me.txtFailIndex.AcceptsReturn = True
        Me.txtFailIndex.BackColor = System.Drawing.SystemColors.Window
        Me.txtFailIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFailIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFailIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFailIndex.Location = New System.Drawing.Point(88, 200)
        Me.txtFailIndex.MaxLength = 0
        Me.txtFailIndex.Name = "txtFailIndex"
        Me.txtFailIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFailIndex.Size = New System.Drawing.Size(41, 20)
        Me.txtFailIndex.TabIndex = 73
        '
        'optMSG_RTSelectionBoth
        '
        Me.optMSG_RTSelectionBoth.BackColor = System.Drawing.SystemColors.Control
        Me.optMSG_RTSelectionBoth.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMSG_RTSelectionBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMSG_RTSelectionBoth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMSG_RTSelectionBoth.Location = New System.Drawing.Point(8, 48)
        Me.optMSG_RTSelectionBoth.Name = "optMSG_RTSelectionBoth"
        Me.optMSG_RTSelectionBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMSG_RTSelectionBoth.Size = New System.Drawing.Size(97, 17)
        Me.optMSG_RTSelectionBoth.TabIndex = 72
        Me.optMSG_RTSelectionBoth.TabStop = True
        Me.optMSG_RTSelectionBoth.Text = "Both"
        Me.optMSG_RTSelectionBoth.UseVisualStyleBackColor = False
        '
        'optMSG_RTSelectionImmediate
        '
        Me.optMSG_RTSelectionImmediate.BackColor = System.Drawing.SystemColors.Control
        Me.optMSG_RTSelectionImmediate.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMSG_RTSelectionImmediate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMSG_RTSelectionImmediate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMSG_RTSelectionImmediate.Location = New System.Drawing.Point(8, 32)
        Me.optMSG_RTSelectionImmediate.Name = "optMSG_RTSelectionImmediate"
        Me.optMSG_RTSelectionImmediate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMSG_RTSelectionImmediate.Size = New System.Drawing.Size(113, 17)
        Me.optMSG_RTSelectionImmediate.TabIndex = 71
        Me.optMSG_RTSelectionImmediate.TabStop = True
        Me.optMSG_RTSelectionImmediate.Text = "Immediate"
        Me.optMSG_RTSelectionImmediate.UseVisualStyleBackColor = False
        '
        'optMSG_RTSelectionPowerUp
        '
        Me.optMSG_RTSelectionPowerUp.BackColor = System.Drawing.SystemColors.Control
        Me.optMSG_RTSelectionPowerUp.Checked = True
        Me.optMSG_RTSelectionPowerUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMSG_RTSelectionPowerUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMSG_RTSelectionPowerUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMSG_RTSelectionPowerUp.Location = New System.Drawing.Point(8, 16)
        Me.optMSG_RTSelectionPowerUp.Name = "optMSG_RTSelectionPowerUp"
        Me.optMSG_RTSelectionPowerUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMSG_RTSelectionPowerUp.Size = New System.Drawing.Size(105, 17)
        Me.optMSG_RTSelectionPowerUp.TabIndex = 70
        Me.optMSG_RTSelectionPowerUp.TabStop = True
        Me.optMSG_RTSelectionPowerUp.Text = "Next Pwr Up"
        Me.optMSG_RTSelectionPowerUp.UseVisualStyleBackColor = False
        '
        'txtMSG_RTPortList
        '
        Me.txtMSG_RTPortList.AcceptsReturn = True
        Me.txtMSG_RTPortList.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_RTPortList.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_RTPortList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_RTPortList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_RTPortList.Location = New System.Drawing.Point(8, 128)
        Me.txtMSG_RTPortList.MaxLength = 0
        Me.txtMSG_RTPortList.Name = "txtMSG_RTPortList"
        Me.txtMSG_RTPortList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_RTPortList.Size = New System.Drawing.Size(121, 20)
        Me.txtMSG_RTPortList.TabIndex = 67
        '
        'cmdMSG_RT
        '
        Me.cmdMSG_RT.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMSG_RT.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMSG_RT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMSG_RT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMSG_RT.Location = New System.Drawing.Point(32, 152)
        Me.cmdMSG_RT.Name = "cmdMSG_RT"
        Me.cmdMSG_RT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMSG_RT.Size = New System.Drawing.Size(54, 21)
        Me.cmdMSG_RT.TabIndex = 66
        Me.cmdMSG_RT.Text = "Execute"
        Me.cmdMSG_RT.UseVisualStyleBackColor = False
        '
        'txtMSG_RTResult
        '
        Me.txtMSG_RTResult.AcceptsReturn = True
        Me.txtMSG_RTResult.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_RTResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_RTResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_RTResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_RTResult.Location = New System.Drawing.Point(88, 176)
        Me.txtMSG_RTResult.MaxLength = 0
        Me.txtMSG_RTResult.Name = "txtMSG_RTResult"
        Me.txtMSG_RTResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_RTResult.Size = New System.Drawing.Size(25, 20)
        Me.txtMSG_RTResult.TabIndex = 65
        '
        'lblMSG_RTFailIndex
        '
        Me.lblMSG_RTFailIndex.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_RTFailIndex.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_RTFailIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_RTFailIndex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_RTFailIndex.Location = New System.Drawing.Point(32, 200)
        Me.lblMSG_RTFailIndex.Name = "lblMSG_RTFailIndex"
        Me.lblMSG_RTFailIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_RTFailIndex.Size = New System.Drawing.Size(55, 17)
        Me.lblMSG_RTFailIndex.TabIndex = 74
        Me.lblMSG_RTFailIndex.Text = "Fail Index"
        Me.lblMSG_RTFailIndex.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMSG_RTPortList
        '
        Me.lblMSG_RTPortList.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_RTPortList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_RTPortList.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_RTPortList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_RTPortList.Location = New System.Drawing.Point(8, 72)
        Me.lblMSG_RTPortList.Name = "lblMSG_RTPortList"
        Me.lblMSG_RTPortList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_RTPortList.Size = New System.Drawing.Size(121, 57)
        Me.lblMSG_RTPortList.TabIndex = 69
        Me.lblMSG_RTPortList.Text = "Port List (ASCII)    MUST BE 16 Chars for EACH Port. Put in spaces for NULL"
        '
        'lblMSG_RTResult
        '
        Me.lblMSG_RTResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_RTResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_RTResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_RTResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_RTResult.Location = New System.Drawing.Point(48, 176)
        Me.lblMSG_RTResult.Name = "lblMSG_RTResult"
        Me.lblMSG_RTResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_RTResult.Size = New System.Drawing.Size(40, 17)
        Me.lblMSG_RTResult.TabIndex = 68
        Me.lblMSG_RTResult.Text = "Result"
        Me.lblMSG_RTResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmMSG_INJ
        '
        Me.frmMSG_INJ.BackColor = System.Drawing.SystemColors.Control
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJResponse)
        Me.frmMSG_INJ.Controls.Add(Me.cmdMSG_INJ)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJData)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJReplyPort)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJDestPort)
        Me.frmMSG_INJ.Controls.Add(Me.txtMSG_INJType)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJResponse)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJMesgData)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJReplyPort)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJDestPort)
        Me.frmMSG_INJ.Controls.Add(Me.lblMSG_INJType)
        Me.frmMSG_INJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMSG_INJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmMSG_INJ.Location = New System.Drawing.Point(315, 232)
        Me.frmMSG_INJ.Name = "frmMSG_INJ"
        Me.frmMSG_INJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMSG_INJ.Size = New System.Drawing.Size(265, 113)
        Me.frmMSG_INJ.TabIndex = 52
        Me.frmMSG_INJ.TabStop = False
        Me.frmMSG_INJ.Text = "MSG_INJ"
        '
        'txtMSG_INJResponse
        '
        Me.txtMSG_INJResponse.AcceptsReturn = True
        Me.txtMSG_INJResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJResponse.Location = New System.Drawing.Point(232, 48)
        Me.txtMSG_INJResponse.MaxLength = 0
        Me.txtMSG_INJResponse.Name = "txtMSG_INJResponse"
        Me.txtMSG_INJResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJResponse.Size = New System.Drawing.Size(25, 20)
        Me.txtMSG_INJResponse.TabIndex = 62
        '
        'cmdMSG_INJ
        '
        Me.cmdMSG_INJ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMSG_INJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMSG_INJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMSG_INJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMSG_INJ.Location = New System.Drawing.Point(200, 16)
        Me.cmdMSG_INJ.Name = "cmdMSG_INJ"
        Me.cmdMSG_INJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMSG_INJ.Size = New System.Drawing.Size(54, 21)
        Me.cmdMSG_INJ.TabIndex = 61
        Me.cmdMSG_INJ.Text = "Execute"
        Me.cmdMSG_INJ.UseVisualStyleBackColor = False
        '
        'txtMSG_INJData
        '
        Me.txtMSG_INJData.AcceptsReturn = True
        Me.txtMSG_INJData.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJData.Location = New System.Drawing.Point(112, 88)
        Me.txtMSG_INJData.MaxLength = 0
        Me.txtMSG_INJData.Name = "txtMSG_INJData"
        Me.txtMSG_INJData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJData.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJData.TabIndex = 59
        '
        'txtMSG_INJReplyPort
        '
        Me.txtMSG_INJReplyPort.AcceptsReturn = True
        Me.txtMSG_INJReplyPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJReplyPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJReplyPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJReplyPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJReplyPort.Location = New System.Drawing.Point(112, 64)
        Me.txtMSG_INJReplyPort.MaxLength = 0
        Me.txtMSG_INJReplyPort.Name = "txtMSG_INJReplyPort"
        Me.txtMSG_INJReplyPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJReplyPort.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJReplyPort.TabIndex = 57
        '
        'txtMSG_INJDestPort
        '
        Me.txtMSG_INJDestPort.AcceptsReturn = True
        Me.txtMSG_INJDestPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJDestPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJDestPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJDestPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJDestPort.Location = New System.Drawing.Point(112, 40)
        Me.txtMSG_INJDestPort.MaxLength = 0
        Me.txtMSG_INJDestPort.Name = "txtMSG_INJDestPort"
        Me.txtMSG_INJDestPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJDestPort.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJDestPort.TabIndex = 55
        '
        'txtMSG_INJType
        '
        Me.txtMSG_INJType.AcceptsReturn = True
        Me.txtMSG_INJType.BackColor = System.Drawing.SystemColors.Window
        Me.txtMSG_INJType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMSG_INJType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMSG_INJType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMSG_INJType.Location = New System.Drawing.Point(112, 16)
        Me.txtMSG_INJType.MaxLength = 8
        Me.txtMSG_INJType.Name = "txtMSG_INJType"
        Me.txtMSG_INJType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMSG_INJType.Size = New System.Drawing.Size(57, 20)
        Me.txtMSG_INJType.TabIndex = 53
        Me.txtMSG_INJType.Text = "00000000"
        '
        'lblMSG_INJResponse
        '
        Me.lblMSG_INJResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJResponse.Location = New System.Drawing.Point(160, 48)
        Me.lblMSG_INJResponse.Name = "lblMSG_INJResponse"
        Me.lblMSG_INJResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJResponse.Size = New System.Drawing.Size(65, 17)
        Me.lblMSG_INJResponse.TabIndex = 63
        Me.lblMSG_INJResponse.Text = "Status"
        Me.lblMSG_INJResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMSG_INJMesgData
        '
        Me.lblMSG_INJMesgData.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJMesgData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJMesgData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJMesgData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJMesgData.Location = New System.Drawing.Point(8, 88)
        Me.lblMSG_INJMesgData.Name = "lblMSG_INJMesgData"
        Me.lblMSG_INJMesgData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJMesgData.Size = New System.Drawing.Size(105, 17)
        Me.lblMSG_INJMesgData.TabIndex = 60
        Me.lblMSG_INJMesgData.Text = "Message Data (Hex)"
        '
        'lblMSG_INJReplyPort
        '
        Me.lblMSG_INJReplyPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJReplyPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJReplyPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJReplyPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJReplyPort.Location = New System.Drawing.Point(8, 64)
        Me.lblMSG_INJReplyPort.Name = "lblMSG_INJReplyPort"
        Me.lblMSG_INJReplyPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJReplyPort.Size = New System.Drawing.Size(92, 17)
        Me.lblMSG_INJReplyPort.TabIndex = 58
        Me.lblMSG_INJReplyPort.Text = "Reply Port (ASCII)"
        '
        'lblMSG_INJDestPort
        '
        Me.lblMSG_INJDestPort.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJDestPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJDestPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJDestPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJDestPort.Location = New System.Drawing.Point(8, 40)
        Me.lblMSG_INJDestPort.Name = "lblMSG_INJDestPort"
        Me.lblMSG_INJDestPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJDestPort.Size = New System.Drawing.Size(92, 17)
        Me.lblMSG_INJDestPort.TabIndex = 56
        Me.lblMSG_INJDestPort.Text = "Dest. Port (ASCII)"
        '
        'lblMSG_INJType
        '
        Me.lblMSG_INJType.BackColor = System.Drawing.SystemColors.Control
        Me.lblMSG_INJType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMSG_INJType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG_INJType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMSG_INJType.Location = New System.Drawing.Point(8, 16)
        Me.lblMSG_INJType.Name = "lblMSG_INJType"
        Me.lblMSG_INJType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMSG_INJType.Size = New System.Drawing.Size(83, 17)
        Me.lblMSG_INJType.TabIndex = 54
        Me.lblMSG_INJType.Text = "Message Type"
        '
        'frmGENERIC_DSP
        '
        Me.frmGENERIC_DSP.BackColor = System.Drawing.SystemColors.Control
        Me.frmGENERIC_DSP.Controls.Add(Me.txtGenericDSP)
        Me.frmGENERIC_DSP.Controls.Add(Me.cmdSaveDSPData)
        Me.frmGENERIC_DSP.Controls.Add(Me.cmdGENERIC_DSP)
        Me.frmGENERIC_DSP.Controls.Add(Me.txtGENERIC_DSPMessage)
        Me.frmGENERIC_DSP.Controls.Add(Me.optGENERIC_DSPNoReply)
        Me.frmGENERIC_DSP.Controls.Add(Me.optGENERIC_DSPReply)
        Me.frmGENERIC_DSP.Controls.Add(Me.txtGENERIC_DSPQueSelect)
        Me.frmGENERIC_DSP.Controls.Add(Me.lblGenericDSPResponse)
        Me.frmGENERIC_DSP.Controls.Add(Me.lblGENERIC_DSPMessage)
        Me.frmGENERIC_DSP.Controls.Add(Me.lblGENERIC_DSPQue)
        Me.frmGENERIC_DSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGENERIC_DSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGENERIC_DSP.Location = New System.Drawing.Point(451, 0)
        Me.frmGENERIC_DSP.Name = "frmGENERIC_DSP"
        Me.frmGENERIC_DSP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGENERIC_DSP.Size = New System.Drawing.Size(134, 225)
        Me.frmGENERIC_DSP.TabIndex = 44
        Me.frmGENERIC_DSP.TabStop = False
        Me.frmGENERIC_DSP.Text = "GENERIC_DSP"
        '
        'txtGenericDSP
        '
        Me.txtGenericDSP.Location = New System.Drawing.Point(8, 128)
        Me.txtGenericDSP.Name = "txtGenericDSP"
        Me.txtGenericDSP.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedHorizontal
        Me.txtGenericDSP.Size = New System.Drawing.Size(113, 37)
        Me.txtGenericDSP.TabIndex = 93
        Me.txtGenericDSP.Text = ""
        '
        'cmdSaveDSPData
        '
        Me.cmdSaveDSPData.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveDSPData.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveDSPData.Enabled = False
        Me.cmdSaveDSPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveDSPData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveDSPData.Location = New System.Drawing.Point(32, 168)
        Me.cmdSaveDSPData.Name = "cmdSaveDSPData"
        Me.cmdSaveDSPData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveDSPData.Size = New System.Drawing.Size(74, 21)
        Me.cmdSaveDSPData.TabIndex = 92
        Me.cmdSaveDSPData.Text = "Save to File "
        Me.cmdSaveDSPData.UseVisualStyleBackColor = False
        '
        'cmdGENERIC_DSP
        '
        Me.cmdGENERIC_DSP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGENERIC_DSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGENERIC_DSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGENERIC_DSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGENERIC_DSP.Location = New System.Drawing.Point(40, 200)
        Me.cmdGENERIC_DSP.Name = "cmdGENERIC_DSP"
        Me.cmdGENERIC_DSP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGENERIC_DSP.Size = New System.Drawing.Size(57, 21)
        Me.cmdGENERIC_DSP.TabIndex = 51
        Me.cmdGENERIC_DSP.Text = "Execute"
        Me.cmdGENERIC_DSP.UseVisualStyleBackColor = False
        '
        'txtGENERIC_DSPMessage
        '
        Me.txtGENERIC_DSPMessage.AcceptsReturn = True
        Me.txtGENERIC_DSPMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtGENERIC_DSPMessage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGENERIC_DSPMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGENERIC_DSPMessage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGENERIC_DSPMessage.Location = New System.Drawing.Point(60, 80)
        Me.txtGENERIC_DSPMessage.MaxLength = 0
        Me.txtGENERIC_DSPMessage.Name = "txtGENERIC_DSPMessage"
        Me.txtGENERIC_DSPMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGENERIC_DSPMessage.Size = New System.Drawing.Size(57, 20)
        Me.txtGENERIC_DSPMessage.TabIndex = 49
        '
        'optGENERIC_DSPNoReply
        '
        Me.optGENERIC_DSPNoReply.BackColor = System.Drawing.SystemColors.Control
        Me.optGENERIC_DSPNoReply.Checked = True
        Me.optGENERIC_DSPNoReply.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGENERIC_DSPNoReply.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGENERIC_DSPNoReply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGENERIC_DSPNoReply.Location = New System.Drawing.Point(8, 56)
        Me.optGENERIC_DSPNoReply.Name = "optGENERIC_DSPNoReply"
        Me.optGENERIC_DSPNoReply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGENERIC_DSPNoReply.Size = New System.Drawing.Size(89, 17)
        Me.optGENERIC_DSPNoReply.TabIndex = 48
        Me.optGENERIC_DSPNoReply.TabStop = True
        Me.optGENERIC_DSPNoReply.Text = "No Reply"
        Me.optGENERIC_DSPNoReply.UseVisualStyleBackColor = False
        '
        'optGENERIC_DSPReply
        '
        Me.optGENERIC_DSPReply.BackColor = System.Drawing.SystemColors.Control
        Me.optGENERIC_DSPReply.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGENERIC_DSPReply.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGENERIC_DSPReply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGENERIC_DSPReply.Location = New System.Drawing.Point(8, 40)
        Me.optGENERIC_DSPReply.Name = "optGENERIC_DSPReply"
        Me.optGENERIC_DSPReply.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGENERIC_DSPReply.Size = New System.Drawing.Size(89, 17)
        Me.optGENERIC_DSPReply.TabIndex = 47
        Me.optGENERIC_DSPReply.TabStop = True
        Me.optGENERIC_DSPReply.Text = "Expect Reply"
        Me.optGENERIC_DSPReply.UseVisualStyleBackColor = False
        '
        'txtGENERIC_DSPQueSelect
        '
        Me.txtGENERIC_DSPQueSelect.AcceptsReturn = True
        Me.txtGENERIC_DSPQueSelect.BackColor = System.Drawing.SystemColors.Window
        Me.txtGENERIC_DSPQueSelect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGENERIC_DSPQueSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGENERIC_DSPQueSelect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGENERIC_DSPQueSelect.Location = New System.Drawing.Point(67, 16)
        Me.txtGENERIC_DSPQueSelect.MaxLength = 2
        Me.txtGENERIC_DSPQueSelect.Name = "txtGENERIC_DSPQueSelect"
        Me.txtGENERIC_DSPQueSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGENERIC_DSPQueSelect.Size = New System.Drawing.Size(25, 20)
        Me.txtGENERIC_DSPQueSelect.TabIndex = 45
        Me.txtGENERIC_DSPQueSelect.Text = "00"
        Me.txtGENERIC_DSPQueSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGenericDSPResponse
        '
        Me.lblGenericDSPResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblGenericDSPResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGenericDSPResponse.Enabled = False
        Me.lblGenericDSPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenericDSPResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGenericDSPResponse.Location = New System.Drawing.Point(16, 112)
        Me.lblGenericDSPResponse.Name = "lblGenericDSPResponse"
        Me.lblGenericDSPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenericDSPResponse.Size = New System.Drawing.Size(73, 17)
        Me.lblGenericDSPResponse.TabIndex = 91
        Me.lblGenericDSPResponse.Text = "Response:"
        '
        'lblGENERIC_DSPMessage
        '
        Me.lblGENERIC_DSPMessage.BackColor = System.Drawing.SystemColors.Control
        Me.lblGENERIC_DSPMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGENERIC_DSPMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGENERIC_DSPMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGENERIC_DSPMessage.Location = New System.Drawing.Point(8, 80)
        Me.lblGENERIC_DSPMessage.Name = "lblGENERIC_DSPMessage"
        Me.lblGENERIC_DSPMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGENERIC_DSPMessage.Size = New System.Drawing.Size(54, 17)
        Me.lblGENERIC_DSPMessage.TabIndex = 50
        Me.lblGENERIC_DSPMessage.Text = "Message:"
        Me.lblGENERIC_DSPMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGENERIC_DSPQue
        '
        Me.lblGENERIC_DSPQue.BackColor = System.Drawing.SystemColors.Control
        Me.lblGENERIC_DSPQue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGENERIC_DSPQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGENERIC_DSPQue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGENERIC_DSPQue.Location = New System.Drawing.Point(8, 16)
        Me.lblGENERIC_DSPQue.Name = "lblGENERIC_DSPQue"
        Me.lblGENERIC_DSPQue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGENERIC_DSPQue.Size = New System.Drawing.Size(62, 17)
        Me.lblGENERIC_DSPQue.TabIndex = 46
        Me.lblGENERIC_DSPQue.Text = "Que Select:"
        Me.lblGENERIC_DSPQue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmRDWR_HARM
        '
        Me.frmRDWR_HARM.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMReadData)
        Me.frmRDWR_HARM.Controls.Add(Me.cmdRDWR_HARM)
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMData)
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMFieldLSB)
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMFieldMSB)
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMRegLength)
        Me.frmRDWR_HARM.Controls.Add(Me.txtRDWR_HARMRegAdd)
        Me.frmRDWR_HARM.Controls.Add(Me.frmRDWR_HARMMode)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMReturnData)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMData)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMFieldLSB)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMFieldMSB)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMRegLength)
        Me.frmRDWR_HARM.Controls.Add(Me.lblRDWR_HARMRegAdd)
        Me.frmRDWR_HARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_HARM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_HARM.Location = New System.Drawing.Point(160, 0)
        Me.frmRDWR_HARM.Name = "frmRDWR_HARM"
        Me.frmRDWR_HARM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_HARM.Size = New System.Drawing.Size(153, 289)
        Me.frmRDWR_HARM.TabIndex = 26
        Me.frmRDWR_HARM.TabStop = False
        Me.frmRDWR_HARM.Text = "RDWR_HARM"
        '
        'txtRDWR_HARMReadData
        '
        Me.txtRDWR_HARMReadData.AcceptsReturn = True
        Me.txtRDWR_HARMReadData.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMReadData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMReadData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMReadData.Location = New System.Drawing.Point(16, 264)
        Me.txtRDWR_HARMReadData.MaxLength = 58
        Me.txtRDWR_HARMReadData.Name = "txtRDWR_HARMReadData"
        Me.txtRDWR_HARMReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMReadData.Size = New System.Drawing.Size(121, 20)
        Me.txtRDWR_HARMReadData.TabIndex = 42
        '
        'cmdRDWR_HARM
        '
        Me.cmdRDWR_HARM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRDWR_HARM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRDWR_HARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRDWR_HARM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRDWR_HARM.Location = New System.Drawing.Point(40, 224)
        Me.cmdRDWR_HARM.Name = "cmdRDWR_HARM"
        Me.cmdRDWR_HARM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRDWR_HARM.Size = New System.Drawing.Size(57, 21)
        Me.cmdRDWR_HARM.TabIndex = 41
        Me.cmdRDWR_HARM.Text = "Execute"
        Me.cmdRDWR_HARM.UseVisualStyleBackColor = False
        '
        'txtRDWR_HARMData
        '
        Me.txtRDWR_HARMData.AcceptsReturn = True
        Me.txtRDWR_HARMData.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMData.Location = New System.Drawing.Point(16, 200)
        Me.txtRDWR_HARMData.MaxLength = 58
        Me.txtRDWR_HARMData.Name = "txtRDWR_HARMData"
        Me.txtRDWR_HARMData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMData.Size = New System.Drawing.Size(121, 20)
        Me.txtRDWR_HARMData.TabIndex = 39
        '
        'txtRDWR_HARMFieldLSB
        '
        Me.txtRDWR_HARMFieldLSB.AcceptsReturn = True
        Me.txtRDWR_HARMFieldLSB.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMFieldLSB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMFieldLSB.Enabled = False
        Me.txtRDWR_HARMFieldLSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMFieldLSB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMFieldLSB.Location = New System.Drawing.Point(96, 144)
        Me.txtRDWR_HARMFieldLSB.MaxLength = 2
        Me.txtRDWR_HARMFieldLSB.Name = "txtRDWR_HARMFieldLSB"
        Me.txtRDWR_HARMFieldLSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMFieldLSB.Size = New System.Drawing.Size(25, 20)
        Me.txtRDWR_HARMFieldLSB.TabIndex = 37
        Me.txtRDWR_HARMFieldLSB.Text = "00"
        Me.txtRDWR_HARMFieldLSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRDWR_HARMFieldMSB
        '
        Me.txtRDWR_HARMFieldMSB.AcceptsReturn = True
        Me.txtRDWR_HARMFieldMSB.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMFieldMSB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMFieldMSB.Enabled = False
        Me.txtRDWR_HARMFieldMSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMFieldMSB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMFieldMSB.Location = New System.Drawing.Point(96, 107)
        Me.txtRDWR_HARMFieldMSB.MaxLength = 2
        Me.txtRDWR_HARMFieldMSB.Name = "txtRDWR_HARMFieldMSB"
        Me.txtRDWR_HARMFieldMSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMFieldMSB.Size = New System.Drawing.Size(25, 20)
        Me.txtRDWR_HARMFieldMSB.TabIndex = 35
        Me.txtRDWR_HARMFieldMSB.Text = "00"
        Me.txtRDWR_HARMFieldMSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRDWR_HARMRegLength
        '
        Me.txtRDWR_HARMRegLength.AcceptsReturn = True
        Me.txtRDWR_HARMRegLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMRegLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMRegLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMRegLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMRegLength.Location = New System.Drawing.Point(24, 157)
        Me.txtRDWR_HARMRegLength.MaxLength = 2
        Me.txtRDWR_HARMRegLength.Name = "txtRDWR_HARMRegLength"
        Me.txtRDWR_HARMRegLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMRegLength.Size = New System.Drawing.Size(25, 20)
        Me.txtRDWR_HARMRegLength.TabIndex = 33
        Me.txtRDWR_HARMRegLength.Text = "0"
        Me.txtRDWR_HARMRegLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRDWR_HARMRegAdd
        '
        Me.txtRDWR_HARMRegAdd.AcceptsReturn = True
        Me.txtRDWR_HARMRegAdd.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_HARMRegAdd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_HARMRegAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_HARMRegAdd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_HARMRegAdd.Location = New System.Drawing.Point(16, 104)
        Me.txtRDWR_HARMRegAdd.MaxLength = 4
        Me.txtRDWR_HARMRegAdd.Name = "txtRDWR_HARMRegAdd"
        Me.txtRDWR_HARMRegAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_HARMRegAdd.Size = New System.Drawing.Size(41, 20)
        Me.txtRDWR_HARMRegAdd.TabIndex = 31
        Me.txtRDWR_HARMRegAdd.Text = "0000"
        Me.txtRDWR_HARMRegAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmRDWR_HARMMode
        '
        Me.frmRDWR_HARMMode.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_HARMMode.Controls.Add(Me.optRDWR_HARMModeRead)
        Me.frmRDWR_HARMMode.Controls.Add(Me.optRDWR_HARMModeWrite)
        Me.frmRDWR_HARMMode.Controls.Add(Me.optRDWR_HARMModeModify)
        Me.frmRDWR_HARMMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_HARMMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_HARMMode.Location = New System.Drawing.Point(8, 16)
        Me.frmRDWR_HARMMode.Name = "frmRDWR_HARMMode"
        Me.frmRDWR_HARMMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_HARMMode.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_HARMMode.TabIndex = 27
        Me.frmRDWR_HARMMode.TabStop = False
        Me.frmRDWR_HARMMode.Text = "Mode"
        '
        'optRDWR_HARMModeRead
        '
        Me.optRDWR_HARMModeRead.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_HARMModeRead.Checked = True
        Me.optRDWR_HARMModeRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_HARMModeRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_HARMModeRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_HARMModeRead.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_HARMModeRead.Name = "optRDWR_HARMModeRead"
        Me.optRDWR_HARMModeRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_HARMModeRead.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_HARMModeRead.TabIndex = 30
        Me.optRDWR_HARMModeRead.TabStop = True
        Me.optRDWR_HARMModeRead.Text = "Read"
        Me.optRDWR_HARMModeRead.UseVisualStyleBackColor = False
        '
        'optRDWR_HARMModeWrite
        '
        Me.optRDWR_HARMModeWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_HARMModeWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_HARMModeWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_HARMModeWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_HARMModeWrite.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_HARMModeWrite.Name = "optRDWR_HARMModeWrite"
        Me.optRDWR_HARMModeWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_HARMModeWrite.Size = New System.Drawing.Size(49, 17)
        Me.optRDWR_HARMModeWrite.TabIndex = 29
        Me.optRDWR_HARMModeWrite.TabStop = True
        Me.optRDWR_HARMModeWrite.Text = "Write"
        Me.optRDWR_HARMModeWrite.UseVisualStyleBackColor = False
        '
        'optRDWR_HARMModeModify
        '
        Me.optRDWR_HARMModeModify.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_HARMModeModify.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_HARMModeModify.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_HARMModeModify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_HARMModeModify.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_HARMModeModify.Name = "optRDWR_HARMModeModify"
        Me.optRDWR_HARMModeModify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_HARMModeModify.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_HARMModeModify.TabIndex = 28
        Me.optRDWR_HARMModeModify.TabStop = True
        Me.optRDWR_HARMModeModify.Text = "Modify"
        Me.optRDWR_HARMModeModify.UseVisualStyleBackColor = False
        '
        'lblRDWR_HARMReturnData
        '
        Me.lblRDWR_HARMReturnData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMReturnData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMReturnData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMReturnData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMReturnData.Location = New System.Drawing.Point(16, 248)
        Me.lblRDWR_HARMReturnData.Name = "lblRDWR_HARMReturnData"
        Me.lblRDWR_HARMReturnData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMReturnData.Size = New System.Drawing.Size(89, 17)
        Me.lblRDWR_HARMReturnData.TabIndex = 43
        Me.lblRDWR_HARMReturnData.Text = "Read Data (Hex)"
        '
        'lblRDWR_HARMData
        '
        Me.lblRDWR_HARMData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMData.Location = New System.Drawing.Point(16, 184)
        Me.lblRDWR_HARMData.Name = "lblRDWR_HARMData"
        Me.lblRDWR_HARMData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMData.Size = New System.Drawing.Size(57, 17)
        Me.lblRDWR_HARMData.TabIndex = 40
        Me.lblRDWR_HARMData.Text = "Data (Hex)"
        '
        'lblRDWR_HARMFieldLSB
        '
        Me.lblRDWR_HARMFieldLSB.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMFieldLSB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMFieldLSB.Enabled = False
        Me.lblRDWR_HARMFieldLSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMFieldLSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMFieldLSB.Location = New System.Drawing.Point(88, 128)
        Me.lblRDWR_HARMFieldLSB.Name = "lblRDWR_HARMFieldLSB"
        Me.lblRDWR_HARMFieldLSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMFieldLSB.Size = New System.Drawing.Size(56, 17)
        Me.lblRDWR_HARMFieldLSB.TabIndex = 38
        Me.lblRDWR_HARMFieldLSB.Text = "Field LSB"
        '
        'lblRDWR_HARMFieldMSB
        '
        Me.lblRDWR_HARMFieldMSB.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMFieldMSB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMFieldMSB.Enabled = False
        Me.lblRDWR_HARMFieldMSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMFieldMSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMFieldMSB.Location = New System.Drawing.Point(88, 91)
        Me.lblRDWR_HARMFieldMSB.Name = "lblRDWR_HARMFieldMSB"
        Me.lblRDWR_HARMFieldMSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMFieldMSB.Size = New System.Drawing.Size(56, 17)
        Me.lblRDWR_HARMFieldMSB.TabIndex = 36
        Me.lblRDWR_HARMFieldMSB.Text = "Field MSB"
        '
        'lblRDWR_HARMRegLength
        '
        Me.lblRDWR_HARMRegLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMRegLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMRegLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMRegLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMRegLength.Location = New System.Drawing.Point(16, 128)
        Me.lblRDWR_HARMRegLength.Name = "lblRDWR_HARMRegLength"
        Me.lblRDWR_HARMRegLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMRegLength.Size = New System.Drawing.Size(65, 33)
        Me.lblRDWR_HARMRegLength.TabIndex = 34
        Me.lblRDWR_HARMRegLength.Text = "Reg. Length   (Dec)"
        '
        'lblRDWR_HARMRegAdd
        '
        Me.lblRDWR_HARMRegAdd.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_HARMRegAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_HARMRegAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_HARMRegAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_HARMRegAdd.Location = New System.Drawing.Point(16, 88)
        Me.lblRDWR_HARMRegAdd.Name = "lblRDWR_HARMRegAdd"
        Me.lblRDWR_HARMRegAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_HARMRegAdd.Size = New System.Drawing.Size(71, 17)
        Me.lblRDWR_HARMRegAdd.TabIndex = 32
        Me.lblRDWR_HARMRegAdd.Text = "Reg. Address"
        '
        'frmRDWR_UART
        '
        Me.frmRDWR_UART.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UART.Controls.Add(Me.txtRDWR_UARTDataOut)
        Me.frmRDWR_UART.Controls.Add(Me.cmdRDWR_UART)
        Me.frmRDWR_UART.Controls.Add(Me.txtRDWR_UARTData)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTDataBits)
        Me.frmRDWR_UART.Controls.Add(Me.ComboRDWR_UARTBaud)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTStopBits)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTParity)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTPort)
        Me.frmRDWR_UART.Controls.Add(Me.frmRDWR_UARTAction)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTReadData)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTData)
        Me.frmRDWR_UART.Controls.Add(Me.lblRDWR_UARTBaud)
        Me.frmRDWR_UART.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UART.Location = New System.Drawing.Point(0, 0)
        Me.frmRDWR_UART.Name = "frmRDWR_UART"
        Me.frmRDWR_UART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UART.Size = New System.Drawing.Size(161, 289)
        Me.frmRDWR_UART.TabIndex = 0
        Me.frmRDWR_UART.TabStop = False
        Me.frmRDWR_UART.Text = "RDWR_UART"
        '
        'txtRDWR_UARTDataOut
        '
        Me.txtRDWR_UARTDataOut.AcceptsReturn = True
        Me.txtRDWR_UARTDataOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_UARTDataOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_UARTDataOut.Enabled = False
        Me.txtRDWR_UARTDataOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_UARTDataOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_UARTDataOut.Location = New System.Drawing.Point(104, 264)
        Me.txtRDWR_UARTDataOut.MaxLength = 0
        Me.txtRDWR_UARTDataOut.Name = "txtRDWR_UARTDataOut"
        Me.txtRDWR_UARTDataOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_UARTDataOut.Size = New System.Drawing.Size(33, 20)
        Me.txtRDWR_UARTDataOut.TabIndex = 24
        Me.txtRDWR_UARTDataOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdRDWR_UART
        '
        Me.cmdRDWR_UART.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRDWR_UART.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRDWR_UART.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRDWR_UART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRDWR_UART.Location = New System.Drawing.Point(16, 264)
        Me.cmdRDWR_UART.Name = "cmdRDWR_UART"
        Me.cmdRDWR_UART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRDWR_UART.Size = New System.Drawing.Size(41, 21)
        Me.cmdRDWR_UART.TabIndex = 23
        Me.cmdRDWR_UART.Text = "Set "
        Me.cmdRDWR_UART.UseVisualStyleBackColor = False
        '
        'txtRDWR_UARTData
        '
        Me.txtRDWR_UARTData.AcceptsReturn = True
        Me.txtRDWR_UARTData.BackColor = System.Drawing.SystemColors.Window
        Me.txtRDWR_UARTData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRDWR_UARTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWR_UARTData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRDWR_UARTData.Location = New System.Drawing.Point(104, 216)
        Me.txtRDWR_UARTData.MaxLength = 2
        Me.txtRDWR_UARTData.Name = "txtRDWR_UARTData"
        Me.txtRDWR_UARTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRDWR_UARTData.Size = New System.Drawing.Size(25, 20)
        Me.txtRDWR_UARTData.TabIndex = 21
        Me.txtRDWR_UARTData.Text = "00"
        Me.txtRDWR_UARTData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmRDWR_UARTDataBits
        '
        Me.frmRDWR_UARTDataBits.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTDataBits.Controls.Add(Me.optRDWR_UARTDataBits8)
        Me.frmRDWR_UARTDataBits.Controls.Add(Me.optRDWR_UARTDataBits7)
        Me.frmRDWR_UARTDataBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTDataBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTDataBits.Location = New System.Drawing.Point(8, 200)
        Me.frmRDWR_UARTDataBits.Name = "frmRDWR_UARTDataBits"
        Me.frmRDWR_UARTDataBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTDataBits.Size = New System.Drawing.Size(65, 51)
        Me.frmRDWR_UARTDataBits.TabIndex = 18
        Me.frmRDWR_UARTDataBits.TabStop = False
        Me.frmRDWR_UARTDataBits.Text = "Data Bits"
        '
        'optRDWR_UARTDataBits8
        '
        Me.optRDWR_UARTDataBits8.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTDataBits8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTDataBits8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTDataBits8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTDataBits8.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTDataBits8.Name = "optRDWR_UARTDataBits8"
        Me.optRDWR_UARTDataBits8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTDataBits8.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTDataBits8.TabIndex = 20
        Me.optRDWR_UARTDataBits8.TabStop = True
        Me.optRDWR_UARTDataBits8.Text = "8 Bits"
        Me.optRDWR_UARTDataBits8.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTDataBits7
        '
        Me.optRDWR_UARTDataBits7.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTDataBits7.Checked = True
        Me.optRDWR_UARTDataBits7.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTDataBits7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTDataBits7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTDataBits7.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTDataBits7.Name = "optRDWR_UARTDataBits7"
        Me.optRDWR_UARTDataBits7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTDataBits7.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTDataBits7.TabIndex = 19
        Me.optRDWR_UARTDataBits7.TabStop = True
        Me.optRDWR_UARTDataBits7.Text = "7 Bits"
        Me.optRDWR_UARTDataBits7.UseVisualStyleBackColor = False
        '
        'ComboRDWR_UARTBaud
        '
        Me.ComboRDWR_UARTBaud.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRDWR_UARTBaud.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRDWR_UARTBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRDWR_UARTBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRDWR_UARTBaud.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRDWR_UARTBaud.Items.AddRange(New Object() {"Auto Detect", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "57600", "115200", "230400", "460800", "812500"})
        Me.ComboRDWR_UARTBaud.Location = New System.Drawing.Point(8, 176)
        Me.ComboRDWR_UARTBaud.Name = "ComboRDWR_UARTBaud"
        Me.ComboRDWR_UARTBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRDWR_UARTBaud.Size = New System.Drawing.Size(145, 21)
        Me.ComboRDWR_UARTBaud.TabIndex = 16
        '
        'frmRDWR_UARTStopBits
        '
        Me.frmRDWR_UARTStopBits.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTStopBits.Controls.Add(Me.optRDWR_UARTStopBits2)
        Me.frmRDWR_UARTStopBits.Controls.Add(Me.optRDWR_UARTStopBits1)
        Me.frmRDWR_UARTStopBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTStopBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTStopBits.Location = New System.Drawing.Point(80, 88)
        Me.frmRDWR_UARTStopBits.Name = "frmRDWR_UARTStopBits"
        Me.frmRDWR_UARTStopBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTStopBits.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTStopBits.TabIndex = 13
        Me.frmRDWR_UARTStopBits.TabStop = False
        Me.frmRDWR_UARTStopBits.Text = "Stop Bits"
        '
        'optRDWR_UARTStopBits2
        '
        Me.optRDWR_UARTStopBits2.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTStopBits2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTStopBits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTStopBits2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTStopBits2.Location = New System.Drawing.Point(8, 40)
        Me.optRDWR_UARTStopBits2.Name = "optRDWR_UARTStopBits2"
        Me.optRDWR_UARTStopBits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTStopBits2.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTStopBits2.TabIndex = 15
        Me.optRDWR_UARTStopBits2.TabStop = True
        Me.optRDWR_UARTStopBits2.Text = "2 Bits"
        Me.optRDWR_UARTStopBits2.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTStopBits1
        '
        Me.optRDWR_UARTStopBits1.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTStopBits1.Checked = True
        Me.optRDWR_UARTStopBits1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTStopBits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTStopBits1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTStopBits1.Location = New System.Drawing.Point(8, 24)
        Me.optRDWR_UARTStopBits1.Name = "optRDWR_UARTStopBits1"
        Me.optRDWR_UARTStopBits1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTStopBits1.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTStopBits1.TabIndex = 14
        Me.optRDWR_UARTStopBits1.TabStop = True
        Me.optRDWR_UARTStopBits1.Text = "1 Bit"
        Me.optRDWR_UARTStopBits1.UseVisualStyleBackColor = False
        '
        'frmRDWR_UARTParity
        '
        Me.frmRDWR_UARTParity.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityOff)
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityOdd)
        Me.frmRDWR_UARTParity.Controls.Add(Me.optRDWR_UARTParityEven)
        Me.frmRDWR_UARTParity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTParity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTParity.Location = New System.Drawing.Point(8, 88)
        Me.frmRDWR_UARTParity.Name = "frmRDWR_UARTParity"
        Me.frmRDWR_UARTParity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTParity.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTParity.TabIndex = 9
        Me.frmRDWR_UARTParity.TabStop = False
        Me.frmRDWR_UARTParity.Text = "Parity"
        '
        'optRDWR_UARTParityOff
        '
        Me.optRDWR_UARTParityOff.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityOff.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTParityOff.Name = "optRDWR_UARTParityOff"
        Me.optRDWR_UARTParityOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityOff.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityOff.TabIndex = 12
        Me.optRDWR_UARTParityOff.TabStop = True
        Me.optRDWR_UARTParityOff.Text = "Off"
        Me.optRDWR_UARTParityOff.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTParityOdd
        '
        Me.optRDWR_UARTParityOdd.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityOdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityOdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityOdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityOdd.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTParityOdd.Name = "optRDWR_UARTParityOdd"
        Me.optRDWR_UARTParityOdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityOdd.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityOdd.TabIndex = 11
        Me.optRDWR_UARTParityOdd.TabStop = True
        Me.optRDWR_UARTParityOdd.Text = "Odd"
        Me.optRDWR_UARTParityOdd.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTParityEven
        '
        Me.optRDWR_UARTParityEven.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTParityEven.Checked = True
        Me.optRDWR_UARTParityEven.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTParityEven.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTParityEven.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTParityEven.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTParityEven.Name = "optRDWR_UARTParityEven"
        Me.optRDWR_UARTParityEven.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTParityEven.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTParityEven.TabIndex = 10
        Me.optRDWR_UARTParityEven.TabStop = True
        Me.optRDWR_UARTParityEven.Text = "Even"
        Me.optRDWR_UARTParityEven.UseVisualStyleBackColor = False
        '
        'frmRDWR_UARTPort
        '
        Me.frmRDWR_UARTPort.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART3)
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART2)
        Me.frmRDWR_UARTPort.Controls.Add(Me.optRDWR_UARTPortUART1)
        Me.frmRDWR_UARTPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTPort.Location = New System.Drawing.Point(80, 16)
        Me.frmRDWR_UARTPort.Name = "frmRDWR_UARTPort"
        Me.frmRDWR_UARTPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTPort.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTPort.TabIndex = 5
        Me.frmRDWR_UARTPort.TabStop = False
        Me.frmRDWR_UARTPort.Text = "Port"
        '
        'optRDWR_UARTPortUART3
        '
        Me.optRDWR_UARTPortUART3.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART3.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTPortUART3.Name = "optRDWR_UARTPortUART3"
        Me.optRDWR_UARTPortUART3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART3.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART3.TabIndex = 8
        Me.optRDWR_UARTPortUART3.TabStop = True
        Me.optRDWR_UARTPortUART3.Text = "UART3"
        Me.optRDWR_UARTPortUART3.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTPortUART2
        '
        Me.optRDWR_UARTPortUART2.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART2.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTPortUART2.Name = "optRDWR_UARTPortUART2"
        Me.optRDWR_UARTPortUART2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART2.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART2.TabIndex = 7
        Me.optRDWR_UARTPortUART2.TabStop = True
        Me.optRDWR_UARTPortUART2.Text = "UART2"
        Me.optRDWR_UARTPortUART2.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTPortUART1
        '
        Me.optRDWR_UARTPortUART1.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTPortUART1.Checked = True
        Me.optRDWR_UARTPortUART1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTPortUART1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTPortUART1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTPortUART1.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTPortUART1.Name = "optRDWR_UARTPortUART1"
        Me.optRDWR_UARTPortUART1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTPortUART1.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTPortUART1.TabIndex = 6
        Me.optRDWR_UARTPortUART1.TabStop = True
        Me.optRDWR_UARTPortUART1.Text = "UART1"
        Me.optRDWR_UARTPortUART1.UseVisualStyleBackColor = False
        '
        'frmRDWR_UARTAction
        '
        Me.frmRDWR_UARTAction.BackColor = System.Drawing.SystemColors.Control
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionConfigure)
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionWrite)
        Me.frmRDWR_UARTAction.Controls.Add(Me.optRDWR_UARTActionRead)
        Me.frmRDWR_UARTAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRDWR_UARTAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRDWR_UARTAction.Location = New System.Drawing.Point(8, 16)
        Me.frmRDWR_UARTAction.Name = "frmRDWR_UARTAction"
        Me.frmRDWR_UARTAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRDWR_UARTAction.Size = New System.Drawing.Size(73, 67)
        Me.frmRDWR_UARTAction.TabIndex = 1
        Me.frmRDWR_UARTAction.TabStop = False
        Me.frmRDWR_UARTAction.Text = "Action"
        '
        'optRDWR_UARTActionConfigure
        '
        Me.optRDWR_UARTActionConfigure.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionConfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionConfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionConfigure.Location = New System.Drawing.Point(8, 48)
        Me.optRDWR_UARTActionConfigure.Name = "optRDWR_UARTActionConfigure"
        Me.optRDWR_UARTActionConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionConfigure.Size = New System.Drawing.Size(57, 17)
        Me.optRDWR_UARTActionConfigure.TabIndex = 4
        Me.optRDWR_UARTActionConfigure.TabStop = True
        Me.optRDWR_UARTActionConfigure.Text = "Config"
        Me.optRDWR_UARTActionConfigure.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTActionWrite
        '
        Me.optRDWR_UARTActionWrite.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionWrite.Location = New System.Drawing.Point(8, 32)
        Me.optRDWR_UARTActionWrite.Name = "optRDWR_UARTActionWrite"
        Me.optRDWR_UARTActionWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionWrite.Size = New System.Drawing.Size(49, 17)
        Me.optRDWR_UARTActionWrite.TabIndex = 3
        Me.optRDWR_UARTActionWrite.TabStop = True
        Me.optRDWR_UARTActionWrite.Text = "Write"
        Me.optRDWR_UARTActionWrite.UseVisualStyleBackColor = False
        '
        'optRDWR_UARTActionRead
        '
        Me.optRDWR_UARTActionRead.BackColor = System.Drawing.SystemColors.Control
        Me.optRDWR_UARTActionRead.Checked = True
        Me.optRDWR_UARTActionRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRDWR_UARTActionRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRDWR_UARTActionRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRDWR_UARTActionRead.Location = New System.Drawing.Point(8, 16)
        Me.optRDWR_UARTActionRead.Name = "optRDWR_UARTActionRead"
        Me.optRDWR_UARTActionRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRDWR_UARTActionRead.Size = New System.Drawing.Size(52, 17)
        Me.optRDWR_UARTActionRead.TabIndex = 2
        Me.optRDWR_UARTActionRead.TabStop = True
        Me.optRDWR_UARTActionRead.Text = "Read"
        Me.optRDWR_UARTActionRead.UseVisualStyleBackColor = False
        '
        'lblRDWR_UARTReadData
        '
        Me.lblRDWR_UARTReadData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTReadData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTReadData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTReadData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTReadData.Location = New System.Drawing.Point(96, 248)
        Me.lblRDWR_UARTReadData.Name = "lblRDWR_UARTReadData"
        Me.lblRDWR_UARTReadData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTReadData.Size = New System.Drawing.Size(60, 17)
        Me.lblRDWR_UARTReadData.TabIndex = 25
        Me.lblRDWR_UARTReadData.Text = "Read Data"
        '
        'lblRDWR_UARTData
        '
        Me.lblRDWR_UARTData.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTData.Location = New System.Drawing.Point(104, 200)
        Me.lblRDWR_UARTData.Name = "lblRDWR_UARTData"
        Me.lblRDWR_UARTData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTData.Size = New System.Drawing.Size(33, 17)
        Me.lblRDWR_UARTData.TabIndex = 22
        Me.lblRDWR_UARTData.Text = "Data"
        '
        'lblRDWR_UARTBaud
        '
        Me.lblRDWR_UARTBaud.BackColor = System.Drawing.SystemColors.Control
        Me.lblRDWR_UARTBaud.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRDWR_UARTBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDWR_UARTBaud.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRDWR_UARTBaud.Location = New System.Drawing.Point(8, 160)
        Me.lblRDWR_UARTBaud.Name = "lblRDWR_UARTBaud"
        Me.lblRDWR_UARTBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRDWR_UARTBaud.Size = New System.Drawing.Size(73, 17)
        Me.lblRDWR_UARTBaud.TabIndex = 17
        Me.lblRDWR_UARTBaud.Text = "Baud:"
        '
        'frmWLAN
        '
        Me.frmWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.frmWLAN.Controls.Add(Me.txtWLANPollData)
        Me.frmWLAN.Controls.Add(Me.lblWLANPollData)
        Me.frmWLAN.Controls.Add(Me.chkWLAN)
        Me.frmWLAN.Controls.Add(Me.ComboWLAN)
        Me.frmWLAN.Controls.Add(Me.cmdWLANExecute)
        Me.frmWLAN.Controls.Add(Me.txtWLANOut)
        Me.frmWLAN.Controls.Add(Me.txtWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANIn)
        Me.frmWLAN.Controls.Add(Me.lblWLANOut)
        Me.frmWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmWLAN.Location = New System.Drawing.Point(592, 8)
        Me.frmWLAN.Name = "frmWLAN"
        Me.frmWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmWLAN.Size = New System.Drawing.Size(281, 193)
        Me.frmWLAN.TabIndex = 120
        Me.frmWLAN.TabStop = False
        Me.frmWLAN.Text = "WLAN"
        '
        'txtWLANPollData
        '
        Me.txtWLANPollData.AcceptsReturn = True
        Me.txtWLANPollData.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANPollData.Location = New System.Drawing.Point(104, 149)
        Me.txtWLANPollData.MaxLength = 0
        Me.txtWLANPollData.Multiline = True
        Me.txtWLANPollData.Name = "txtWLANPollData"
        Me.txtWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANPollData.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANPollData.TabIndex = 110
        Me.txtWLANPollData.WordWrap = False
        '
        'lblWLANPollData
        '
        Me.lblWLANPollData.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANPollData.Location = New System.Drawing.Point(32, 149)
        Me.lblWLANPollData.Name = "lblWLANPollData"
        Me.lblWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANPollData.Size = New System.Drawing.Size(70, 17)
        Me.lblWLANPollData.TabIndex = 111
        Me.lblWLANPollData.Text = "Poll Data:"
        Me.lblWLANPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkWLAN
        '
        Me.chkWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.chkWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkWLAN.Location = New System.Drawing.Point(104, 130)
        Me.chkWLAN.Name = "chkWLAN"
        Me.chkWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkWLAN.Size = New System.Drawing.Size(169, 17)
        Me.chkWLAN.TabIndex = 109
        Me.chkWLAN.Text = "Poll Port After Command"
        Me.chkWLAN.UseVisualStyleBackColor = False
        '
        'ComboWLAN
        '
        Me.ComboWLAN.BackColor = System.Drawing.SystemColors.Window
        Me.ComboWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboWLAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboWLAN.Items.AddRange(New Object() {"Raw Data Mode", "Download Test Firmware", "Download Normal Firmware", "Download Test Firmware from file", "Download Normal Firmware from file", "Reset IC", "Read MAC Address", "Set Attributes and Start Continuous Tx", "Get Attributes", "Start Received Packet Counter", "Query Received Packet Counter", "Start RSSI Measurements", "Query RSSI Measurements", "Power Down", "Scan"})
        Me.ComboWLAN.Location = New System.Drawing.Point(80, 19)
        Me.ComboWLAN.Name = "ComboWLAN"
        Me.ComboWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboWLAN.Size = New System.Drawing.Size(193, 21)
        Me.ComboWLAN.TabIndex = 9
        Me.ComboWLAN.Text = "Select a Parameter"
        '
        'cmdWLANExecute
        '
        Me.cmdWLANExecute.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWLANExecute.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWLANExecute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWLANExecute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWLANExecute.Location = New System.Drawing.Point(24, 120)
        Me.cmdWLANExecute.Name = "cmdWLANExecute"
        Me.cmdWLANExecute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWLANExecute.Size = New System.Drawing.Size(57, 21)
        Me.cmdWLANExecute.TabIndex = 8
        Me.cmdWLANExecute.Text = "Execute"
        Me.cmdWLANExecute.UseVisualStyleBackColor = False
        '
        'txtWLANOut
        '
        Me.txtWLANOut.AcceptsReturn = True
        Me.txtWLANOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANOut.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANOut.Location = New System.Drawing.Point(96, 84)
        Me.txtWLANOut.MaxLength = 0
        Me.txtWLANOut.Multiline = True
        Me.txtWLANOut.Name = "txtWLANOut"
        Me.txtWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANOut.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANOut.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANOut.TabIndex = 7
        Me.txtWLANOut.WordWrap = False
        '
        'txtWLANIn
        '
        Me.txtWLANIn.AcceptsReturn = True
        Me.txtWLANIn.BackColor = System.Drawing.SystemColors.Window
        Me.txtWLANIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWLANIn.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWLANIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWLANIn.Location = New System.Drawing.Point(96, 40)
        Me.txtWLANIn.MaxLength = 0
        Me.txtWLANIn.Multiline = True
        Me.txtWLANIn.Name = "txtWLANIn"
        Me.txtWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWLANIn.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtWLANIn.Size = New System.Drawing.Size(161, 37)
        Me.txtWLANIn.TabIndex = 6
        Me.txtWLANIn.WordWrap = False
        '
        'lblWLANIn
        '
        Me.lblWLANIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANIn.Location = New System.Drawing.Point(8, 48)
        Me.lblWLANIn.Name = "lblWLANIn"
        Me.lblWLANIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANIn.Size = New System.Drawing.Size(79, 12)
        Me.lblWLANIn.TabIndex = 11
        Me.lblWLANIn.Text = "Data TO Radio: "
        Me.lblWLANIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWLANOut
        '
        Me.lblWLANOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblWLANOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWLANOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWLANOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWLANOut.Location = New System.Drawing.Point(5, 88)
        Me.lblWLANOut.Name = "lblWLANOut"
        Me.lblWLANOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWLANOut.Size = New System.Drawing.Size(96, 12)
        Me.lblWLANOut.TabIndex = 10
        Me.lblWLANOut.Text = "Data FROM Radio:  "
        Me.lblWLANOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxBatch
        '
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.ButtonBatch)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchLogging)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchAction)
        Me.GroupBoxBatch.Location = New System.Drawing.Point(584, 384)
        Me.GroupBoxBatch.Name = "GroupBoxBatch"
        Me.GroupBoxBatch.Size = New System.Drawing.Size(320, 144)
        Me.GroupBoxBatch.TabIndex = 121
        Me.GroupBoxBatch.TabStop = False
        Me.GroupBoxBatch.Text = "BATCH"
        '
        'LabelBatchInputData
        '
        Me.LabelBatchInputData.Location = New System.Drawing.Point(176, 8)
        Me.LabelBatchInputData.Name = "LabelBatchInputData"
        Me.LabelBatchInputData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchInputData.TabIndex = 10
        Me.LabelBatchInputData.Text = "Input Data:"
        '
        'TextBoxBatchInputData
        '
        Me.TextBoxBatchInputData.Location = New System.Drawing.Point(176, 23)
        Me.TextBoxBatchInputData.Multiline = True
        Me.TextBoxBatchInputData.Name = "TextBoxBatchInputData"
        Me.TextBoxBatchInputData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchInputData.Size = New System.Drawing.Size(136, 32)
        Me.TextBoxBatchInputData.TabIndex = 9
        '
        'LabelBatchReturnData
        '
        Me.LabelBatchReturnData.Enabled = False
        Me.LabelBatchReturnData.Location = New System.Drawing.Point(176, 80)
        Me.LabelBatchReturnData.Name = "LabelBatchReturnData"
        Me.LabelBatchReturnData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchReturnData.TabIndex = 8
        Me.LabelBatchReturnData.Text = "Return Data:"
        '
        'TextBoxBatchReturnData
        '
        Me.TextBoxBatchReturnData.Enabled = False
        Me.TextBoxBatchReturnData.Location = New System.Drawing.Point(176, 95)
        Me.TextBoxBatchReturnData.Multiline = True
        Me.TextBoxBatchReturnData.Name = "TextBoxBatchReturnData"
        Me.TextBoxBatchReturnData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchReturnData.Size = New System.Drawing.Size(136, 41)
        Me.TextBoxBatchReturnData.TabIndex = 7
        '
        'ButtonBatch
        '
        Me.ButtonBatch.Location = New System.Drawing.Point(202, 60)
        Me.ButtonBatch.Name = "ButtonBatch"
        Me.ButtonBatch.Size = New System.Drawing.Size(75, 20)
        Me.ButtonBatch.TabIndex = 6
        Me.ButtonBatch.Text = "Execute"
        '
        'LabelBatchRepeatCount
        '
        Me.LabelBatchRepeatCount.Enabled = False
        Me.LabelBatchRepeatCount.Location = New System.Drawing.Point(32, 72)
        Me.LabelBatchRepeatCount.Name = "LabelBatchRepeatCount"
        Me.LabelBatchRepeatCount.Size = New System.Drawing.Size(80, 16)
        Me.LabelBatchRepeatCount.TabIndex = 5
        Me.LabelBatchRepeatCount.Text = "Repeat Count:"
        '
        'TextBoxBatchRepeatCount
        '
        Me.TextBoxBatchRepeatCount.Enabled = False
        Me.TextBoxBatchRepeatCount.Location = New System.Drawing.Point(112, 72)
        Me.TextBoxBatchRepeatCount.Name = "TextBoxBatchRepeatCount"
        Me.TextBoxBatchRepeatCount.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxBatchRepeatCount.TabIndex = 4
        Me.TextBoxBatchRepeatCount.Text = "1"
        Me.TextBoxBatchRepeatCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBatchData
        '
        Me.LabelBatchData.Enabled = False
        Me.LabelBatchData.Location = New System.Drawing.Point(8, 96)
        Me.LabelBatchData.Name = "LabelBatchData"
        Me.LabelBatchData.Size = New System.Drawing.Size(176, 16)
        Me.LabelBatchData.TabIndex = 3
        Me.LabelBatchData.Text = "Path and Filename:"
        '
        'ComboBoxBatchLogging
        '
        Me.ComboBoxBatchLogging.Enabled = False
        Me.ComboBoxBatchLogging.Items.AddRange(New Object() {"0000 - No Logging", "0001 - Log Responses", "0002 - Log Errors", "0004 - Log Commands"})
        Me.ComboBoxBatchLogging.Location = New System.Drawing.Point(8, 48)
        Me.ComboBoxBatchLogging.Name = "ComboBoxBatchLogging"
        Me.ComboBoxBatchLogging.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxBatchLogging.TabIndex = 2
        Me.ComboBoxBatchLogging.Text = "Select Logging"
        '
        'TextBoxBatchData
        '
        Me.TextBoxBatchData.Enabled = False
        Me.TextBoxBatchData.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxBatchData.Name = "TextBoxBatchData"
        Me.TextBoxBatchData.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxBatchData.TabIndex = 1
        '
        'ComboBoxBatchAction
        '
        Me.ComboBoxBatchAction.Items.AddRange(New Object() {"0000 - Start Batch File", "0001 - Stop Current Batch", "0002 - Get Current Batch State", "0003 - Set for Auto Run", "0004 - Clear Auto Run File ", "0005 - Execute Auto Run"})
        Me.ComboBoxBatchAction.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxBatchAction.Name = "ComboBoxBatchAction"
        Me.ComboBoxBatchAction.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxBatchAction.TabIndex = 0
        Me.ComboBoxBatchAction.Text = "Select Action"
        '
        'GroupBoxPowerUpCounter
        '
        Me.GroupBoxPowerUpCounter.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.RichTextBoxPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelHardPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.LabelPowerUpCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxHardPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.TextBoxPowerUpCounter)
        Me.GroupBoxPowerUpCounter.Controls.Add(Me.ButtonPowerDownCounter)
        Me.GroupBoxPowerUpCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPowerUpCounter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxPowerUpCounter.Location = New System.Drawing.Point(590, 286)
        Me.GroupBoxPowerUpCounter.Name = "GroupBoxPowerUpCounter"
        Me.GroupBoxPowerUpCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxPowerUpCounter.Size = New System.Drawing.Size(320, 98)
        Me.GroupBoxPowerUpCounter.TabIndex = 150
        Me.GroupBoxPowerUpCounter.TabStop = False
        Me.GroupBoxPowerUpCounter.Text = "Power Down Counter"
        '
        'RichTextBoxPowerDownCounter
        '
        Me.RichTextBoxPowerDownCounter.Location = New System.Drawing.Point(10, 57)
        Me.RichTextBoxPowerDownCounter.Name = "RichTextBoxPowerDownCounter"
        Me.RichTextBoxPowerDownCounter.Size = New System.Drawing.Size(301, 38)
        Me.RichTextBoxPowerDownCounter.TabIndex = 26
        Me.RichTextBoxPowerDownCounter.Text = ""
        '
        'LabelHardPowerDownCounter
        '
        Me.LabelHardPowerDownCounter.Location = New System.Drawing.Point(210, 14)
        Me.LabelHardPowerDownCounter.Name = "LabelHardPowerDownCounter"
        Me.LabelHardPowerDownCounter.Size = New System.Drawing.Size(104, 16)
        Me.LabelHardPowerDownCounter.TabIndex = 25
        Me.LabelHardPowerDownCounter.Text = "Hard Power Downs:"
        '
        'LabelPowerDownCounter
        '
        Me.LabelPowerDownCounter.Location = New System.Drawing.Point(121, 14)
        Me.LabelPowerDownCounter.Name = "LabelPowerDownCounter"
        Me.LabelPowerDownCounter.Size = New System.Drawing.Size(88, 16)
        Me.LabelPowerDownCounter.TabIndex = 24
        Me.LabelPowerDownCounter.Text = "Power Downs:"
        '
        'LabelPowerUpCounter
        '
        Me.LabelPowerUpCounter.Location = New System.Drawing.Point(55, 14)
        Me.LabelPowerUpCounter.Name = "LabelPowerUpCounter"
        Me.LabelPowerUpCounter.Size = New System.Drawing.Size(62, 16)
        Me.LabelPowerUpCounter.TabIndex = 23
        Me.LabelPowerUpCounter.Text = "Power Ups:"
        '
        'TextBoxHardPowerDownCounter
        '
        Me.TextBoxHardPowerDownCounter.AcceptsReturn = True
        Me.TextBoxHardPowerDownCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxHardPowerDownCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxHardPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHardPowerDownCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxHardPowerDownCounter.Location = New System.Drawing.Point(234, 30)
        Me.TextBoxHardPowerDownCounter.MaxLength = 0
        Me.TextBoxHardPowerDownCounter.Name = "TextBoxHardPowerDownCounter"
        Me.TextBoxHardPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxHardPowerDownCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHardPowerDownCounter.TabIndex = 22
        Me.TextBoxHardPowerDownCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPowerDownCounter
        '
        Me.TextBoxPowerDownCounter.AcceptsReturn = True
        Me.TextBoxPowerDownCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPowerDownCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPowerDownCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerDownCounter.Location = New System.Drawing.Point(137, 30)
        Me.TextBoxPowerDownCounter.MaxLength = 0
        Me.TextBoxPowerDownCounter.Name = "TextBoxPowerDownCounter"
        Me.TextBoxPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPowerDownCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxPowerDownCounter.TabIndex = 21
        Me.TextBoxPowerDownCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPowerUpCounter
        '
        Me.TextBoxPowerUpCounter.AcceptsReturn = True
        Me.TextBoxPowerUpCounter.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPowerUpCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPowerUpCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPowerUpCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerUpCounter.Location = New System.Drawing.Point(63, 30)
        Me.TextBoxPowerUpCounter.MaxLength = 0
        Me.TextBoxPowerUpCounter.Name = "TextBoxPowerUpCounter"
        Me.TextBoxPowerUpCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPowerUpCounter.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxPowerUpCounter.TabIndex = 20
        Me.TextBoxPowerUpCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonPowerDownCounter
        '
        Me.ButtonPowerDownCounter.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPowerDownCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPowerDownCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPowerDownCounter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPowerDownCounter.Location = New System.Drawing.Point(8, 16)
        Me.ButtonPowerDownCounter.Name = "ButtonPowerDownCounter"
        Me.ButtonPowerDownCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPowerDownCounter.Size = New System.Drawing.Size(40, 19)
        Me.ButtonPowerDownCounter.TabIndex = 18
        Me.ButtonPowerDownCounter.Text = "Get"
        Me.ButtonPowerDownCounter.UseVisualStyleBackColor = False
        '
        'Form3G_5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxPowerUpCounter)
        Me.Controls.Add(Me.GroupBoxBatch)
        Me.Controls.Add(Me.frmWLAN)
        Me.Controls.Add(Me.frmRD_IC)
        Me.Controls.Add(Me.frmIO)
        Me.Controls.Add(Me.frmBT)
        Me.Controls.Add(Me.frmAud_SAMP)
        Me.Controls.Add(Me.frmMSG_RT)
        Me.Controls.Add(Me.frmMSG_INJ)
        Me.Controls.Add(Me.frmGENERIC_DSP)
        Me.Controls.Add(Me.frmRDWR_HARM)
        Me.Controls.Add(Me.frmRDWR_UART)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "Form3G_5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmRD_IC.ResumeLayout(False)
        Me.frmIO.ResumeLayout(False)
        Me.frmIO.PerformLayout()
        Me.frmBT.ResumeLayout(False)
        Me.frmBT.PerformLayout()
        Me.frmAud_SAMP.ResumeLayout(False)
        Me.frmAud_SAMP.PerformLayout()
        Me.frmAUD_SAMPTime.ResumeLayout(False)
        Me.frmAUD_SAMPRate.ResumeLayout(False)
        Me.frmMSG_RT.ResumeLayout(False)
        Me.frmMSG_RT.PerformLayout()
        Me.frmMSG_INJ.ResumeLayout(False)
        Me.frmMSG_INJ.PerformLayout()
        Me.frmGENERIC_DSP.ResumeLayout(False)
        Me.frmGENERIC_DSP.PerformLayout()
        Me.frmRDWR_HARM.ResumeLayout(False)
        Me.frmRDWR_HARM.PerformLayout()
        Me.frmRDWR_HARMMode.ResumeLayout(False)
        Me.frmRDWR_UART.ResumeLayout(False)
        Me.frmRDWR_UART.PerformLayout()
        Me.frmRDWR_UARTDataBits.ResumeLayout(False)
        Me.frmRDWR_UARTStopBits.ResumeLayout(False)
        Me.frmRDWR_UARTParity.ResumeLayout(False)
        Me.frmRDWR_UARTPort.ResumeLayout(False)
        Me.frmRDWR_UARTAction.ResumeLayout(False)
        Me.frmWLAN.ResumeLayout(False)
        Me.frmWLAN.PerformLayout()
        Me.GroupBoxBatch.ResumeLayout(False)
        Me.GroupBoxBatch.PerformLayout()
        Me.GroupBoxPowerUpCounter.ResumeLayout(False)
        Me.GroupBoxPowerUpCounter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub 'InitializeComponent
#End Region 
End Class
