Partial Class FormCommon_P2K_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxCARRIER = New System.Windows.Forms.GroupBox
        Me.CheckBoxDynamicPowerPALevelDBM = New System.Windows.Forms.CheckBox
        Me.TextBoxDynamicPowerPALevel = New System.Windows.Forms.TextBox
        Me.CheckBoxCarrierSynAttnPALevelDBM = New System.Windows.Forms.CheckBox
        Me.TextBoxCarrierSynAttnPALevel = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated = New System.Windows.Forms.RadioButton
        Me.RadioButtonCARRIERDynamicPowerAFCActivated = New System.Windows.Forms.RadioButton
        Me.TextBoxCARRIERDynamicPowerStepPower = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamicPowerStepPower = New System.Windows.Forms.Label
        Me.TextBoxCARRIERDynamicPowerNmbrBursts = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamiPowerNmbrBursts = New System.Windows.Forms.Label
        Me.LabelCARRIERDynamicPowerPALevel = New System.Windows.Forms.Label
        Me.CheckBoxCARRIERDynamicPower = New System.Windows.Forms.CheckBox
        Me.CheckBoxCARRIER_SYN_ATTN = New System.Windows.Forms.CheckBox
        Me.Line4 = New System.Windows.Forms.Label
        Me.TextBoxCARRIER_SYN_ATTNChannel = New System.Windows.Forms.TextBox
        Me.LabelCARRIER_SYN_ATTNChannel = New System.Windows.Forms.Label
        Me.LabelCARRIER_SYN_ATTNPALevel = New System.Windows.Forms.Label
        Me.TextBoxCARRIERDataSequence = New System.Windows.Forms.TextBox
        Me.ComboBoxCARRIER = New System.Windows.Forms.ComboBox
        Me.ButtonCARRIEROff = New System.Windows.Forms.Button
        Me.ButtonCarrierOn = New System.Windows.Forms.Button
        Me.LabelCARRIERDataSequence = New System.Windows.Forms.Label
        Me.GroupBoxAD_CONV = New System.Windows.Forms.GroupBox
        Me.ComboBoxAD_CONV = New System.Windows.Forms.ComboBox
        Me.ButtonAD_CONV = New System.Windows.Forms.Button
        Me.TextBoxAD_CONVData = New System.Windows.Forms.TextBox
        Me.LabelAD_CONVData = New System.Windows.Forms.Label
        Me.LabelAD_CONVParameter = New System.Windows.Forms.Label
        Me.GroupBoxCall = New System.Windows.Forms.GroupBox
        Me.ButtonEndCall = New System.Windows.Forms.Button
        Me.ButtonAnswerCall = New System.Windows.Forms.Button
        Me.ButtonInitiateCall = New System.Windows.Forms.Button
        Me.GroupBoxEGPM = New System.Windows.Forms.GroupBox
        Me.ButtonEGPMDisable = New System.Windows.Forms.Button
        Me.ButtonEGPMEnable = New System.Windows.Forms.Button
        Me.LabelEGPMStatus = New System.Windows.Forms.Label
        Me.GroupBoxMisc = New System.Windows.Forms.GroupBox
        Me.ButtonPing = New System.Windows.Forms.Button
        Me.ButtonRESTART = New System.Windows.Forms.Button
        Me.ButtonPWR_OFF = New System.Windows.Forms.Button
        Me.ButtonFLASH = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonGSM_BURSTEnable = New System.Windows.Forms.Button
        Me.ButtonGSM_BURSTDisable = New System.Windows.Forms.Button
        Me.GroupBoxPHASE = New System.Windows.Forms.GroupBox
        Me.CheckBoxPHASEFormatted = New System.Windows.Forms.CheckBox
        Me.TextBoxPHASERecordNumber = New System.Windows.Forms.TextBox
        Me.ComboBoxPHASE = New System.Windows.Forms.ComboBox
        Me.ButtonPHASE = New System.Windows.Forms.Button
        Me.RadioButtonPHASEGet = New System.Windows.Forms.RadioButton
        Me.RadioButtonPHASESet = New System.Windows.Forms.RadioButton
        Me.TextBoxPHASEData = New System.Windows.Forms.TextBox
        Me.ButtonPHASEClear = New System.Windows.Forms.Button
        Me.LabelPHASERecordNumber = New System.Windows.Forms.Label
        Me.LabelPHASEParameter = New System.Windows.Forms.Label
        Me.GroupBoxRQ = New System.Windows.Forms.GroupBox
        Me.ComboBoxRQ = New System.Windows.Forms.ComboBox
        Me.ButtonRQ = New System.Windows.Forms.Button
        Me.TextBoxRQData = New System.Windows.Forms.TextBox
        Me.LabelRQData = New System.Windows.Forms.Label
        Me.GroupBoxRQBER = New System.Windows.Forms.GroupBox
        Me.TextBoxRQBERBitsInErrorPercent = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERBitsCollected = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesInErrorPercent = New System.Windows.Forms.TextBox
        Me.ButtonRQBERPollOff = New System.Windows.Forms.Button
        Me.ButtonRQBERPollOn = New System.Windows.Forms.Button
        Me.ButtonRQBER = New System.Windows.Forms.Button
        Me.TextBoxRQBERBits = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesError = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesCollected = New System.Windows.Forms.TextBox
        Me.LabelRQBERBitsInErrorPercent = New System.Windows.Forms.Label
        Me.LabelRQBERBitsCollected = New System.Windows.Forms.Label
        Me.LabelRQBERFramesInErrorPercent = New System.Windows.Forms.Label
        Me.LabelRQBERBits = New System.Windows.Forms.Label
        Me.LabelRQBERFramesError = New System.Windows.Forms.Label
        Me.LabelRQBERFramesCollected = New System.Windows.Forms.Label
        Me.GroupBoxRSSI_RSCP = New System.Windows.Forms.GroupBox
        Me.ComboBoxRSSI_RSCP = New System.Windows.Forms.ComboBox
        Me.TextBoxRSSI_RSCP = New System.Windows.Forms.TextBox
        Me.ButtonRSSI_RSCP = New System.Windows.Forms.Button
        Me.GroupBoxSCMP = New System.Windows.Forms.GroupBox
        Me.TextBoxSCMPChannel = New System.Windows.Forms.TextBox
        Me.ButtonSCMPStop = New System.Windows.Forms.Button
        Me.ButtonSCMPInit = New System.Windows.Forms.Button
        Me.LabelSCMPChannel = New System.Windows.Forms.Label
        Me.GroupBoxSET_RF_PWR = New System.Windows.Forms.GroupBox
        Me.CheckBoxSetRfPowerPALevelDBM = New System.Windows.Forms.CheckBox
        Me.TextBoxSetRFPowerPALevel = New System.Windows.Forms.TextBox
        Me.ButtonSET_RF_PWR = New System.Windows.Forms.Button
        Me.LabelSET_RF_PWRPALevel = New System.Windows.Forms.Label
        Me.GroupBoxTLPB = New System.Windows.Forms.GroupBox
        Me.NumericUpDownTLPBPALevel = New System.Windows.Forms.NumericUpDown
        Me.TextBoxTLPBTimeSlot = New System.Windows.Forms.TextBox
        Me.TextBoxTLPBChannel = New System.Windows.Forms.TextBox
        Me.ButtonTLPBStop = New System.Windows.Forms.Button
        Me.ButtonTLPBStart = New System.Windows.Forms.Button
        Me.LabelTLPBTimeSlot = New System.Windows.Forms.Label
        Me.LabelTLPBPALevel = New System.Windows.Forms.Label
        Me.LabelTLPBChannel = New System.Windows.Forms.Label
        Me.GroupBoxWRITE_DA = New System.Windows.Forms.GroupBox
        Me.ButtonWRITE_DA = New System.Windows.Forms.Button
        Me.TextBoxWRITE_DAData = New System.Windows.Forms.TextBox
        Me.ComboBoxWRITE_DA = New System.Windows.Forms.ComboBox
        Me.LabelWRITE_DAData = New System.Windows.Forms.Label
        Me.GroupBoxCARRIER.SuspendLayout()
        Me.GroupBoxAD_CONV.SuspendLayout()
        Me.GroupBoxCall.SuspendLayout()
        Me.GroupBoxEGPM.SuspendLayout()
        Me.GroupBoxMisc.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxPHASE.SuspendLayout()
        Me.GroupBoxRQ.SuspendLayout()
        Me.GroupBoxRQBER.SuspendLayout()
        Me.GroupBoxRSSI_RSCP.SuspendLayout()
        Me.GroupBoxSCMP.SuspendLayout()
        Me.GroupBoxSET_RF_PWR.SuspendLayout()
        Me.GroupBoxTLPB.SuspendLayout()
        CType(Me.NumericUpDownTLPBPALevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxWRITE_DA.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxCARRIER
        '
        Me.GroupBoxCARRIER.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxDynamicPowerPALevelDBM)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxDynamicPowerPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCarrierSynAttnPALevelDBM)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCarrierSynAttnPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.Label1)
        Me.GroupBoxCARRIER.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCDeactivated)
        Me.GroupBoxCARRIER.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCActivated)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDynamicPowerStepPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamicPowerStepPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDynamicPowerNmbrBursts)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamiPowerNmbrBursts)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamicPowerPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCARRIERDynamicPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCARRIER_SYN_ATTN)
        Me.GroupBoxCARRIER.Controls.Add(Me.Line4)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIER_SYN_ATTNChannel)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIER_SYN_ATTNChannel)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIER_SYN_ATTNPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDataSequence)
        Me.GroupBoxCARRIER.Controls.Add(Me.ComboBoxCARRIER)
        Me.GroupBoxCARRIER.Controls.Add(Me.ButtonCARRIEROff)
        Me.GroupBoxCARRIER.Controls.Add(Me.ButtonCarrierOn)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDataSequence)
        Me.GroupBoxCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCARRIER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxCARRIER.Location = New System.Drawing.Point(2, 2)
        Me.GroupBoxCARRIER.Name = "GroupBoxCARRIER"
        Me.GroupBoxCARRIER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxCARRIER.Size = New System.Drawing.Size(616, 144)
        Me.GroupBoxCARRIER.TabIndex = 16
        Me.GroupBoxCARRIER.TabStop = False
        Me.GroupBoxCARRIER.Text = "CARRIER and CARRIER_SYN_ATTN"
        '
        'CheckBoxDynamicPowerPALevelDBM
        '
        Me.CheckBoxDynamicPowerPALevelDBM.Enabled = False
        Me.CheckBoxDynamicPowerPALevelDBM.Location = New System.Drawing.Point(466, 79)
        Me.CheckBoxDynamicPowerPALevelDBM.Name = "CheckBoxDynamicPowerPALevelDBM"
        Me.CheckBoxDynamicPowerPALevelDBM.Size = New System.Drawing.Size(57, 18)
        Me.CheckBoxDynamicPowerPALevelDBM.TabIndex = 152
        Me.CheckBoxDynamicPowerPALevelDBM.Text = "dBm?"
        '
        'TextBoxDynamicPowerPALevel
        '
        Me.TextBoxDynamicPowerPALevel.AcceptsReturn = True
        Me.TextBoxDynamicPowerPALevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDynamicPowerPALevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDynamicPowerPALevel.Enabled = False
        Me.TextBoxDynamicPowerPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDynamicPowerPALevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDynamicPowerPALevel.Location = New System.Drawing.Point(466, 55)
        Me.TextBoxDynamicPowerPALevel.MaxLength = 0
        Me.TextBoxDynamicPowerPALevel.Name = "TextBoxDynamicPowerPALevel"
        Me.TextBoxDynamicPowerPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDynamicPowerPALevel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxDynamicPowerPALevel.TabIndex = 151
        Me.TextBoxDynamicPowerPALevel.Text = "0"
        Me.TextBoxDynamicPowerPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxCarrierSynAttnPALevelDBM
        '
        Me.CheckBoxCarrierSynAttnPALevelDBM.Enabled = False
        Me.CheckBoxCarrierSynAttnPALevelDBM.Location = New System.Drawing.Point(48, 120)
        Me.CheckBoxCarrierSynAttnPALevelDBM.Name = "CheckBoxCarrierSynAttnPALevelDBM"
        Me.CheckBoxCarrierSynAttnPALevelDBM.Size = New System.Drawing.Size(57, 18)
        Me.CheckBoxCarrierSynAttnPALevelDBM.TabIndex = 150
        Me.CheckBoxCarrierSynAttnPALevelDBM.Text = "dBm?"
        '
        'TextBoxCarrierSynAttnPALevel
        '
        Me.TextBoxCarrierSynAttnPALevel.AcceptsReturn = True
        Me.TextBoxCarrierSynAttnPALevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCarrierSynAttnPALevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCarrierSynAttnPALevel.Enabled = False
        Me.TextBoxCarrierSynAttnPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCarrierSynAttnPALevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCarrierSynAttnPALevel.Location = New System.Drawing.Point(48, 96)
        Me.TextBoxCarrierSynAttnPALevel.MaxLength = 0
        Me.TextBoxCarrierSynAttnPALevel.Name = "TextBoxCarrierSynAttnPALevel"
        Me.TextBoxCarrierSynAttnPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCarrierSynAttnPALevel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxCarrierSynAttnPALevel.TabIndex = 149
        Me.TextBoxCarrierSynAttnPALevel.Text = "0"
        Me.TextBoxCarrierSynAttnPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Location = New System.Drawing.Point(315, 120)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Name = "RadioButtonCARRIERDynamicPowerAFCDeactivated"
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Size = New System.Drawing.Size(110, 16)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.TabIndex = 147
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Text = "AFC Deactivated"
        '
        'RadioButtonCARRIERDynamicPowerAFCActivated
        '
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Checked = True
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Enabled = False
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Location = New System.Drawing.Point(315, 104)
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Name = "RadioButtonCARRIERDynamicPowerAFCActivated"
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Size = New System.Drawing.Size(95, 16)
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
        Me.TextBoxCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(369, 80)
        Me.TextBoxCARRIERDynamicPowerStepPower.MaxLength = 0
        Me.TextBoxCARRIERDynamicPowerStepPower.Name = "TextBoxCARRIERDynamicPowerStepPower"
        Me.TextBoxCARRIERDynamicPowerStepPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(41, 20)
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
        Me.LabelCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(299, 80)
        Me.LabelCARRIERDynamicPowerStepPower.Name = "LabelCARRIERDynamicPowerStepPower"
        Me.LabelCARRIERDynamicPowerStepPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(66, 17)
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
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Location = New System.Drawing.Point(370, 56)
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.MaxLength = 0
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Name = "TextBoxCARRIERDynamicPowerNmbrBursts"
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Size = New System.Drawing.Size(41, 20)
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
        Me.LabelCARRIERDynamiPowerNmbrBursts.Location = New System.Drawing.Point(299, 56)
        Me.LabelCARRIERDynamiPowerNmbrBursts.Name = "LabelCARRIERDynamiPowerNmbrBursts"
        Me.LabelCARRIERDynamiPowerNmbrBursts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamiPowerNmbrBursts.Size = New System.Drawing.Size(64, 17)
        Me.LabelCARRIERDynamiPowerNmbrBursts.TabIndex = 143
        Me.LabelCARRIERDynamiPowerNmbrBursts.Text = "# Bursts:"
        Me.LabelCARRIERDynamiPowerNmbrBursts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCARRIERDynamicPowerPALevel
        '
        Me.LabelCARRIERDynamicPowerPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIERDynamicPowerPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIERDynamicPowerPALevel.Enabled = False
        Me.LabelCARRIERDynamicPowerPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIERDynamicPowerPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIERDynamicPowerPALevel.Location = New System.Drawing.Point(427, 56)
        Me.LabelCARRIERDynamicPowerPALevel.Name = "LabelCARRIERDynamicPowerPALevel"
        Me.LabelCARRIERDynamicPowerPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDynamicPowerPALevel.Size = New System.Drawing.Size(33, 26)
        Me.LabelCARRIERDynamicPowerPALevel.TabIndex = 140
        Me.LabelCARRIERDynamicPowerPALevel.Text = "PA Level"
        Me.LabelCARRIERDynamicPowerPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxCARRIERDynamicPower
        '
        Me.CheckBoxCARRIERDynamicPower.Location = New System.Drawing.Point(315, 24)
        Me.CheckBoxCARRIERDynamicPower.Name = "CheckBoxCARRIERDynamicPower"
        Me.CheckBoxCARRIERDynamicPower.Size = New System.Drawing.Size(136, 24)
        Me.CheckBoxCARRIERDynamicPower.TabIndex = 139
        Me.CheckBoxCARRIERDynamicPower.Text = "Dynamic Power?"
        '
        'CheckBoxCARRIER_SYN_ATTN
        '
        Me.CheckBoxCARRIER_SYN_ATTN.Location = New System.Drawing.Point(56, 66)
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
        'TextBoxCARRIER_SYN_ATTNChannel
        '
        Me.TextBoxCARRIER_SYN_ATTNChannel.AcceptsReturn = True
        Me.TextBoxCARRIER_SYN_ATTNChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCARRIER_SYN_ATTNChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCARRIER_SYN_ATTNChannel.Enabled = False
        Me.TextBoxCARRIER_SYN_ATTNChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCARRIER_SYN_ATTNChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(176, 94)
        Me.TextBoxCARRIER_SYN_ATTNChannel.MaxLength = 0
        Me.TextBoxCARRIER_SYN_ATTNChannel.Name = "TextBoxCARRIER_SYN_ATTNChannel"
        Me.TextBoxCARRIER_SYN_ATTNChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxCARRIER_SYN_ATTNChannel.TabIndex = 66
        Me.TextBoxCARRIER_SYN_ATTNChannel.Text = "0"
        Me.TextBoxCARRIER_SYN_ATTNChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCARRIER_SYN_ATTNChannel
        '
        Me.LabelCARRIER_SYN_ATTNChannel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIER_SYN_ATTNChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIER_SYN_ATTNChannel.Enabled = False
        Me.LabelCARRIER_SYN_ATTNChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIER_SYN_ATTNChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(128, 94)
        Me.LabelCARRIER_SYN_ATTNChannel.Name = "LabelCARRIER_SYN_ATTNChannel"
        Me.LabelCARRIER_SYN_ATTNChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(49, 17)
        Me.LabelCARRIER_SYN_ATTNChannel.TabIndex = 67
        Me.LabelCARRIER_SYN_ATTNChannel.Text = "Channel:"
        Me.LabelCARRIER_SYN_ATTNChannel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCARRIER_SYN_ATTNPALevel
        '
        Me.LabelCARRIER_SYN_ATTNPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIER_SYN_ATTNPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIER_SYN_ATTNPALevel.Enabled = False
        Me.LabelCARRIER_SYN_ATTNPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIER_SYN_ATTNPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIER_SYN_ATTNPALevel.Location = New System.Drawing.Point(16, 92)
        Me.LabelCARRIER_SYN_ATTNPALevel.Name = "LabelCARRIER_SYN_ATTNPALevel"
        Me.LabelCARRIER_SYN_ATTNPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIER_SYN_ATTNPALevel.Size = New System.Drawing.Size(33, 26)
        Me.LabelCARRIER_SYN_ATTNPALevel.TabIndex = 64
        Me.LabelCARRIER_SYN_ATTNPALevel.Text = "PA Level"
        Me.LabelCARRIER_SYN_ATTNPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBoxCARRIERDataSequence
        '
        Me.TextBoxCARRIERDataSequence.AcceptsReturn = True
        Me.TextBoxCARRIERDataSequence.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCARRIERDataSequence.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCARRIERDataSequence.Enabled = False
        Me.TextBoxCARRIERDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCARRIERDataSequence.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCARRIERDataSequence.Location = New System.Drawing.Point(136, 40)
        Me.TextBoxCARRIERDataSequence.MaxLength = 4
        Me.TextBoxCARRIERDataSequence.Name = "TextBoxCARRIERDataSequence"
        Me.TextBoxCARRIERDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCARRIERDataSequence.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxCARRIERDataSequence.TabIndex = 62
        '
        'ComboBoxCARRIER
        '
        Me.ComboBoxCARRIER.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxCARRIER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxCARRIER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCARRIER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxCARRIER.Items.AddRange(New Object() {"99 - Manual Entry", "00 - All Zeroes", "01 - All Ones", "02 - Pseudo Random w/Midamble 0", "03 - Pseudo Random w/Midamble 1", "04 - Pseudo Random w/Midamble 2", "05 - Pseudo Random w/Midamble 3", "06 - Pseudo Random w/Midamble 4", "07 - Pseudo Random w/Midamble 5", "08 - Pseudo Random w/Midamble 6", "09 - Pseudo Random w/Midamble 7", "0A - RACH Burst", "0C - Pseudo Random w/Midamble 0, Two Time Slot", "0D - Pseudo Random w/Midamble 0, Three Time Slot", "12 - 8PSK Pseudo Random w/Midamble 0", "13 - 8PSK Pseudo Random w/Midamble 1", "14 - 8PSK Pseudo Random w/Midamble 2", "15 - 8PSK Pseudo Random w/Midamble 3", "16 - 8PSK Pseudo Random w/Midamble 4", "17 - 8PSK Pseudo Random w/Midamble 5", "18 - " & _
                        "8PSK Pseudo Random w/Midamble 6", "19 - 8PSK Pseudo Random w/Midamble 7", "22 - 8PSK Mod Repeating Seq Full Timeslot", "- Below are for SACCH_FACCH PA Boost", "40 - All Zeroes", "41 - All Ones", "42 - Pseudo Random w/Midamble 0", "43 - Pseudo Random w/Midamble 1", "44 - Pseudo Random w/Midamble 2", "45 - Pseudo Random w/Midamble 3", "46 - Pseudo Random w/Midamble 4", "47 - Pseudo Random w/Midamble 5", "48 - Pseudo Random w/Midamble 6", "49 - Pseudo Random w/Midamble 7", "4A - RACH Burst", "4C - Pseudo Random w/Mida" & _
                        "mble 0, Two Time Slot", "4D - Pseudo Random w/Midamble 0, Three Time Slot"})
        Me.ComboBoxCARRIER.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxCARRIER.Name = "ComboBoxCARRIER"
        Me.ComboBoxCARRIER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxCARRIER.Size = New System.Drawing.Size(281, 21)
        Me.ComboBoxCARRIER.TabIndex = 17
        Me.ComboBoxCARRIER.Text = "Carrier Options"
        '
        'ButtonCARRIEROff
        '
        Me.ButtonCARRIEROff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCARRIEROff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCARRIEROff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCARRIEROff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCARRIEROff.Location = New System.Drawing.Point(560, 48)
        Me.ButtonCARRIEROff.Name = "ButtonCARRIEROff"
        Me.ButtonCARRIEROff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCARRIEROff.Size = New System.Drawing.Size(40, 25)
        Me.ButtonCARRIEROff.TabIndex = 15
        Me.ButtonCARRIEROff.Text = "OFF"
        Me.ButtonCARRIEROff.UseVisualStyleBackColor = False
        '
        'ButtonCarrierOn
        '
        Me.ButtonCarrierOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCarrierOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCarrierOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCarrierOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCarrierOn.Location = New System.Drawing.Point(560, 24)
        Me.ButtonCarrierOn.Name = "ButtonCarrierOn"
        Me.ButtonCarrierOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCarrierOn.Size = New System.Drawing.Size(40, 25)
        Me.ButtonCarrierOn.TabIndex = 16
        Me.ButtonCarrierOn.Text = "ON"
        Me.ButtonCarrierOn.UseVisualStyleBackColor = False
        '
        'LabelCARRIERDataSequence
        '
        Me.LabelCARRIERDataSequence.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCARRIERDataSequence.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCARRIERDataSequence.Enabled = False
        Me.LabelCARRIERDataSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCARRIERDataSequence.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCARRIERDataSequence.Location = New System.Drawing.Point(3, 40)
        Me.LabelCARRIERDataSequence.Name = "LabelCARRIERDataSequence"
        Me.LabelCARRIERDataSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCARRIERDataSequence.Size = New System.Drawing.Size(137, 17)
        Me.LabelCARRIERDataSequence.TabIndex = 63
        Me.LabelCARRIERDataSequence.Text = "Data Sequence (if required)"
        '
        'GroupBoxAD_CONV
        '
        Me.GroupBoxAD_CONV.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAD_CONV.Controls.Add(Me.ComboBoxAD_CONV)
        Me.GroupBoxAD_CONV.Controls.Add(Me.ButtonAD_CONV)
        Me.GroupBoxAD_CONV.Controls.Add(Me.TextBoxAD_CONVData)
        Me.GroupBoxAD_CONV.Controls.Add(Me.LabelAD_CONVData)
        Me.GroupBoxAD_CONV.Controls.Add(Me.LabelAD_CONVParameter)
        Me.GroupBoxAD_CONV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAD_CONV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAD_CONV.Location = New System.Drawing.Point(2, 146)
        Me.GroupBoxAD_CONV.Name = "GroupBoxAD_CONV"
        Me.GroupBoxAD_CONV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAD_CONV.Size = New System.Drawing.Size(321, 65)
        Me.GroupBoxAD_CONV.TabIndex = 17
        Me.GroupBoxAD_CONV.TabStop = False
        Me.GroupBoxAD_CONV.Text = "AD_CONV"
        '
        'ComboBoxAD_CONV
        '
        Me.ComboBoxAD_CONV.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxAD_CONV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxAD_CONV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAD_CONV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxAD_CONV.Items.AddRange(New Object() {"000A - Unphased B+Sense", "000B - Phased B+Sense", "000C - Unphased BATSense", "000D - Phased BATSense", "000E - Unphased LiCELL", "0010 - Unphased MPBSENSE", "0011 - Phased MPBSENSE", "0012 - Unphased BATT_THERM", "0013 - Phased BATT_THERM", "0021 - Unphased Charger Curr", "0025 - Phased Charger Curr", "0030 - Unphased Ambient Light Sensor", "0032 - Phased Current Sense Charge", "0033 - Unphased Current Sense Discharge", "0038 - Unphased USB ID", "0042 - Unphased Sec Ambient Light Sensor", "00FF - ALL Parameters", "9999 - (Manual Entry)"})
        Me.ComboBoxAD_CONV.Location = New System.Drawing.Point(88, 16)
        Me.ComboBoxAD_CONV.Name = "ComboBoxAD_CONV"
        Me.ComboBoxAD_CONV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxAD_CONV.Size = New System.Drawing.Size(170, 21)
        Me.ComboBoxAD_CONV.TabIndex = 11
        Me.ComboBoxAD_CONV.Text = "Select AD Parameter"
        '
        'ButtonAD_CONV
        '
        Me.ButtonAD_CONV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAD_CONV.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAD_CONV.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAD_CONV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAD_CONV.Location = New System.Drawing.Point(262, 16)
        Me.ButtonAD_CONV.Name = "ButtonAD_CONV"
        Me.ButtonAD_CONV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAD_CONV.Size = New System.Drawing.Size(54, 21)
        Me.ButtonAD_CONV.TabIndex = 10
        Me.ButtonAD_CONV.Text = "Execute"
        Me.ButtonAD_CONV.UseVisualStyleBackColor = False
        '
        'TextBoxAD_CONVData
        '
        Me.TextBoxAD_CONVData.AcceptsReturn = True
        Me.TextBoxAD_CONVData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAD_CONVData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAD_CONVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAD_CONVData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAD_CONVData.Location = New System.Drawing.Point(88, 40)
        Me.TextBoxAD_CONVData.MaxLength = 0
        Me.TextBoxAD_CONVData.Name = "TextBoxAD_CONVData"
        Me.TextBoxAD_CONVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAD_CONVData.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxAD_CONVData.TabIndex = 9
        '
        'LabelAD_CONVData
        '
        Me.LabelAD_CONVData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAD_CONVData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAD_CONVData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAD_CONVData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAD_CONVData.Location = New System.Drawing.Point(40, 40)
        Me.LabelAD_CONVData.Name = "LabelAD_CONVData"
        Me.LabelAD_CONVData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAD_CONVData.Size = New System.Drawing.Size(40, 17)
        Me.LabelAD_CONVData.TabIndex = 13
        Me.LabelAD_CONVData.Text = "Data:"
        Me.LabelAD_CONVData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelAD_CONVParameter
        '
        Me.LabelAD_CONVParameter.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAD_CONVParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAD_CONVParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAD_CONVParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAD_CONVParameter.Location = New System.Drawing.Point(8, 16)
        Me.LabelAD_CONVParameter.Name = "LabelAD_CONVParameter"
        Me.LabelAD_CONVParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAD_CONVParameter.Size = New System.Drawing.Size(75, 13)
        Me.LabelAD_CONVParameter.TabIndex = 12
        Me.LabelAD_CONVParameter.Text = "Parameter:"
        Me.LabelAD_CONVParameter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxCall
        '
        Me.GroupBoxCall.Controls.Add(Me.ButtonEndCall)
        Me.GroupBoxCall.Controls.Add(Me.ButtonAnswerCall)
        Me.GroupBoxCall.Controls.Add(Me.ButtonInitiateCall)
        Me.GroupBoxCall.Location = New System.Drawing.Point(329, 152)
        Me.GroupBoxCall.Name = "GroupBoxCall"
        Me.GroupBoxCall.Size = New System.Drawing.Size(92, 95)
        Me.GroupBoxCall.TabIndex = 155
        Me.GroupBoxCall.TabStop = False
        Me.GroupBoxCall.Text = "CALL"
        '
        'ButtonEndCall
        '
        Me.ButtonEndCall.Location = New System.Drawing.Point(6, 64)
        Me.ButtonEndCall.Name = "ButtonEndCall"
        Me.ButtonEndCall.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEndCall.TabIndex = 2
        Me.ButtonEndCall.Text = "End"
        Me.ButtonEndCall.UseVisualStyleBackColor = True
        '
        'ButtonAnswerCall
        '
        Me.ButtonAnswerCall.Location = New System.Drawing.Point(6, 42)
        Me.ButtonAnswerCall.Name = "ButtonAnswerCall"
        Me.ButtonAnswerCall.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAnswerCall.TabIndex = 1
        Me.ButtonAnswerCall.Text = "Answer"
        Me.ButtonAnswerCall.UseVisualStyleBackColor = True
        '
        'ButtonInitiateCall
        '
        Me.ButtonInitiateCall.Location = New System.Drawing.Point(6, 20)
        Me.ButtonInitiateCall.Name = "ButtonInitiateCall"
        Me.ButtonInitiateCall.Size = New System.Drawing.Size(75, 23)
        Me.ButtonInitiateCall.TabIndex = 0
        Me.ButtonInitiateCall.Text = "Initiate"
        Me.ButtonInitiateCall.UseVisualStyleBackColor = True
        '
        'GroupBoxEGPM
        '
        Me.GroupBoxEGPM.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxEGPM.Controls.Add(Me.ButtonEGPMDisable)
        Me.GroupBoxEGPM.Controls.Add(Me.ButtonEGPMEnable)
        Me.GroupBoxEGPM.Controls.Add(Me.LabelEGPMStatus)
        Me.GroupBoxEGPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxEGPM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxEGPM.Location = New System.Drawing.Point(427, 154)
        Me.GroupBoxEGPM.Name = "GroupBoxEGPM"
        Me.GroupBoxEGPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxEGPM.Size = New System.Drawing.Size(113, 57)
        Me.GroupBoxEGPM.TabIndex = 156
        Me.GroupBoxEGPM.TabStop = False
        Me.GroupBoxEGPM.Text = "EGPM"
        '
        'ButtonEGPMDisable
        '
        Me.ButtonEGPMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEGPMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonEGPMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEGPMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEGPMDisable.Location = New System.Drawing.Point(55, 16)
        Me.ButtonEGPMDisable.Name = "ButtonEGPMDisable"
        Me.ButtonEGPMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonEGPMDisable.Size = New System.Drawing.Size(50, 21)
        Me.ButtonEGPMDisable.TabIndex = 45
        Me.ButtonEGPMDisable.Text = "Disable"
        Me.ButtonEGPMDisable.UseVisualStyleBackColor = False
        '
        'ButtonEGPMEnable
        '
        Me.ButtonEGPMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEGPMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonEGPMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEGPMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEGPMEnable.Location = New System.Drawing.Point(6, 16)
        Me.ButtonEGPMEnable.Name = "ButtonEGPMEnable"
        Me.ButtonEGPMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonEGPMEnable.Size = New System.Drawing.Size(48, 21)
        Me.ButtonEGPMEnable.TabIndex = 44
        Me.ButtonEGPMEnable.Text = "Enable"
        Me.ButtonEGPMEnable.UseVisualStyleBackColor = False
        '
        'LabelEGPMStatus
        '
        Me.LabelEGPMStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LabelEGPMStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelEGPMStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEGPMStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelEGPMStatus.Location = New System.Drawing.Point(16, 37)
        Me.LabelEGPMStatus.Name = "LabelEGPMStatus"
        Me.LabelEGPMStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelEGPMStatus.Size = New System.Drawing.Size(81, 15)
        Me.LabelEGPMStatus.TabIndex = 46
        Me.LabelEGPMStatus.Text = "Status:"
        Me.LabelEGPMStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBoxMisc
        '
        Me.GroupBoxMisc.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMisc.Controls.Add(Me.ButtonPing)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRESTART)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonPWR_OFF)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonFLASH)
        Me.GroupBoxMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxMisc.Location = New System.Drawing.Point(807, 2)
        Me.GroupBoxMisc.Name = "GroupBoxMisc"
        Me.GroupBoxMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxMisc.Size = New System.Drawing.Size(104, 100)
        Me.GroupBoxMisc.TabIndex = 157
        Me.GroupBoxMisc.TabStop = False
        Me.GroupBoxMisc.Text = "Misc"
        '
        'ButtonPing
        '
        Me.ButtonPing.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPing.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPing.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPing.Location = New System.Drawing.Point(8, 74)
        Me.ButtonPing.Name = "ButtonPing"
        Me.ButtonPing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPing.Size = New System.Drawing.Size(88, 21)
        Me.ButtonPing.TabIndex = 135
        Me.ButtonPing.Text = "Ping"
        Me.ButtonPing.UseVisualStyleBackColor = False
        '
        'ButtonRESTART
        '
        Me.ButtonRESTART.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRESTART.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRESTART.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRESTART.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRESTART.Location = New System.Drawing.Point(8, 54)
        Me.ButtonRESTART.Name = "ButtonRESTART"
        Me.ButtonRESTART.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRESTART.Size = New System.Drawing.Size(88, 21)
        Me.ButtonRESTART.TabIndex = 61
        Me.ButtonRESTART.Text = "RESTART"
        Me.ButtonRESTART.UseVisualStyleBackColor = False
        '
        'ButtonPWR_OFF
        '
        Me.ButtonPWR_OFF.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPWR_OFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPWR_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPWR_OFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPWR_OFF.Location = New System.Drawing.Point(8, 34)
        Me.ButtonPWR_OFF.Name = "ButtonPWR_OFF"
        Me.ButtonPWR_OFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPWR_OFF.Size = New System.Drawing.Size(88, 21)
        Me.ButtonPWR_OFF.TabIndex = 60
        Me.ButtonPWR_OFF.Text = "PWR_OFF"
        Me.ButtonPWR_OFF.UseVisualStyleBackColor = False
        '
        'ButtonFLASH
        '
        Me.ButtonFLASH.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFLASH.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFLASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFLASH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFLASH.Location = New System.Drawing.Point(8, 14)
        Me.ButtonFLASH.Name = "ButtonFLASH"
        Me.ButtonFLASH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFLASH.Size = New System.Drawing.Size(88, 21)
        Me.ButtonFLASH.TabIndex = 25
        Me.ButtonFLASH.Text = "FLASH"
        Me.ButtonFLASH.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonGSM_BURSTEnable)
        Me.GroupBox1.Controls.Add(Me.ButtonGSM_BURSTDisable)
        Me.GroupBox1.Location = New System.Drawing.Point(231, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(92, 73)
        Me.GroupBox1.TabIndex = 158
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GSM_BURST"
        '
        'ButtonGSM_BURSTEnable
        '
        Me.ButtonGSM_BURSTEnable.Location = New System.Drawing.Point(6, 42)
        Me.ButtonGSM_BURSTEnable.Name = "ButtonGSM_BURSTEnable"
        Me.ButtonGSM_BURSTEnable.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGSM_BURSTEnable.TabIndex = 1
        Me.ButtonGSM_BURSTEnable.Text = "Enable"
        Me.ButtonGSM_BURSTEnable.UseVisualStyleBackColor = True
        '
        'ButtonGSM_BURSTDisable
        '
        Me.ButtonGSM_BURSTDisable.Location = New System.Drawing.Point(6, 20)
        Me.ButtonGSM_BURSTDisable.Name = "ButtonGSM_BURSTDisable"
        Me.ButtonGSM_BURSTDisable.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGSM_BURSTDisable.TabIndex = 0
        Me.ButtonGSM_BURSTDisable.Text = "Disable"
        Me.ButtonGSM_BURSTDisable.UseVisualStyleBackColor = True
        '
        'GroupBoxPHASE
        '
        Me.GroupBoxPHASE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPHASE.Controls.Add(Me.CheckBoxPHASEFormatted)
        Me.GroupBoxPHASE.Controls.Add(Me.TextBoxPHASERecordNumber)
        Me.GroupBoxPHASE.Controls.Add(Me.ComboBoxPHASE)
        Me.GroupBoxPHASE.Controls.Add(Me.ButtonPHASE)
        Me.GroupBoxPHASE.Controls.Add(Me.RadioButtonPHASEGet)
        Me.GroupBoxPHASE.Controls.Add(Me.RadioButtonPHASESet)
        Me.GroupBoxPHASE.Controls.Add(Me.TextBoxPHASEData)
        Me.GroupBoxPHASE.Controls.Add(Me.ButtonPHASEClear)
        Me.GroupBoxPHASE.Controls.Add(Me.LabelPHASERecordNumber)
        Me.GroupBoxPHASE.Controls.Add(Me.LabelPHASEParameter)
        Me.GroupBoxPHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxPHASE.Location = New System.Drawing.Point(2, 381)
        Me.GroupBoxPHASE.Name = "GroupBoxPHASE"
        Me.GroupBoxPHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxPHASE.Size = New System.Drawing.Size(560, 147)
        Me.GroupBoxPHASE.TabIndex = 160
        Me.GroupBoxPHASE.TabStop = False
        Me.GroupBoxPHASE.Text = "PHASE"
        '
        'CheckBoxPHASEFormatted
        '
        Me.CheckBoxPHASEFormatted.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxPHASEFormatted.Name = "CheckBoxPHASEFormatted"
        Me.CheckBoxPHASEFormatted.Size = New System.Drawing.Size(104, 24)
        Me.CheckBoxPHASEFormatted.TabIndex = 43
        Me.CheckBoxPHASEFormatted.Text = "Non-Formatted"
        '
        'TextBoxPHASERecordNumber
        '
        Me.TextBoxPHASERecordNumber.AcceptsReturn = True
        Me.TextBoxPHASERecordNumber.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPHASERecordNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPHASERecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPHASERecordNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPHASERecordNumber.Location = New System.Drawing.Point(512, 24)
        Me.TextBoxPHASERecordNumber.MaxLength = 0
        Me.TextBoxPHASERecordNumber.Name = "TextBoxPHASERecordNumber"
        Me.TextBoxPHASERecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPHASERecordNumber.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxPHASERecordNumber.TabIndex = 42
        '
        'ComboBoxPHASE
        '
        Me.ComboBoxPHASE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPHASE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPHASE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPHASE.Items.AddRange(New Object() {"005B - SEEM_PA_CALIBRATION", "005E - SEEM_AGC_TABLE", "0061 - SEEM_AFC_ADJUST", "0063 - SEEM_DTOA_GAIN_OFFSET", "0064 - SEEM_RTIME_ATOD_PHASING_VALUES", "0065 - SEEM_PA_PHASING_CONFIGURATION", "0078 - SEEM_RF_DEFAULT_SPI", "007B - SEEM_AGC_LUT", "007C - SEEM_PA_EDGE", "007D - SEEM_ANTENNA_SWITCH", "007E - SEEM_RX_IQ_BALANCE", "007F - SEEM_RF_SEQ_MGR", "0080 - SEEM_RF_TA", "0081 - SEEM_SACCH_FACCH_PA_BOOST", "0082 - SEEM_TX_RADIATED_POWER_REDUCTION", "0087 - SEEM_DBG_STACK", "0088 - SEEM_GSM_COMMON", "0089 - SEEM_TX_DBM_TARGET_LUT", "008A - SEEM_TX_POWER_BOOST", "008B - SEEM_PHASE_XTAL", "008C - SEEM_FIR_RAM", "008D - SEEM_RF_COMMON", "9999 - (Manual Entry)"})
        Me.ComboBoxPHASE.Location = New System.Drawing.Point(104, 24)
        Me.ComboBoxPHASE.Name = "ComboBoxPHASE"
        Me.ComboBoxPHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPHASE.Size = New System.Drawing.Size(237, 21)
        Me.ComboBoxPHASE.TabIndex = 6
        Me.ComboBoxPHASE.Text = "Select PHASE Parameter"
        '
        'ButtonPHASE
        '
        Me.ButtonPHASE.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPHASE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPHASE.Location = New System.Drawing.Point(64, 88)
        Me.ButtonPHASE.Name = "ButtonPHASE"
        Me.ButtonPHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPHASE.Size = New System.Drawing.Size(57, 25)
        Me.ButtonPHASE.TabIndex = 5
        Me.ButtonPHASE.Text = "Execute"
        Me.ButtonPHASE.UseVisualStyleBackColor = False
        '
        'RadioButtonPHASEGet
        '
        Me.RadioButtonPHASEGet.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonPHASEGet.Checked = True
        Me.RadioButtonPHASEGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonPHASEGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonPHASEGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonPHASEGet.Location = New System.Drawing.Point(8, 96)
        Me.RadioButtonPHASEGet.Name = "RadioButtonPHASEGet"
        Me.RadioButtonPHASEGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonPHASEGet.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonPHASEGet.TabIndex = 4
        Me.RadioButtonPHASEGet.TabStop = True
        Me.RadioButtonPHASEGet.Text = "Get"
        Me.RadioButtonPHASEGet.UseVisualStyleBackColor = False
        '
        'RadioButtonPHASESet
        '
        Me.RadioButtonPHASESet.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonPHASESet.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonPHASESet.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonPHASESet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonPHASESet.Location = New System.Drawing.Point(8, 80)
        Me.RadioButtonPHASESet.Name = "RadioButtonPHASESet"
        Me.RadioButtonPHASESet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonPHASESet.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonPHASESet.TabIndex = 3
        Me.RadioButtonPHASESet.TabStop = True
        Me.RadioButtonPHASESet.Text = "Set"
        Me.RadioButtonPHASESet.UseVisualStyleBackColor = False
        '
        'TextBoxPHASEData
        '
        Me.TextBoxPHASEData.AcceptsReturn = True
        Me.TextBoxPHASEData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPHASEData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPHASEData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPHASEData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPHASEData.Location = New System.Drawing.Point(208, 56)
        Me.TextBoxPHASEData.MaxLength = 0
        Me.TextBoxPHASEData.Multiline = True
        Me.TextBoxPHASEData.Name = "TextBoxPHASEData"
        Me.TextBoxPHASEData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPHASEData.Size = New System.Drawing.Size(332, 88)
        Me.TextBoxPHASEData.TabIndex = 2
        '
        'ButtonPHASEClear
        '
        Me.ButtonPHASEClear.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPHASEClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPHASEClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPHASEClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPHASEClear.Location = New System.Drawing.Point(144, 88)
        Me.ButtonPHASEClear.Name = "ButtonPHASEClear"
        Me.ButtonPHASEClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPHASEClear.Size = New System.Drawing.Size(41, 25)
        Me.ButtonPHASEClear.TabIndex = 1
        Me.ButtonPHASEClear.Text = "Clear"
        Me.ButtonPHASEClear.UseVisualStyleBackColor = False
        '
        'LabelPHASERecordNumber
        '
        Me.LabelPHASERecordNumber.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPHASERecordNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPHASERecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPHASERecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPHASERecordNumber.Location = New System.Drawing.Point(432, 24)
        Me.LabelPHASERecordNumber.Name = "LabelPHASERecordNumber"
        Me.LabelPHASERecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPHASERecordNumber.Size = New System.Drawing.Size(81, 29)
        Me.LabelPHASERecordNumber.TabIndex = 41
        Me.LabelPHASERecordNumber.Text = "Record Number        (Decimal)"
        '
        'LabelPHASEParameter
        '
        Me.LabelPHASEParameter.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPHASEParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPHASEParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPHASEParameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPHASEParameter.Location = New System.Drawing.Point(8, 24)
        Me.LabelPHASEParameter.Name = "LabelPHASEParameter"
        Me.LabelPHASEParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPHASEParameter.Size = New System.Drawing.Size(100, 14)
        Me.LabelPHASEParameter.TabIndex = 7
        Me.LabelPHASEParameter.Text = "Phase Parameter:"
        '
        'GroupBoxRQ
        '
        Me.GroupBoxRQ.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRQ.Controls.Add(Me.ComboBoxRQ)
        Me.GroupBoxRQ.Controls.Add(Me.ButtonRQ)
        Me.GroupBoxRQ.Controls.Add(Me.TextBoxRQData)
        Me.GroupBoxRQ.Controls.Add(Me.LabelRQData)
        Me.GroupBoxRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRQ.Location = New System.Drawing.Point(329, 253)
        Me.GroupBoxRQ.Name = "GroupBoxRQ"
        Me.GroupBoxRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRQ.Size = New System.Drawing.Size(233, 90)
        Me.GroupBoxRQ.TabIndex = 161
        Me.GroupBoxRQ.TabStop = False
        Me.GroupBoxRQ.Text = "RQ"
        '
        'ComboBoxRQ
        '
        Me.ComboBoxRQ.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxRQ.Items.AddRange(New Object() {"00 - Camp Status", "02 - Smart Battery Data", "03 - Request System Info", "0F - RQIQ", "10 - RQEP", "11 - RQPI", "12 - RQWCS", "13 - RQWDAC", "18 - RQIFS", "19 - RQWPI", "1A - RQRR", "99 - Manual Entry"})
        Me.ComboBoxRQ.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxRQ.Name = "ComboBoxRQ"
        Me.ComboBoxRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxRQ.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxRQ.TabIndex = 151
        Me.ComboBoxRQ.Text = "RQ Parameter"
        '
        'ButtonRQ
        '
        Me.ButtonRQ.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQ.Location = New System.Drawing.Point(160, 16)
        Me.ButtonRQ.Name = "ButtonRQ"
        Me.ButtonRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQ.Size = New System.Drawing.Size(53, 21)
        Me.ButtonRQ.TabIndex = 150
        Me.ButtonRQ.Text = "Execute"
        Me.ButtonRQ.UseVisualStyleBackColor = False
        '
        'TextBoxRQData
        '
        Me.TextBoxRQData.AcceptsReturn = True
        Me.TextBoxRQData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQData.Location = New System.Drawing.Point(40, 48)
        Me.TextBoxRQData.MaxLength = 0
        Me.TextBoxRQData.Multiline = True
        Me.TextBoxRQData.Name = "TextBoxRQData"
        Me.TextBoxRQData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxRQData.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxRQData.TabIndex = 149
        Me.TextBoxRQData.WordWrap = False
        '
        'LabelRQData
        '
        Me.LabelRQData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQData.Location = New System.Drawing.Point(8, 48)
        Me.LabelRQData.Name = "LabelRQData"
        Me.LabelRQData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQData.Size = New System.Drawing.Size(35, 17)
        Me.LabelRQData.TabIndex = 152
        Me.LabelRQData.Text = "Data:"
        Me.LabelRQData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxRQBER
        '
        Me.GroupBoxRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBitsInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBitsCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBERPollOff)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBERPollOn)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBER)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBits)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesError)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBitsInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBitsCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBits)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesError)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesCollected)
        Me.GroupBoxRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRQBER.Location = New System.Drawing.Point(624, 2)
        Me.GroupBoxRQBER.Name = "GroupBoxRQBER"
        Me.GroupBoxRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRQBER.Size = New System.Drawing.Size(177, 216)
        Me.GroupBoxRQBER.TabIndex = 162
        Me.GroupBoxRQBER.TabStop = False
        Me.GroupBoxRQBER.Text = "RQBER"
        '
        'TextBoxRQBERBitsInErrorPercent
        '
        Me.TextBoxRQBERBitsInErrorPercent.AcceptsReturn = True
        Me.TextBoxRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 136)
        Me.TextBoxRQBERBitsInErrorPercent.MaxLength = 0
        Me.TextBoxRQBERBitsInErrorPercent.Name = "TextBoxRQBERBitsInErrorPercent"
        Me.TextBoxRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBitsInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBitsInErrorPercent.TabIndex = 143
        Me.TextBoxRQBERBitsInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERBitsCollected
        '
        Me.TextBoxRQBERBitsCollected.AcceptsReturn = True
        Me.TextBoxRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBitsCollected.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxRQBERBitsCollected.MaxLength = 0
        Me.TextBoxRQBERBitsCollected.Name = "TextBoxRQBERBitsCollected"
        Me.TextBoxRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBitsCollected.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBitsCollected.TabIndex = 141
        Me.TextBoxRQBERBitsCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesInErrorPercent
        '
        Me.TextBoxRQBERFramesInErrorPercent.AcceptsReturn = True
        Me.TextBoxRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesInErrorPercent.Location = New System.Drawing.Point(88, 56)
        Me.TextBoxRQBERFramesInErrorPercent.MaxLength = 0
        Me.TextBoxRQBERFramesInErrorPercent.Name = "TextBoxRQBERFramesInErrorPercent"
        Me.TextBoxRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesInErrorPercent.TabIndex = 139
        Me.TextBoxRQBERFramesInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRQBERPollOff
        '
        Me.ButtonRQBERPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBERPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBERPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBERPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBERPollOff.Location = New System.Drawing.Point(80, 192)
        Me.ButtonRQBERPollOff.Name = "ButtonRQBERPollOff"
        Me.ButtonRQBERPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBERPollOff.Size = New System.Drawing.Size(57, 21)
        Me.ButtonRQBERPollOff.TabIndex = 138
        Me.ButtonRQBERPollOff.Text = "Stop Poll "
        Me.ButtonRQBERPollOff.UseVisualStyleBackColor = False
        '
        'ButtonRQBERPollOn
        '
        Me.ButtonRQBERPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBERPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBERPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBERPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBERPollOn.Location = New System.Drawing.Point(80, 172)
        Me.ButtonRQBERPollOn.Name = "ButtonRQBERPollOn"
        Me.ButtonRQBERPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBERPollOn.Size = New System.Drawing.Size(57, 21)
        Me.ButtonRQBERPollOn.TabIndex = 137
        Me.ButtonRQBERPollOn.Text = "Start Poll "
        Me.ButtonRQBERPollOn.UseVisualStyleBackColor = False
        '
        'ButtonRQBER
        '
        Me.ButtonRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBER.Location = New System.Drawing.Point(8, 184)
        Me.ButtonRQBER.Name = "ButtonRQBER"
        Me.ButtonRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBER.Size = New System.Drawing.Size(64, 21)
        Me.ButtonRQBER.TabIndex = 31
        Me.ButtonRQBER.Text = "Get Single "
        Me.ButtonRQBER.UseVisualStyleBackColor = False
        '
        'TextBoxRQBERBits
        '
        Me.TextBoxRQBERBits.AcceptsReturn = True
        Me.TextBoxRQBERBits.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBits.Location = New System.Drawing.Point(8, 149)
        Me.TextBoxRQBERBits.MaxLength = 0
        Me.TextBoxRQBERBits.Name = "TextBoxRQBERBits"
        Me.TextBoxRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBits.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBits.TabIndex = 30
        Me.TextBoxRQBERBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesError
        '
        Me.TextBoxRQBERFramesError.AcceptsReturn = True
        Me.TextBoxRQBERFramesError.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesError.Location = New System.Drawing.Point(8, 70)
        Me.TextBoxRQBERFramesError.MaxLength = 0
        Me.TextBoxRQBERFramesError.Name = "TextBoxRQBERFramesError"
        Me.TextBoxRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesError.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesError.TabIndex = 29
        Me.TextBoxRQBERFramesError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesCollected
        '
        Me.TextBoxRQBERFramesCollected.AcceptsReturn = True
        Me.TextBoxRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesCollected.Location = New System.Drawing.Point(8, 32)
        Me.TextBoxRQBERFramesCollected.MaxLength = 0
        Me.TextBoxRQBERFramesCollected.Name = "TextBoxRQBERFramesCollected"
        Me.TextBoxRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesCollected.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesCollected.TabIndex = 28
        Me.TextBoxRQBERFramesCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRQBERBitsInErrorPercent
        '
        Me.LabelRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 120)
        Me.LabelRQBERBitsInErrorPercent.Name = "LabelRQBERBitsInErrorPercent"
        Me.LabelRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBitsInErrorPercent.Size = New System.Drawing.Size(72, 17)
        Me.LabelRQBERBitsInErrorPercent.TabIndex = 144
        Me.LabelRQBERBitsInErrorPercent.Text = "Bits in Error %"
        '
        'LabelRQBERBitsCollected
        '
        Me.LabelRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBitsCollected.Location = New System.Drawing.Point(8, 96)
        Me.LabelRQBERBitsCollected.Name = "LabelRQBERBitsCollected"
        Me.LabelRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBitsCollected.Size = New System.Drawing.Size(72, 17)
        Me.LabelRQBERBitsCollected.TabIndex = 142
        Me.LabelRQBERBitsCollected.Text = "Bits Collected"
        '
        'LabelRQBERFramesInErrorPercent
        '
        Me.LabelRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesInErrorPercent.Location = New System.Drawing.Point(85, 40)
        Me.LabelRQBERFramesInErrorPercent.Name = "LabelRQBERFramesInErrorPercent"
        Me.LabelRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesInErrorPercent.Size = New System.Drawing.Size(90, 17)
        Me.LabelRQBERFramesInErrorPercent.TabIndex = 140
        Me.LabelRQBERFramesInErrorPercent.Text = "Frames in Error %"
        '
        'LabelRQBERBits
        '
        Me.LabelRQBERBits.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBits.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBits.Location = New System.Drawing.Point(8, 133)
        Me.LabelRQBERBits.Name = "LabelRQBERBits"
        Me.LabelRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBits.Size = New System.Drawing.Size(64, 17)
        Me.LabelRQBERBits.TabIndex = 34
        Me.LabelRQBERBits.Text = "Bits in Error"
        '
        'LabelRQBERFramesError
        '
        Me.LabelRQBERFramesError.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesError.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesError.Location = New System.Drawing.Point(8, 54)
        Me.LabelRQBERFramesError.Name = "LabelRQBERFramesError"
        Me.LabelRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesError.Size = New System.Drawing.Size(80, 17)
        Me.LabelRQBERFramesError.TabIndex = 33
        Me.LabelRQBERFramesError.Text = "Frames in Error"
        '
        'LabelRQBERFramesCollected
        '
        Me.LabelRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesCollected.Location = New System.Drawing.Point(8, 16)
        Me.LabelRQBERFramesCollected.Name = "LabelRQBERFramesCollected"
        Me.LabelRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesCollected.Size = New System.Drawing.Size(88, 17)
        Me.LabelRQBERFramesCollected.TabIndex = 32
        Me.LabelRQBERFramesCollected.Text = "Frames Collected"
        '
        'GroupBoxRSSI_RSCP
        '
        Me.GroupBoxRSSI_RSCP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.ComboBoxRSSI_RSCP)
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.TextBoxRSSI_RSCP)
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.ButtonRSSI_RSCP)
        Me.GroupBoxRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRSSI_RSCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRSSI_RSCP.Location = New System.Drawing.Point(178, 298)
        Me.GroupBoxRSSI_RSCP.Name = "GroupBoxRSSI_RSCP"
        Me.GroupBoxRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRSSI_RSCP.Size = New System.Drawing.Size(129, 68)
        Me.GroupBoxRSSI_RSCP.TabIndex = 163
        Me.GroupBoxRSSI_RSCP.TabStop = False
        Me.GroupBoxRSSI_RSCP.Text = "RSSI_RSCP"
        '
        'ComboBoxRSSI_RSCP
        '
        Me.ComboBoxRSSI_RSCP.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxRSSI_RSCP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRSSI_RSCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxRSSI_RSCP.Items.AddRange(New Object() {"00 - RSSI_RAW", "01 - RSSI_COMP", "02 - RSCP", "03 - LNA", "04 - RSSI2_RAW", "05 - RSSI_RAW_DIVERSITY", "06 - RSSI_COM_DIVERSITY", "FF - ALL"})
        Me.ComboBoxRSSI_RSCP.Location = New System.Drawing.Point(4, 14)
        Me.ComboBoxRSSI_RSCP.Name = "ComboBoxRSSI_RSCP"
        Me.ComboBoxRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxRSSI_RSCP.Size = New System.Drawing.Size(117, 21)
        Me.ComboBoxRSSI_RSCP.TabIndex = 136
        '
        'TextBoxRSSI_RSCP
        '
        Me.TextBoxRSSI_RSCP.AcceptsReturn = True
        Me.TextBoxRSSI_RSCP.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRSSI_RSCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRSSI_RSCP.Location = New System.Drawing.Point(4, 40)
        Me.TextBoxRSSI_RSCP.MaxLength = 0
        Me.TextBoxRSSI_RSCP.Name = "TextBoxRSSI_RSCP"
        Me.TextBoxRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRSSI_RSCP.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxRSSI_RSCP.TabIndex = 135
        '
        'ButtonRSSI_RSCP
        '
        Me.ButtonRSSI_RSCP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRSSI_RSCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRSSI_RSCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRSSI_RSCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRSSI_RSCP.Location = New System.Drawing.Point(87, 40)
        Me.ButtonRSSI_RSCP.Name = "ButtonRSSI_RSCP"
        Me.ButtonRSSI_RSCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRSSI_RSCP.Size = New System.Drawing.Size(37, 19)
        Me.ButtonRSSI_RSCP.TabIndex = 134
        Me.ButtonRSSI_RSCP.Text = "Get"
        Me.ButtonRSSI_RSCP.UseVisualStyleBackColor = False
        '
        'GroupBoxSCMP
        '
        Me.GroupBoxSCMP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSCMP.Controls.Add(Me.TextBoxSCMPChannel)
        Me.GroupBoxSCMP.Controls.Add(Me.ButtonSCMPStop)
        Me.GroupBoxSCMP.Controls.Add(Me.ButtonSCMPInit)
        Me.GroupBoxSCMP.Controls.Add(Me.LabelSCMPChannel)
        Me.GroupBoxSCMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSCMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSCMP.Location = New System.Drawing.Point(4, 211)
        Me.GroupBoxSCMP.Name = "GroupBoxSCMP"
        Me.GroupBoxSCMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSCMP.Size = New System.Drawing.Size(81, 81)
        Me.GroupBoxSCMP.TabIndex = 164
        Me.GroupBoxSCMP.TabStop = False
        Me.GroupBoxSCMP.Text = "SCMP"
        '
        'TextBoxSCMPChannel
        '
        Me.TextBoxSCMPChannel.AcceptsReturn = True
        Me.TextBoxSCMPChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSCMPChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSCMPChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSCMPChannel.Location = New System.Drawing.Point(16, 56)
        Me.TextBoxSCMPChannel.MaxLength = 4
        Me.TextBoxSCMPChannel.Name = "TextBoxSCMPChannel"
        Me.TextBoxSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSCMPChannel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxSCMPChannel.TabIndex = 31
        Me.TextBoxSCMPChannel.Text = "0"
        Me.TextBoxSCMPChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSCMPStop
        '
        Me.ButtonSCMPStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSCMPStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSCMPStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSCMPStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSCMPStop.Location = New System.Drawing.Point(40, 16)
        Me.ButtonSCMPStop.Name = "ButtonSCMPStop"
        Me.ButtonSCMPStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSCMPStop.Size = New System.Drawing.Size(37, 21)
        Me.ButtonSCMPStop.TabIndex = 30
        Me.ButtonSCMPStop.Text = "Stop"
        Me.ButtonSCMPStop.UseVisualStyleBackColor = False
        '
        'ButtonSCMPInit
        '
        Me.ButtonSCMPInit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSCMPInit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSCMPInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSCMPInit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSCMPInit.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSCMPInit.Name = "ButtonSCMPInit"
        Me.ButtonSCMPInit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSCMPInit.Size = New System.Drawing.Size(33, 21)
        Me.ButtonSCMPInit.TabIndex = 29
        Me.ButtonSCMPInit.Text = "INIT"
        Me.ButtonSCMPInit.UseVisualStyleBackColor = False
        '
        'LabelSCMPChannel
        '
        Me.LabelSCMPChannel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSCMPChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSCMPChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSCMPChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSCMPChannel.Location = New System.Drawing.Point(16, 40)
        Me.LabelSCMPChannel.Name = "LabelSCMPChannel"
        Me.LabelSCMPChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSCMPChannel.Size = New System.Drawing.Size(50, 17)
        Me.LabelSCMPChannel.TabIndex = 32
        Me.LabelSCMPChannel.Text = "Channel:"
        Me.LabelSCMPChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBoxSET_RF_PWR
        '
        Me.GroupBoxSET_RF_PWR.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.CheckBoxSetRfPowerPALevelDBM)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.TextBoxSetRFPowerPALevel)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.ButtonSET_RF_PWR)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.LabelSET_RF_PWRPALevel)
        Me.GroupBoxSET_RF_PWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSET_RF_PWR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSET_RF_PWR.Location = New System.Drawing.Point(91, 219)
        Me.GroupBoxSET_RF_PWR.Name = "GroupBoxSET_RF_PWR"
        Me.GroupBoxSET_RF_PWR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSET_RF_PWR.Size = New System.Drawing.Size(121, 73)
        Me.GroupBoxSET_RF_PWR.TabIndex = 165
        Me.GroupBoxSET_RF_PWR.TabStop = False
        Me.GroupBoxSET_RF_PWR.Text = "SET_RF_PWR"
        '
        'CheckBoxSetRfPowerPALevelDBM
        '
        Me.CheckBoxSetRfPowerPALevelDBM.Location = New System.Drawing.Point(58, 41)
        Me.CheckBoxSetRfPowerPALevelDBM.Name = "CheckBoxSetRfPowerPALevelDBM"
        Me.CheckBoxSetRfPowerPALevelDBM.Size = New System.Drawing.Size(57, 18)
        Me.CheckBoxSetRfPowerPALevelDBM.TabIndex = 154
        Me.CheckBoxSetRfPowerPALevelDBM.Text = "dBm?"
        '
        'TextBoxSetRFPowerPALevel
        '
        Me.TextBoxSetRFPowerPALevel.AcceptsReturn = True
        Me.TextBoxSetRFPowerPALevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetRFPowerPALevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetRFPowerPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetRFPowerPALevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetRFPowerPALevel.Location = New System.Drawing.Point(58, 17)
        Me.TextBoxSetRFPowerPALevel.MaxLength = 0
        Me.TextBoxSetRFPowerPALevel.Name = "TextBoxSetRFPowerPALevel"
        Me.TextBoxSetRFPowerPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetRFPowerPALevel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxSetRFPowerPALevel.TabIndex = 153
        Me.TextBoxSetRFPowerPALevel.Text = "0"
        Me.TextBoxSetRFPowerPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSET_RF_PWR
        '
        Me.ButtonSET_RF_PWR.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSET_RF_PWR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSET_RF_PWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSET_RF_PWR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSET_RF_PWR.Location = New System.Drawing.Point(9, 48)
        Me.ButtonSET_RF_PWR.Name = "ButtonSET_RF_PWR"
        Me.ButtonSET_RF_PWR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSET_RF_PWR.Size = New System.Drawing.Size(41, 21)
        Me.ButtonSET_RF_PWR.TabIndex = 20
        Me.ButtonSET_RF_PWR.Text = "Set"
        Me.ButtonSET_RF_PWR.UseVisualStyleBackColor = False
        '
        'LabelSET_RF_PWRPALevel
        '
        Me.LabelSET_RF_PWRPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSET_RF_PWRPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSET_RF_PWRPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSET_RF_PWRPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSET_RF_PWRPALevel.Location = New System.Drawing.Point(8, 16)
        Me.LabelSET_RF_PWRPALevel.Name = "LabelSET_RF_PWRPALevel"
        Me.LabelSET_RF_PWRPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSET_RF_PWRPALevel.Size = New System.Drawing.Size(33, 33)
        Me.LabelSET_RF_PWRPALevel.TabIndex = 22
        Me.LabelSET_RF_PWRPALevel.Text = "PA Level"
        Me.LabelSET_RF_PWRPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBoxTLPB
        '
        Me.GroupBoxTLPB.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTLPB.Controls.Add(Me.NumericUpDownTLPBPALevel)
        Me.GroupBoxTLPB.Controls.Add(Me.TextBoxTLPBTimeSlot)
        Me.GroupBoxTLPB.Controls.Add(Me.TextBoxTLPBChannel)
        Me.GroupBoxTLPB.Controls.Add(Me.ButtonTLPBStop)
        Me.GroupBoxTLPB.Controls.Add(Me.ButtonTLPBStart)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBTimeSlot)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBPALevel)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBChannel)
        Me.GroupBoxTLPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTLPB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTLPB.Location = New System.Drawing.Point(4, 292)
        Me.GroupBoxTLPB.Name = "GroupBoxTLPB"
        Me.GroupBoxTLPB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTLPB.Size = New System.Drawing.Size(161, 89)
        Me.GroupBoxTLPB.TabIndex = 155
        Me.GroupBoxTLPB.TabStop = False
        Me.GroupBoxTLPB.Text = "TLPB"
        '
        'NumericUpDownTLPBPALevel
        '
        Me.NumericUpDownTLPBPALevel.Location = New System.Drawing.Point(112, 32)
        Me.NumericUpDownTLPBPALevel.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.NumericUpDownTLPBPALevel.Name = "NumericUpDownTLPBPALevel"
        Me.NumericUpDownTLPBPALevel.Size = New System.Drawing.Size(40, 18)
        Me.NumericUpDownTLPBPALevel.TabIndex = 62
        Me.NumericUpDownTLPBPALevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTLPBTimeSlot
        '
        Me.TextBoxTLPBTimeSlot.AcceptsReturn = True
        Me.TextBoxTLPBTimeSlot.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTLPBTimeSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTLPBTimeSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTLPBTimeSlot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTLPBTimeSlot.Location = New System.Drawing.Point(120, 56)
        Me.TextBoxTLPBTimeSlot.MaxLength = 1
        Me.TextBoxTLPBTimeSlot.Name = "TextBoxTLPBTimeSlot"
        Me.TextBoxTLPBTimeSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTLPBTimeSlot.Size = New System.Drawing.Size(17, 20)
        Me.TextBoxTLPBTimeSlot.TabIndex = 60
        Me.TextBoxTLPBTimeSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTLPBChannel
        '
        Me.TextBoxTLPBChannel.AcceptsReturn = True
        Me.TextBoxTLPBChannel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTLPBChannel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTLPBChannel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTLPBChannel.Location = New System.Drawing.Point(52, 32)
        Me.TextBoxTLPBChannel.MaxLength = 4
        Me.TextBoxTLPBChannel.Name = "TextBoxTLPBChannel"
        Me.TextBoxTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTLPBChannel.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxTLPBChannel.TabIndex = 34
        Me.TextBoxTLPBChannel.Text = "0"
        Me.TextBoxTLPBChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonTLPBStop
        '
        Me.ButtonTLPBStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTLPBStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTLPBStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTLPBStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTLPBStop.Location = New System.Drawing.Point(6, 36)
        Me.ButtonTLPBStop.Name = "ButtonTLPBStop"
        Me.ButtonTLPBStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTLPBStop.Size = New System.Drawing.Size(40, 21)
        Me.ButtonTLPBStop.TabIndex = 35
        Me.ButtonTLPBStop.Text = "Stop"
        Me.ButtonTLPBStop.UseVisualStyleBackColor = False
        '
        'ButtonTLPBStart
        '
        Me.ButtonTLPBStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTLPBStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTLPBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTLPBStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTLPBStart.Location = New System.Drawing.Point(6, 16)
        Me.ButtonTLPBStart.Name = "ButtonTLPBStart"
        Me.ButtonTLPBStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTLPBStart.Size = New System.Drawing.Size(40, 21)
        Me.ButtonTLPBStart.TabIndex = 36
        Me.ButtonTLPBStart.Text = "Start"
        Me.ButtonTLPBStart.UseVisualStyleBackColor = False
        '
        'LabelTLPBTimeSlot
        '
        Me.LabelTLPBTimeSlot.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTLPBTimeSlot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTLPBTimeSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTLPBTimeSlot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTLPBTimeSlot.Location = New System.Drawing.Point(16, 56)
        Me.LabelTLPBTimeSlot.Name = "LabelTLPBTimeSlot"
        Me.LabelTLPBTimeSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTLPBTimeSlot.Size = New System.Drawing.Size(105, 27)
        Me.LabelTLPBTimeSlot.TabIndex = 61
        Me.LabelTLPBTimeSlot.Text = "Time Slot (if required)  Valid Entries are 1-8"
        '
        'LabelTLPBPALevel
        '
        Me.LabelTLPBPALevel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTLPBPALevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTLPBPALevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTLPBPALevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTLPBPALevel.Location = New System.Drawing.Point(104, 12)
        Me.LabelTLPBPALevel.Name = "LabelTLPBPALevel"
        Me.LabelTLPBPALevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTLPBPALevel.Size = New System.Drawing.Size(55, 17)
        Me.LabelTLPBPALevel.TabIndex = 40
        Me.LabelTLPBPALevel.Text = "PA Level"
        Me.LabelTLPBPALevel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelTLPBChannel
        '
        Me.LabelTLPBChannel.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTLPBChannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTLPBChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTLPBChannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTLPBChannel.Location = New System.Drawing.Point(52, 16)
        Me.LabelTLPBChannel.Name = "LabelTLPBChannel"
        Me.LabelTLPBChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTLPBChannel.Size = New System.Drawing.Size(41, 17)
        Me.LabelTLPBChannel.TabIndex = 37
        Me.LabelTLPBChannel.Text = "Channel:"
        Me.LabelTLPBChannel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBoxWRITE_DA
        '
        Me.GroupBoxWRITE_DA.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWRITE_DA.Controls.Add(Me.ButtonWRITE_DA)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.TextBoxWRITE_DAData)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.ComboBoxWRITE_DA)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.LabelWRITE_DAData)
        Me.GroupBoxWRITE_DA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWRITE_DA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWRITE_DA.Location = New System.Drawing.Point(568, 221)
        Me.GroupBoxWRITE_DA.Name = "GroupBoxWRITE_DA"
        Me.GroupBoxWRITE_DA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWRITE_DA.Size = New System.Drawing.Size(201, 65)
        Me.GroupBoxWRITE_DA.TabIndex = 166
        Me.GroupBoxWRITE_DA.TabStop = False
        Me.GroupBoxWRITE_DA.Text = "WRITE_DA"
        '
        'ButtonWRITE_DA
        '
        Me.ButtonWRITE_DA.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWRITE_DA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWRITE_DA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWRITE_DA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWRITE_DA.Location = New System.Drawing.Point(120, 41)
        Me.ButtonWRITE_DA.Name = "ButtonWRITE_DA"
        Me.ButtonWRITE_DA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWRITE_DA.Size = New System.Drawing.Size(73, 19)
        Me.ButtonWRITE_DA.TabIndex = 27
        Me.ButtonWRITE_DA.Text = "Execute"
        Me.ButtonWRITE_DA.UseVisualStyleBackColor = False
        '
        'TextBoxWRITE_DAData
        '
        Me.TextBoxWRITE_DAData.AcceptsReturn = True
        Me.TextBoxWRITE_DAData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWRITE_DAData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWRITE_DAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWRITE_DAData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWRITE_DAData.Location = New System.Drawing.Point(40, 40)
        Me.TextBoxWRITE_DAData.MaxLength = 0
        Me.TextBoxWRITE_DAData.Name = "TextBoxWRITE_DAData"
        Me.TextBoxWRITE_DAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWRITE_DAData.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxWRITE_DAData.TabIndex = 26
        '
        'ComboBoxWRITE_DA
        '
        Me.ComboBoxWRITE_DA.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWRITE_DA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWRITE_DA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWRITE_DA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWRITE_DA.Items.AddRange(New Object() {"12 - Charge Control", "13 - Charge Reg. Volt", "99 - Manual Entry"})
        Me.ComboBoxWRITE_DA.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxWRITE_DA.Name = "ComboBoxWRITE_DA"
        Me.ComboBoxWRITE_DA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWRITE_DA.Size = New System.Drawing.Size(185, 21)
        Me.ComboBoxWRITE_DA.TabIndex = 24
        Me.ComboBoxWRITE_DA.Text = "Select DA Parameter"
        '
        'LabelWRITE_DAData
        '
        Me.LabelWRITE_DAData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWRITE_DAData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWRITE_DAData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWRITE_DAData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWRITE_DAData.Location = New System.Drawing.Point(8, 44)
        Me.LabelWRITE_DAData.Name = "LabelWRITE_DAData"
        Me.LabelWRITE_DAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWRITE_DAData.Size = New System.Drawing.Size(35, 17)
        Me.LabelWRITE_DAData.TabIndex = 25
        Me.LabelWRITE_DAData.Text = "Data:"
        Me.LabelWRITE_DAData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FormCommon_P2K_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxWRITE_DA)
        Me.Controls.Add(Me.GroupBoxTLPB)
        Me.Controls.Add(Me.GroupBoxSET_RF_PWR)
        Me.Controls.Add(Me.GroupBoxSCMP)
        Me.Controls.Add(Me.GroupBoxRSSI_RSCP)
        Me.Controls.Add(Me.GroupBoxRQBER)
        Me.Controls.Add(Me.GroupBoxRQ)
        Me.Controls.Add(Me.GroupBoxPHASE)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxMisc)
        Me.Controls.Add(Me.GroupBoxEGPM)
        Me.Controls.Add(Me.GroupBoxCall)
        Me.Controls.Add(Me.GroupBoxAD_CONV)
        Me.Controls.Add(Me.GroupBoxCARRIER)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "FormCommon_P2K_1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBoxCARRIER.ResumeLayout(False)
        Me.GroupBoxCARRIER.PerformLayout()
        Me.GroupBoxAD_CONV.ResumeLayout(False)
        Me.GroupBoxAD_CONV.PerformLayout()
        Me.GroupBoxCall.ResumeLayout(False)
        Me.GroupBoxEGPM.ResumeLayout(False)
        Me.GroupBoxMisc.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxPHASE.ResumeLayout(False)
        Me.GroupBoxPHASE.PerformLayout()
        Me.GroupBoxRQ.ResumeLayout(False)
        Me.GroupBoxRQ.PerformLayout()
        Me.GroupBoxRQBER.ResumeLayout(False)
        Me.GroupBoxRQBER.PerformLayout()
        Me.GroupBoxRSSI_RSCP.ResumeLayout(False)
        Me.GroupBoxRSSI_RSCP.PerformLayout()
        Me.GroupBoxSCMP.ResumeLayout(False)
        Me.GroupBoxSCMP.PerformLayout()
        Me.GroupBoxSET_RF_PWR.ResumeLayout(False)
        Me.GroupBoxSET_RF_PWR.PerformLayout()
        Me.GroupBoxTLPB.ResumeLayout(False)
        Me.GroupBoxTLPB.PerformLayout()
        CType(Me.NumericUpDownTLPBPALevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxWRITE_DA.ResumeLayout(False)
        Me.GroupBoxWRITE_DA.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
