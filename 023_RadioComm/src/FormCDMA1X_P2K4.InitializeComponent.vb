Partial Public Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelWLANQueryCalTxBiasValue = New System.Windows.Forms.Label
        Me.TextBoxWLANQueryCalTxBiasValue = New System.Windows.Forms.TextBox
        Me.LabelWLANQueryCalTxGainValue = New System.Windows.Forms.Label
        Me.TextBoxWLANQueryCalTxGainValue = New System.Windows.Forms.TextBox
        Me.LabelWLANQueryCalQValue = New System.Windows.Forms.Label
        Me.TextBoxWLANQueryCalQValue = New System.Windows.Forms.TextBox
        Me.LabelWLANQueryCalIValue = New System.Windows.Forms.Label
        Me.TextBoxWLANQueryCalIValue = New System.Windows.Forms.TextBox
        Me.ButtonWLANQueryCalValues = New System.Windows.Forms.Button
        Me.GroupBoxWLANMAPITx = New System.Windows.Forms.GroupBox
        Me.TextBoxWLANMAPITxMACAddress = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxPwrConfig = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxPwrConfig = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxPwrMode = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxPwrMode = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxLNAConfig = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxLNAConfig = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxPAConfig = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxPAConfig = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxChannel = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxChannel = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxDwellTime = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxDwellTime = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxPowerAmpBias = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxPowerAmpBias = New System.Windows.Forms.TextBox
        Me.ComboBoxWLANMAPITxUseDcf = New System.Windows.Forms.ComboBox
        Me.ComboBoxWLANMAPITxMulticast = New System.Windows.Forms.ComboBox
        Me.ButtonWLANMAPITxSet = New System.Windows.Forms.Button
        Me.ComboBoxWLANMAPITxPreambleType = New System.Windows.Forms.ComboBox
        Me.LabelWLANMAPITxPowerAmpGain = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxPowerAmpGain = New System.Windows.Forms.TextBox
        Me.ComboBoxWLANMAPITxDataRate = New System.Windows.Forms.ComboBox
        Me.LabelWLANMAPITxMACAddress = New System.Windows.Forms.Label
        Me.LabelWLANMAPITxFrameLength = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxFrameLength = New System.Windows.Forms.TextBox
        Me.LabelWLANMAPITxDelay = New System.Windows.Forms.Label
        Me.TextBoxWLANMAPITxDelay = New System.Windows.Forms.TextBox
        Me.ComboBoxWLANMAPITxFrameType = New System.Windows.Forms.ComboBox
        Me.ButtonWLANMAPITxGet = New System.Windows.Forms.Button
        Me.GroupBoxWLANSetAttributes = New System.Windows.Forms.GroupBox
        Me.ComboBoxWLANSetAttributesMode = New System.Windows.Forms.ComboBox
        Me.ComboBoxWLANSetAttributesDataRate = New System.Windows.Forms.ComboBox
        Me.LabelWLANSetAttrChannel = New System.Windows.Forms.Label
        Me.TextBoxWLANSetAttrChannel = New System.Windows.Forms.TextBox
        Me.ComboBoxWLANSetAttributesWaveform = New System.Windows.Forms.ComboBox
        Me.ButtonWLANSetAttributes = New System.Windows.Forms.Button
        Me.GroupBoxWLANGetRSSI = New System.Windows.Forms.GroupBox
        Me.LabelWLANGetRSSIAvgNF = New System.Windows.Forms.Label
        Me.TextBoxWLANGetRSSIAvgNF = New System.Windows.Forms.TextBox
        Me.LabelWLANGetRSSIAvgSNR = New System.Windows.Forms.Label
        Me.TextBoxWLANGetRSSIAvgSNR = New System.Windows.Forms.TextBox
        Me.LabelWLANGetRSSICalcRssi = New System.Windows.Forms.Label
        Me.TextBoxWLANGetRSSICalcRSSI = New System.Windows.Forms.TextBox
        Me.LabelWLANGetRSSINmbrSamples = New System.Windows.Forms.Label
        Me.TextBoxWLANGetRSSINmbrSamples = New System.Windows.Forms.TextBox
        Me.ButtonWLANGetRSSI = New System.Windows.Forms.Button
        Me.GroupBoxWLANSetELPMode = New System.Windows.Forms.GroupBox
        Me.ComboBoxWLANELPMode = New System.Windows.Forms.ComboBox
        Me.ButtonWLANSetELPMode = New System.Windows.Forms.Button
        Me.GroupBoxWLANStartPacketCounter = New System.Windows.Forms.GroupBox
        Me.LabelWLANStartPacketCounterChannel = New System.Windows.Forms.Label
        Me.TextBoxWLANStartPacketCounterChannel = New System.Windows.Forms.TextBox
        Me.ButtonWLANStartPacktCounter = New System.Windows.Forms.Button
        Me.GroupBoxWLANMACAddr = New System.Windows.Forms.GroupBox
        Me.TextBoxWLANMacAddr6 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANMacAddr5 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANMacAddr4 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANMacAddr3 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANMacAddr2 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANMacAddr1 = New System.Windows.Forms.TextBox
        Me.ButtonWLANMACAddrWrite = New System.Windows.Forms.Button
        Me.ButtonWLANMACAddrRead = New System.Windows.Forms.Button
        Me.GroupBoxWLANPowerDown = New System.Windows.Forms.GroupBox
        Me.ButtonWLANPowerDown = New System.Windows.Forms.Button
        Me.GroupBoxWLANStartRSSI = New System.Windows.Forms.GroupBox
        Me.LabelWLANStartRSSIChannel = New System.Windows.Forms.Label
        Me.TextBoxWLANStartRSSIChannel = New System.Windows.Forms.TextBox
        Me.ButtonWLANStartRSSI = New System.Windows.Forms.Button
        Me.GroupBoxWLANGetPacketCounter = New System.Windows.Forms.GroupBox
        Me.LabelWLANGetPacketCounterBad = New System.Windows.Forms.Label
        Me.TextBoxWLANGetPacketCounterBad = New System.Windows.Forms.TextBox
        Me.LabelWLANGetPacketCounterGood = New System.Windows.Forms.Label
        Me.TextBoxWLANGetPacketCounterGood = New System.Windows.Forms.TextBox
        Me.ButtonWLANGetPacketCounter = New System.Windows.Forms.Button
        Me.GroupBoxWLANReset = New System.Windows.Forms.GroupBox
        Me.ButtonWLANReset = New System.Windows.Forms.Button
        Me.GroupBoxWLANScan = New System.Windows.Forms.GroupBox
        Me.TextBoxWLANScanMacAddr6 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANScanMacAddr5 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANScanMacAddr4 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANScanMacAddr3 = New System.Windows.Forms.TextBox
        Me.TextBoxWLANScanMacAddr2 = New System.Windows.Forms.TextBox
        Me.ButtonWLANSCANALL = New System.Windows.Forms.Button
        Me.RichTextBoxWLANScan = New System.Windows.Forms.RichTextBox
        Me.LabelWLANScanChanList14 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList14 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList13 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList13 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList12 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList12 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList11 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList11 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList10 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList10 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList9 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList9 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList8 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList8 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList7 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList7 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList6 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList6 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList5 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList5 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList4 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList4 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList3 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList3 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList2 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList2 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanChanList1 = New System.Windows.Forms.Label
        Me.TextBoxWLANScanChanList1 = New System.Windows.Forms.TextBox
        Me.LabelWLANScanMaxChanTime = New System.Windows.Forms.Label
        Me.TextBoxWLANScanMaxChanTime = New System.Windows.Forms.TextBox
        Me.LabelWLANScanMinChanTime = New System.Windows.Forms.Label
        Me.TextBoxWLANScanMinChanTime = New System.Windows.Forms.TextBox
        Me.LabelWLANScanProbeDelay = New System.Windows.Forms.Label
        Me.TextBoxWLANScanProbeDelay = New System.Windows.Forms.TextBox
        Me.LabelWLANScanMacAddress = New System.Windows.Forms.Label
        Me.TextBoxWLANScanMacAddr1 = New System.Windows.Forms.TextBox
        Me.ButtonWLANScanandAssociate = New System.Windows.Forms.Button
        Me.GroupBoxWLANGetAttributes = New System.Windows.Forms.GroupBox
        Me.LabelWLANGetAttrDataRate = New System.Windows.Forms.Label
        Me.LabelWLANGetAttrOutputPower = New System.Windows.Forms.Label
        Me.LabelWLANGetAttrChannel = New System.Windows.Forms.Label
        Me.LabelWLANGetAttrWaveform = New System.Windows.Forms.Label
        Me.ButtonWLANGetAttributes = New System.Windows.Forms.Button
        Me.GroupBoxWLANDLFW = New System.Windows.Forms.GroupBox
        Me.ButtonWLANDLNormalFWBackground = New System.Windows.Forms.Button
        Me.ButtonWLANDLTestFWBackground = New System.Windows.Forms.Button
        Me.ButtonWLANDLNormalFW = New System.Windows.Forms.Button
        Me.ButtonWLANDLTestFW = New System.Windows.Forms.Button
        Me.GroupBoxWLANNumbrFrames = New System.Windows.Forms.GroupBox
        Me.LabelWLANNumberFrames = New System.Windows.Forms.Label
        Me.TextBoxWLANNumberFrames = New System.Windows.Forms.TextBox
        Me.ButtonWLANSetNumberFrames = New System.Windows.Forms.Button
        Me.GroupBoxWLANAdjCalOff = New System.Windows.Forms.GroupBox
        Me.LabelWLANAdjCalOff2 = New System.Windows.Forms.Label
        Me.TextBoxWLANAdjCalOff2 = New System.Windows.Forms.TextBox
        Me.LabelWLANAdjCalOff1 = New System.Windows.Forms.Label
        Me.TextBoxWLANAdjCalOff1 = New System.Windows.Forms.TextBox
        Me.ButtonWLANAdjCalOff = New System.Windows.Forms.Button
        Me.GroupBoxWLANStorePhasing = New System.Windows.Forms.GroupBox
        Me.ButtonWLANStorePhasingMaxPwr = New System.Windows.Forms.Button
        Me.ButtonWLANStorePhasingIQ = New System.Windows.Forms.Button
        Me.GroupBoxWLAN_NVS_FILE_DATA = New System.Windows.Forms.GroupBox
        Me.LabelWLAN_NVS_FILE_DATASize = New System.Windows.Forms.Label
        Me.TextBoxWLAN_NVS_FILE_DATASize = New System.Windows.Forms.TextBox
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA = New System.Windows.Forms.Button
        Me.LabelWLAN_NVS_FILE_DATAValue = New System.Windows.Forms.Label
        Me.TextBoxWLAN_NVS_FILE_DATAValue = New System.Windows.Forms.TextBox
        Me.LabelWLAN_NVS_FILE_DATAddress = New System.Windows.Forms.Label
        Me.TextBoxWLAN_NVS_FILE_DATAAddress = New System.Windows.Forms.TextBox
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA = New System.Windows.Forms.Button
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL = New System.Windows.Forms.GroupBox
        Me.ButtonWLAN_QUERY_TI_REGISTER = New System.Windows.Forms.Button
        Me.LabelWLAN_TI_REGISTER_CONTROLValue = New System.Windows.Forms.Label
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue = New System.Windows.Forms.TextBox
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress = New System.Windows.Forms.Label
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress = New System.Windows.Forms.TextBox
        Me.ButtonWLAN_WRITE_TI_REGISTER = New System.Windows.Forms.Button
        Me.TextBoxFullMACAddr = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxWLANMAPITx.SuspendLayout()
        Me.GroupBoxWLANSetAttributes.SuspendLayout()
        Me.GroupBoxWLANGetRSSI.SuspendLayout()
        Me.GroupBoxWLANSetELPMode.SuspendLayout()
        Me.GroupBoxWLANStartPacketCounter.SuspendLayout()
        Me.GroupBoxWLANMACAddr.SuspendLayout()
        Me.GroupBoxWLANPowerDown.SuspendLayout()
        Me.GroupBoxWLANStartRSSI.SuspendLayout()
        Me.GroupBoxWLANGetPacketCounter.SuspendLayout()
        Me.GroupBoxWLANReset.SuspendLayout()
        Me.GroupBoxWLANScan.SuspendLayout()
        Me.GroupBoxWLANGetAttributes.SuspendLayout()
        Me.GroupBoxWLANDLFW.SuspendLayout()
        Me.GroupBoxWLANNumbrFrames.SuspendLayout()
        Me.GroupBoxWLANAdjCalOff.SuspendLayout()
        Me.GroupBoxWLANStorePhasing.SuspendLayout()
        Me.GroupBoxWLAN_NVS_FILE_DATA.SuspendLayout()
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelWLANQueryCalTxBiasValue)
        Me.GroupBox1.Controls.Add(Me.TextBoxWLANQueryCalTxBiasValue)
        Me.GroupBox1.Controls.Add(Me.LabelWLANQueryCalTxGainValue)
        Me.GroupBox1.Controls.Add(Me.TextBoxWLANQueryCalTxGainValue)
        Me.GroupBox1.Controls.Add(Me.LabelWLANQueryCalQValue)
        Me.GroupBox1.Controls.Add(Me.TextBoxWLANQueryCalQValue)
        Me.GroupBox1.Controls.Add(Me.LabelWLANQueryCalIValue)
        Me.GroupBox1.Controls.Add(Me.TextBoxWLANQueryCalIValue)
        Me.GroupBox1.Controls.Add(Me.ButtonWLANQueryCalValues)
        Me.GroupBox1.Location = New System.Drawing.Point(168, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 104)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "WLAN_Query Cal Values"
        '
        'LabelWLANQueryCalTxBiasValue
        '
        Me.LabelWLANQueryCalTxBiasValue.Location = New System.Drawing.Point(80, 64)
        Me.LabelWLANQueryCalTxBiasValue.Name = "LabelWLANQueryCalTxBiasValue"
        Me.LabelWLANQueryCalTxBiasValue.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANQueryCalTxBiasValue.TabIndex = 35
        Me.LabelWLANQueryCalTxBiasValue.Text = "Tx Bias:"
        '
        'TextBoxWLANQueryCalTxBiasValue
        '
        Me.TextBoxWLANQueryCalTxBiasValue.Location = New System.Drawing.Point(80, 80)
        Me.TextBoxWLANQueryCalTxBiasValue.MaxLength = 0
        Me.TextBoxWLANQueryCalTxBiasValue.Name = "TextBoxWLANQueryCalTxBiasValue"
        Me.TextBoxWLANQueryCalTxBiasValue.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANQueryCalTxBiasValue.TabIndex = 34
        Me.TextBoxWLANQueryCalTxBiasValue.Text = ""
        Me.TextBoxWLANQueryCalTxBiasValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANQueryCalTxGainValue
        '
        Me.LabelWLANQueryCalTxGainValue.Location = New System.Drawing.Point(8, 64)
        Me.LabelWLANQueryCalTxGainValue.Name = "LabelWLANQueryCalTxGainValue"
        Me.LabelWLANQueryCalTxGainValue.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANQueryCalTxGainValue.TabIndex = 33
        Me.LabelWLANQueryCalTxGainValue.Text = "Tx Pwr:"
        '
        'TextBoxWLANQueryCalTxGainValue
        '
        Me.TextBoxWLANQueryCalTxGainValue.Location = New System.Drawing.Point(8, 80)
        Me.TextBoxWLANQueryCalTxGainValue.MaxLength = 0
        Me.TextBoxWLANQueryCalTxGainValue.Name = "TextBoxWLANQueryCalTxGainValue"
        Me.TextBoxWLANQueryCalTxGainValue.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANQueryCalTxGainValue.TabIndex = 32
        Me.TextBoxWLANQueryCalTxGainValue.Text = ""
        Me.TextBoxWLANQueryCalTxGainValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANQueryCalQValue
        '
        Me.LabelWLANQueryCalQValue.Location = New System.Drawing.Point(64, 40)
        Me.LabelWLANQueryCalQValue.Name = "LabelWLANQueryCalQValue"
        Me.LabelWLANQueryCalQValue.Size = New System.Drawing.Size(16, 16)
        Me.LabelWLANQueryCalQValue.TabIndex = 31
        Me.LabelWLANQueryCalQValue.Text = "Q:"
        '
        'TextBoxWLANQueryCalQValue
        '
        Me.TextBoxWLANQueryCalQValue.Location = New System.Drawing.Point(80, 40)
        Me.TextBoxWLANQueryCalQValue.MaxLength = 0
        Me.TextBoxWLANQueryCalQValue.Name = "TextBoxWLANQueryCalQValue"
        Me.TextBoxWLANQueryCalQValue.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANQueryCalQValue.TabIndex = 30
        Me.TextBoxWLANQueryCalQValue.Text = ""
        Me.TextBoxWLANQueryCalQValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANQueryCalIValue
        '
        Me.LabelWLANQueryCalIValue.Location = New System.Drawing.Point(64, 16)
        Me.LabelWLANQueryCalIValue.Name = "LabelWLANQueryCalIValue"
        Me.LabelWLANQueryCalIValue.Size = New System.Drawing.Size(16, 16)
        Me.LabelWLANQueryCalIValue.TabIndex = 29
        Me.LabelWLANQueryCalIValue.Text = "I:"
        '
        'TextBoxWLANQueryCalIValue
        '
        Me.TextBoxWLANQueryCalIValue.Location = New System.Drawing.Point(80, 16)
        Me.TextBoxWLANQueryCalIValue.MaxLength = 0
        Me.TextBoxWLANQueryCalIValue.Name = "TextBoxWLANQueryCalIValue"
        Me.TextBoxWLANQueryCalIValue.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANQueryCalIValue.TabIndex = 28
        Me.TextBoxWLANQueryCalIValue.Text = ""
        Me.TextBoxWLANQueryCalIValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANQueryCalValues
        '
        Me.ButtonWLANQueryCalValues.Location = New System.Drawing.Point(8, 24)
        Me.ButtonWLANQueryCalValues.Name = "ButtonWLANQueryCalValues"
        Me.ButtonWLANQueryCalValues.Size = New System.Drawing.Size(40, 19)
        Me.ButtonWLANQueryCalValues.TabIndex = 0
        Me.ButtonWLANQueryCalValues.Text = "Get"
        '
        'GroupBoxWLANMAPITx
        '
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxMACAddress)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxPwrConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxPwrConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxPwrMode)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxPwrMode)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxLNAConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxLNAConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxPAConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxPAConfig)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxChannel)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxChannel)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxDwellTime)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxDwellTime)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxPowerAmpBias)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxPowerAmpBias)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ComboBoxWLANMAPITxUseDcf)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ComboBoxWLANMAPITxMulticast)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ButtonWLANMAPITxSet)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ComboBoxWLANMAPITxPreambleType)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxPowerAmpGain)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxPowerAmpGain)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ComboBoxWLANMAPITxDataRate)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxMACAddress)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxFrameLength)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxFrameLength)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.LabelWLANMAPITxDelay)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.TextBoxWLANMAPITxDelay)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ComboBoxWLANMAPITxFrameType)
        Me.GroupBoxWLANMAPITx.Controls.Add(Me.ButtonWLANMAPITxGet)
        Me.GroupBoxWLANMAPITx.Location = New System.Drawing.Point(480, 8)
        Me.GroupBoxWLANMAPITx.Name = "GroupBoxWLANMAPITx"
        Me.GroupBoxWLANMAPITx.Size = New System.Drawing.Size(165, 488)
        Me.GroupBoxWLANMAPITx.TabIndex = 200
        Me.GroupBoxWLANMAPITx.TabStop = False
        Me.GroupBoxWLANMAPITx.Text = "WLAN_MAPI_TX"
        '
        'TextBoxWLANMAPITxMACAddress
        '
        Me.TextBoxWLANMAPITxMACAddress.Enabled = False
        Me.TextBoxWLANMAPITxMACAddress.Location = New System.Drawing.Point(64, 200)
        Me.TextBoxWLANMAPITxMACAddress.MaxLength = 12
        Me.TextBoxWLANMAPITxMACAddress.Name = "TextBoxWLANMAPITxMACAddress"
        Me.TextBoxWLANMAPITxMACAddress.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxWLANMAPITxMACAddress.TabIndex = 7
        Me.TextBoxWLANMAPITxMACAddress.Text = ""
        Me.TextBoxWLANMAPITxMACAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxPwrConfig
        '
        Me.LabelWLANMAPITxPwrConfig.Enabled = False
        Me.LabelWLANMAPITxPwrConfig.Location = New System.Drawing.Point(88, 408)
        Me.LabelWLANMAPITxPwrConfig.Name = "LabelWLANMAPITxPwrConfig"
        Me.LabelWLANMAPITxPwrConfig.Size = New System.Drawing.Size(64, 24)
        Me.LabelWLANMAPITxPwrConfig.TabIndex = 29
        Me.LabelWLANMAPITxPwrConfig.Text = "Pwr Config:"
        '
        'TextBoxWLANMAPITxPwrConfig
        '
        Me.TextBoxWLANMAPITxPwrConfig.Enabled = False
        Me.TextBoxWLANMAPITxPwrConfig.Location = New System.Drawing.Point(96, 432)
        Me.TextBoxWLANMAPITxPwrConfig.MaxLength = 0
        Me.TextBoxWLANMAPITxPwrConfig.Name = "TextBoxWLANMAPITxPwrConfig"
        Me.TextBoxWLANMAPITxPwrConfig.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxPwrConfig.TabIndex = 28
        Me.TextBoxWLANMAPITxPwrConfig.Text = ""
        Me.TextBoxWLANMAPITxPwrConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxPwrMode
        '
        Me.LabelWLANMAPITxPwrMode.Enabled = False
        Me.LabelWLANMAPITxPwrMode.Location = New System.Drawing.Point(16, 408)
        Me.LabelWLANMAPITxPwrMode.Name = "LabelWLANMAPITxPwrMode"
        Me.LabelWLANMAPITxPwrMode.Size = New System.Drawing.Size(64, 16)
        Me.LabelWLANMAPITxPwrMode.TabIndex = 27
        Me.LabelWLANMAPITxPwrMode.Text = "Pwr Mode:"
        '
        'TextBoxWLANMAPITxPwrMode
        '
        Me.TextBoxWLANMAPITxPwrMode.Enabled = False
        Me.TextBoxWLANMAPITxPwrMode.Location = New System.Drawing.Point(24, 432)
        Me.TextBoxWLANMAPITxPwrMode.MaxLength = 0
        Me.TextBoxWLANMAPITxPwrMode.Name = "TextBoxWLANMAPITxPwrMode"
        Me.TextBoxWLANMAPITxPwrMode.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxPwrMode.TabIndex = 26
        Me.TextBoxWLANMAPITxPwrMode.Text = ""
        Me.TextBoxWLANMAPITxPwrMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxLNAConfig
        '
        Me.LabelWLANMAPITxLNAConfig.Enabled = False
        Me.LabelWLANMAPITxLNAConfig.Location = New System.Drawing.Point(88, 344)
        Me.LabelWLANMAPITxLNAConfig.Name = "LabelWLANMAPITxLNAConfig"
        Me.LabelWLANMAPITxLNAConfig.Size = New System.Drawing.Size(64, 32)
        Me.LabelWLANMAPITxLNAConfig.TabIndex = 25
        Me.LabelWLANMAPITxLNAConfig.Text = "LNA Config:"
        '
        'TextBoxWLANMAPITxLNAConfig
        '
        Me.TextBoxWLANMAPITxLNAConfig.Enabled = False
        Me.TextBoxWLANMAPITxLNAConfig.Location = New System.Drawing.Point(96, 384)
        Me.TextBoxWLANMAPITxLNAConfig.MaxLength = 0
        Me.TextBoxWLANMAPITxLNAConfig.Name = "TextBoxWLANMAPITxLNAConfig"
        Me.TextBoxWLANMAPITxLNAConfig.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxLNAConfig.TabIndex = 24
        Me.TextBoxWLANMAPITxLNAConfig.Text = ""
        Me.TextBoxWLANMAPITxLNAConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxPAConfig
        '
        Me.LabelWLANMAPITxPAConfig.Enabled = False
        Me.LabelWLANMAPITxPAConfig.Location = New System.Drawing.Point(16, 352)
        Me.LabelWLANMAPITxPAConfig.Name = "LabelWLANMAPITxPAConfig"
        Me.LabelWLANMAPITxPAConfig.Size = New System.Drawing.Size(64, 24)
        Me.LabelWLANMAPITxPAConfig.TabIndex = 23
        Me.LabelWLANMAPITxPAConfig.Text = "PA Config:"
        '
        'TextBoxWLANMAPITxPAConfig
        '
        Me.TextBoxWLANMAPITxPAConfig.Enabled = False
        Me.TextBoxWLANMAPITxPAConfig.Location = New System.Drawing.Point(24, 384)
        Me.TextBoxWLANMAPITxPAConfig.MaxLength = 0
        Me.TextBoxWLANMAPITxPAConfig.Name = "TextBoxWLANMAPITxPAConfig"
        Me.TextBoxWLANMAPITxPAConfig.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxPAConfig.TabIndex = 22
        Me.TextBoxWLANMAPITxPAConfig.Text = ""
        Me.TextBoxWLANMAPITxPAConfig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxChannel
        '
        Me.LabelWLANMAPITxChannel.Location = New System.Drawing.Point(88, 304)
        Me.LabelWLANMAPITxChannel.Name = "LabelWLANMAPITxChannel"
        Me.LabelWLANMAPITxChannel.Size = New System.Drawing.Size(64, 16)
        Me.LabelWLANMAPITxChannel.TabIndex = 21
        Me.LabelWLANMAPITxChannel.Text = "Channel:"
        '
        'TextBoxWLANMAPITxChannel
        '
        Me.TextBoxWLANMAPITxChannel.Location = New System.Drawing.Point(96, 320)
        Me.TextBoxWLANMAPITxChannel.MaxLength = 0
        Me.TextBoxWLANMAPITxChannel.Name = "TextBoxWLANMAPITxChannel"
        Me.TextBoxWLANMAPITxChannel.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxChannel.TabIndex = 20
        Me.TextBoxWLANMAPITxChannel.Text = ""
        Me.TextBoxWLANMAPITxChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxDwellTime
        '
        Me.LabelWLANMAPITxDwellTime.Enabled = False
        Me.LabelWLANMAPITxDwellTime.Location = New System.Drawing.Point(16, 304)
        Me.LabelWLANMAPITxDwellTime.Name = "LabelWLANMAPITxDwellTime"
        Me.LabelWLANMAPITxDwellTime.Size = New System.Drawing.Size(64, 16)
        Me.LabelWLANMAPITxDwellTime.TabIndex = 19
        Me.LabelWLANMAPITxDwellTime.Text = "Dwell Time:"
        '
        'TextBoxWLANMAPITxDwellTime
        '
        Me.TextBoxWLANMAPITxDwellTime.Enabled = False
        Me.TextBoxWLANMAPITxDwellTime.Location = New System.Drawing.Point(24, 320)
        Me.TextBoxWLANMAPITxDwellTime.MaxLength = 0
        Me.TextBoxWLANMAPITxDwellTime.Name = "TextBoxWLANMAPITxDwellTime"
        Me.TextBoxWLANMAPITxDwellTime.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxDwellTime.TabIndex = 18
        Me.TextBoxWLANMAPITxDwellTime.Text = ""
        Me.TextBoxWLANMAPITxDwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxPowerAmpBias
        '
        Me.LabelWLANMAPITxPowerAmpBias.Enabled = False
        Me.LabelWLANMAPITxPowerAmpBias.Location = New System.Drawing.Point(88, 248)
        Me.LabelWLANMAPITxPowerAmpBias.Name = "LabelWLANMAPITxPowerAmpBias"
        Me.LabelWLANMAPITxPowerAmpBias.Size = New System.Drawing.Size(64, 32)
        Me.LabelWLANMAPITxPowerAmpBias.TabIndex = 17
        Me.LabelWLANMAPITxPowerAmpBias.Text = "Power Amp Bias:"
        '
        'TextBoxWLANMAPITxPowerAmpBias
        '
        Me.TextBoxWLANMAPITxPowerAmpBias.Enabled = False
        Me.TextBoxWLANMAPITxPowerAmpBias.Location = New System.Drawing.Point(96, 280)
        Me.TextBoxWLANMAPITxPowerAmpBias.MaxLength = 0
        Me.TextBoxWLANMAPITxPowerAmpBias.Name = "TextBoxWLANMAPITxPowerAmpBias"
        Me.TextBoxWLANMAPITxPowerAmpBias.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxPowerAmpBias.TabIndex = 16
        Me.TextBoxWLANMAPITxPowerAmpBias.Text = ""
        Me.TextBoxWLANMAPITxPowerAmpBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxWLANMAPITxUseDcf
        '
        Me.ComboBoxWLANMAPITxUseDcf.Items.AddRange(New Object() {"Use Dcf = False", "Use Dcf = True"})
        Me.ComboBoxWLANMAPITxUseDcf.Location = New System.Drawing.Point(8, 168)
        Me.ComboBoxWLANMAPITxUseDcf.Name = "ComboBoxWLANMAPITxUseDcf"
        Me.ComboBoxWLANMAPITxUseDcf.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANMAPITxUseDcf.TabIndex = 15
        Me.ComboBoxWLANMAPITxUseDcf.Text = "Select Use Dcf"
        '
        'ComboBoxWLANMAPITxMulticast
        '
        Me.ComboBoxWLANMAPITxMulticast.Items.AddRange(New Object() {"Multicast = False", "Multicast = True"})
        Me.ComboBoxWLANMAPITxMulticast.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxWLANMAPITxMulticast.Name = "ComboBoxWLANMAPITxMulticast"
        Me.ComboBoxWLANMAPITxMulticast.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANMAPITxMulticast.TabIndex = 14
        Me.ComboBoxWLANMAPITxMulticast.Text = "Select Multicast"
        '
        'ButtonWLANMAPITxSet
        '
        Me.ButtonWLANMAPITxSet.Location = New System.Drawing.Point(88, 464)
        Me.ButtonWLANMAPITxSet.Name = "ButtonWLANMAPITxSet"
        Me.ButtonWLANMAPITxSet.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLANMAPITxSet.TabIndex = 13
        Me.ButtonWLANMAPITxSet.Text = "Set"
        '
        'ComboBoxWLANMAPITxPreambleType
        '
        Me.ComboBoxWLANMAPITxPreambleType.Items.AddRange(New Object() {"Short Preamble", "Long Preamble"})
        Me.ComboBoxWLANMAPITxPreambleType.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxWLANMAPITxPreambleType.Name = "ComboBoxWLANMAPITxPreambleType"
        Me.ComboBoxWLANMAPITxPreambleType.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANMAPITxPreambleType.TabIndex = 12
        Me.ComboBoxWLANMAPITxPreambleType.Text = "Select Preamble Type"
        '
        'LabelWLANMAPITxPowerAmpGain
        '
        Me.LabelWLANMAPITxPowerAmpGain.Enabled = False
        Me.LabelWLANMAPITxPowerAmpGain.Location = New System.Drawing.Point(16, 248)
        Me.LabelWLANMAPITxPowerAmpGain.Name = "LabelWLANMAPITxPowerAmpGain"
        Me.LabelWLANMAPITxPowerAmpGain.Size = New System.Drawing.Size(64, 32)
        Me.LabelWLANMAPITxPowerAmpGain.TabIndex = 11
        Me.LabelWLANMAPITxPowerAmpGain.Text = "Power Amp Gain:"
        '
        'TextBoxWLANMAPITxPowerAmpGain
        '
        Me.TextBoxWLANMAPITxPowerAmpGain.Enabled = False
        Me.TextBoxWLANMAPITxPowerAmpGain.Location = New System.Drawing.Point(24, 280)
        Me.TextBoxWLANMAPITxPowerAmpGain.MaxLength = 0
        Me.TextBoxWLANMAPITxPowerAmpGain.Name = "TextBoxWLANMAPITxPowerAmpGain"
        Me.TextBoxWLANMAPITxPowerAmpGain.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANMAPITxPowerAmpGain.TabIndex = 10
        Me.TextBoxWLANMAPITxPowerAmpGain.Text = ""
        Me.TextBoxWLANMAPITxPowerAmpGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxWLANMAPITxDataRate
        '
        Me.ComboBoxWLANMAPITxDataRate.Items.AddRange(New Object() {"1M", "2M", "5.5M_CCK", "5.5M_PBCC", "11M_CCK", "11M_PBCC", "22M_PBCC", "6M", "9M", "12M", "18M", "24M", "36M", "48M", "54M"})
        Me.ComboBoxWLANMAPITxDataRate.Location = New System.Drawing.Point(8, 224)
        Me.ComboBoxWLANMAPITxDataRate.Name = "ComboBoxWLANMAPITxDataRate"
        Me.ComboBoxWLANMAPITxDataRate.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANMAPITxDataRate.TabIndex = 9
        Me.ComboBoxWLANMAPITxDataRate.Text = "Select Data Rate"
        '
        'LabelWLANMAPITxMACAddress
        '
        Me.LabelWLANMAPITxMACAddress.Enabled = False
        Me.LabelWLANMAPITxMACAddress.Location = New System.Drawing.Point(8, 192)
        Me.LabelWLANMAPITxMACAddress.Name = "LabelWLANMAPITxMACAddress"
        Me.LabelWLANMAPITxMACAddress.Size = New System.Drawing.Size(56, 32)
        Me.LabelWLANMAPITxMACAddress.TabIndex = 8
        Me.LabelWLANMAPITxMACAddress.Text = "MAC Add. (Hex):"
        '
        'LabelWLANMAPITxFrameLength
        '
        Me.LabelWLANMAPITxFrameLength.Location = New System.Drawing.Point(16, 80)
        Me.LabelWLANMAPITxFrameLength.Name = "LabelWLANMAPITxFrameLength"
        Me.LabelWLANMAPITxFrameLength.Size = New System.Drawing.Size(100, 16)
        Me.LabelWLANMAPITxFrameLength.TabIndex = 6
        Me.LabelWLANMAPITxFrameLength.Text = "Frame Length:"
        '
        'TextBoxWLANMAPITxFrameLength
        '
        Me.TextBoxWLANMAPITxFrameLength.Location = New System.Drawing.Point(16, 96)
        Me.TextBoxWLANMAPITxFrameLength.MaxLength = 0
        Me.TextBoxWLANMAPITxFrameLength.Name = "TextBoxWLANMAPITxFrameLength"
        Me.TextBoxWLANMAPITxFrameLength.TabIndex = 5
        Me.TextBoxWLANMAPITxFrameLength.Text = ""
        Me.TextBoxWLANMAPITxFrameLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANMAPITxDelay
        '
        Me.LabelWLANMAPITxDelay.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANMAPITxDelay.Name = "LabelWLANMAPITxDelay"
        Me.LabelWLANMAPITxDelay.Size = New System.Drawing.Size(100, 16)
        Me.LabelWLANMAPITxDelay.TabIndex = 4
        Me.LabelWLANMAPITxDelay.Text = "Delay (uSec):"
        '
        'TextBoxWLANMAPITxDelay
        '
        Me.TextBoxWLANMAPITxDelay.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWLANMAPITxDelay.MaxLength = 0
        Me.TextBoxWLANMAPITxDelay.Name = "TextBoxWLANMAPITxDelay"
        Me.TextBoxWLANMAPITxDelay.TabIndex = 3
        Me.TextBoxWLANMAPITxDelay.Text = ""
        Me.TextBoxWLANMAPITxDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxWLANMAPITxFrameType
        '
        Me.ComboBoxWLANMAPITxFrameType.Items.AddRange(New Object() {"Beacon Frame", "Data Only Frame", "Random Data Frame"})
        Me.ComboBoxWLANMAPITxFrameType.Location = New System.Drawing.Point(8, 120)
        Me.ComboBoxWLANMAPITxFrameType.Name = "ComboBoxWLANMAPITxFrameType"
        Me.ComboBoxWLANMAPITxFrameType.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANMAPITxFrameType.TabIndex = 1
        Me.ComboBoxWLANMAPITxFrameType.Text = "Select Frame Type"
        '
        'ButtonWLANMAPITxGet
        '
        Me.ButtonWLANMAPITxGet.Location = New System.Drawing.Point(32, 464)
        Me.ButtonWLANMAPITxGet.Name = "ButtonWLANMAPITxGet"
        Me.ButtonWLANMAPITxGet.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLANMAPITxGet.TabIndex = 0
        Me.ButtonWLANMAPITxGet.Text = "Get"
        '
        'GroupBoxWLANSetAttributes
        '
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.ComboBoxWLANSetAttributesMode)
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.ComboBoxWLANSetAttributesDataRate)
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.LabelWLANSetAttrChannel)
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.TextBoxWLANSetAttrChannel)
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.ComboBoxWLANSetAttributesWaveform)
        Me.GroupBoxWLANSetAttributes.Controls.Add(Me.ButtonWLANSetAttributes)
        Me.GroupBoxWLANSetAttributes.Location = New System.Drawing.Point(320, 112)
        Me.GroupBoxWLANSetAttributes.Name = "GroupBoxWLANSetAttributes"
        Me.GroupBoxWLANSetAttributes.Size = New System.Drawing.Size(165, 157)
        Me.GroupBoxWLANSetAttributes.TabIndex = 195
        Me.GroupBoxWLANSetAttributes.TabStop = False
        Me.GroupBoxWLANSetAttributes.Text = "WLAN_SET_ATTRIBUTES"
        '
        'ComboBoxWLANSetAttributesMode
        '
        Me.ComboBoxWLANSetAttributesMode.Items.AddRange(New Object() {"Test Only", "I & Q Cal", "Max Pwr Cal"})
        Me.ComboBoxWLANSetAttributesMode.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxWLANSetAttributesMode.Name = "ComboBoxWLANSetAttributesMode"
        Me.ComboBoxWLANSetAttributesMode.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANSetAttributesMode.TabIndex = 12
        Me.ComboBoxWLANSetAttributesMode.Text = "Select Mode"
        '
        'ComboBoxWLANSetAttributesDataRate
        '
        Me.ComboBoxWLANSetAttributesDataRate.Items.AddRange(New Object() {"1M", "2M", "5.5M_CCK", "5.5M_PBCC", "11M_CCK", "11M_PBCC", "22M_PBCC", "6M", "9M", "12M", "18M", "24M", "36M", "48M", "54M"})
        Me.ComboBoxWLANSetAttributesDataRate.Location = New System.Drawing.Point(8, 96)
        Me.ComboBoxWLANSetAttributesDataRate.Name = "ComboBoxWLANSetAttributesDataRate"
        Me.ComboBoxWLANSetAttributesDataRate.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANSetAttributesDataRate.TabIndex = 9
        Me.ComboBoxWLANSetAttributesDataRate.Text = "Select Data Rate"
        '
        'LabelWLANSetAttrChannel
        '
        Me.LabelWLANSetAttrChannel.Location = New System.Drawing.Point(8, 72)
        Me.LabelWLANSetAttrChannel.Name = "LabelWLANSetAttrChannel"
        Me.LabelWLANSetAttrChannel.Size = New System.Drawing.Size(80, 16)
        Me.LabelWLANSetAttrChannel.TabIndex = 4
        Me.LabelWLANSetAttrChannel.Text = "Channel (Dec):"
        '
        'TextBoxWLANSetAttrChannel
        '
        Me.TextBoxWLANSetAttrChannel.Location = New System.Drawing.Point(88, 72)
        Me.TextBoxWLANSetAttrChannel.MaxLength = 0
        Me.TextBoxWLANSetAttrChannel.Name = "TextBoxWLANSetAttrChannel"
        Me.TextBoxWLANSetAttrChannel.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANSetAttrChannel.TabIndex = 3
        Me.TextBoxWLANSetAttrChannel.Text = ""
        Me.TextBoxWLANSetAttrChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxWLANSetAttributesWaveform
        '
        Me.ComboBoxWLANSetAttributesWaveform.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxWLANSetAttributesWaveform.Name = "ComboBoxWLANSetAttributesWaveform"
        Me.ComboBoxWLANSetAttributesWaveform.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxWLANSetAttributesWaveform.TabIndex = 1
        Me.ComboBoxWLANSetAttributesWaveform.Text = "Select Waveform"
        '
        'ButtonWLANSetAttributes
        '
        Me.ButtonWLANSetAttributes.Location = New System.Drawing.Point(40, 128)
        Me.ButtonWLANSetAttributes.Name = "ButtonWLANSetAttributes"
        Me.ButtonWLANSetAttributes.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANSetAttributes.TabIndex = 0
        Me.ButtonWLANSetAttributes.Text = "Execute"
        '
        'GroupBoxWLANGetRSSI
        '
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.LabelWLANGetRSSIAvgNF)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.TextBoxWLANGetRSSIAvgNF)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.LabelWLANGetRSSIAvgSNR)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.TextBoxWLANGetRSSIAvgSNR)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.LabelWLANGetRSSICalcRssi)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.TextBoxWLANGetRSSICalcRSSI)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.LabelWLANGetRSSINmbrSamples)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.TextBoxWLANGetRSSINmbrSamples)
        Me.GroupBoxWLANGetRSSI.Controls.Add(Me.ButtonWLANGetRSSI)
        Me.GroupBoxWLANGetRSSI.Location = New System.Drawing.Point(176, 112)
        Me.GroupBoxWLANGetRSSI.Name = "GroupBoxWLANGetRSSI"
        Me.GroupBoxWLANGetRSSI.Size = New System.Drawing.Size(138, 216)
        Me.GroupBoxWLANGetRSSI.TabIndex = 193
        Me.GroupBoxWLANGetRSSI.TabStop = False
        Me.GroupBoxWLANGetRSSI.Text = "WLAN_GET_RSSI"
        '
        'LabelWLANGetRSSIAvgNF
        '
        Me.LabelWLANGetRSSIAvgNF.Location = New System.Drawing.Point(8, 136)
        Me.LabelWLANGetRSSIAvgNF.Name = "LabelWLANGetRSSIAvgNF"
        Me.LabelWLANGetRSSIAvgNF.Size = New System.Drawing.Size(128, 16)
        Me.LabelWLANGetRSSIAvgNF.TabIndex = 9
        Me.LabelWLANGetRSSIAvgNF.Text = "Avg Noise Floor (dBm):"
        '
        'TextBoxWLANGetRSSIAvgNF
        '
        Me.TextBoxWLANGetRSSIAvgNF.Location = New System.Drawing.Point(16, 152)
        Me.TextBoxWLANGetRSSIAvgNF.MaxLength = 0
        Me.TextBoxWLANGetRSSIAvgNF.Name = "TextBoxWLANGetRSSIAvgNF"
        Me.TextBoxWLANGetRSSIAvgNF.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxWLANGetRSSIAvgNF.TabIndex = 8
        Me.TextBoxWLANGetRSSIAvgNF.Text = ""
        Me.TextBoxWLANGetRSSIAvgNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANGetRSSIAvgSNR
        '
        Me.LabelWLANGetRSSIAvgSNR.Location = New System.Drawing.Point(16, 96)
        Me.LabelWLANGetRSSIAvgSNR.Name = "LabelWLANGetRSSIAvgSNR"
        Me.LabelWLANGetRSSIAvgSNR.Size = New System.Drawing.Size(105, 16)
        Me.LabelWLANGetRSSIAvgSNR.TabIndex = 7
        Me.LabelWLANGetRSSIAvgSNR.Text = "Avg SNR (dB):"
        '
        'TextBoxWLANGetRSSIAvgSNR
        '
        Me.TextBoxWLANGetRSSIAvgSNR.Location = New System.Drawing.Point(16, 112)
        Me.TextBoxWLANGetRSSIAvgSNR.MaxLength = 0
        Me.TextBoxWLANGetRSSIAvgSNR.Name = "TextBoxWLANGetRSSIAvgSNR"
        Me.TextBoxWLANGetRSSIAvgSNR.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxWLANGetRSSIAvgSNR.TabIndex = 6
        Me.TextBoxWLANGetRSSIAvgSNR.Text = ""
        Me.TextBoxWLANGetRSSIAvgSNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANGetRSSICalcRssi
        '
        Me.LabelWLANGetRSSICalcRssi.Location = New System.Drawing.Point(16, 56)
        Me.LabelWLANGetRSSICalcRssi.Name = "LabelWLANGetRSSICalcRssi"
        Me.LabelWLANGetRSSICalcRssi.Size = New System.Drawing.Size(105, 16)
        Me.LabelWLANGetRSSICalcRssi.TabIndex = 5
        Me.LabelWLANGetRSSICalcRssi.Text = "Calc RSSI (Dec):"
        '
        'TextBoxWLANGetRSSICalcRSSI
        '
        Me.TextBoxWLANGetRSSICalcRSSI.Location = New System.Drawing.Point(16, 72)
        Me.TextBoxWLANGetRSSICalcRSSI.MaxLength = 0
        Me.TextBoxWLANGetRSSICalcRSSI.Name = "TextBoxWLANGetRSSICalcRSSI"
        Me.TextBoxWLANGetRSSICalcRSSI.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxWLANGetRSSICalcRSSI.TabIndex = 4
        Me.TextBoxWLANGetRSSICalcRSSI.Text = ""
        Me.TextBoxWLANGetRSSICalcRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANGetRSSINmbrSamples
        '
        Me.LabelWLANGetRSSINmbrSamples.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANGetRSSINmbrSamples.Name = "LabelWLANGetRSSINmbrSamples"
        Me.LabelWLANGetRSSINmbrSamples.Size = New System.Drawing.Size(105, 16)
        Me.LabelWLANGetRSSINmbrSamples.TabIndex = 3
        Me.LabelWLANGetRSSINmbrSamples.Text = "# Samples (Dec):"
        '
        'TextBoxWLANGetRSSINmbrSamples
        '
        Me.TextBoxWLANGetRSSINmbrSamples.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWLANGetRSSINmbrSamples.MaxLength = 0
        Me.TextBoxWLANGetRSSINmbrSamples.Name = "TextBoxWLANGetRSSINmbrSamples"
        Me.TextBoxWLANGetRSSINmbrSamples.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxWLANGetRSSINmbrSamples.TabIndex = 1
        Me.TextBoxWLANGetRSSINmbrSamples.Text = ""
        Me.TextBoxWLANGetRSSINmbrSamples.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANGetRSSI
        '
        Me.ButtonWLANGetRSSI.Location = New System.Drawing.Point(24, 184)
        Me.ButtonWLANGetRSSI.Name = "ButtonWLANGetRSSI"
        Me.ButtonWLANGetRSSI.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANGetRSSI.TabIndex = 0
        Me.ButtonWLANGetRSSI.Text = "Execute"
        '
        'GroupBoxWLANSetELPMode
        '
        Me.GroupBoxWLANSetELPMode.Controls.Add(Me.ComboBoxWLANELPMode)
        Me.GroupBoxWLANSetELPMode.Controls.Add(Me.ButtonWLANSetELPMode)
        Me.GroupBoxWLANSetELPMode.Location = New System.Drawing.Point(328, 352)
        Me.GroupBoxWLANSetELPMode.Name = "GroupBoxWLANSetELPMode"
        Me.GroupBoxWLANSetELPMode.Size = New System.Drawing.Size(152, 64)
        Me.GroupBoxWLANSetELPMode.TabIndex = 202
        Me.GroupBoxWLANSetELPMode.TabStop = False
        Me.GroupBoxWLANSetELPMode.Text = "WLAN_SET_ELP_MODE"
        '
        'ComboBoxWLANELPMode
        '
        Me.ComboBoxWLANELPMode.Items.AddRange(New Object() {"00 - MODE_AUTO ", "01 - MODE_ACTIVE ", "02 - MODE_SHORT_DOZE ", "03 - MODE_LONG_DOZE ", "04 - MODE_STANDBY"})
        Me.ComboBoxWLANELPMode.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxWLANELPMode.Name = "ComboBoxWLANELPMode"
        Me.ComboBoxWLANELPMode.Size = New System.Drawing.Size(136, 21)
        Me.ComboBoxWLANELPMode.TabIndex = 10
        Me.ComboBoxWLANELPMode.Text = "Select Mode"
        '
        'ButtonWLANSetELPMode
        '
        Me.ButtonWLANSetELPMode.Location = New System.Drawing.Point(104, 40)
        Me.ButtonWLANSetELPMode.Name = "ButtonWLANSetELPMode"
        Me.ButtonWLANSetELPMode.Size = New System.Drawing.Size(32, 19)
        Me.ButtonWLANSetELPMode.TabIndex = 0
        Me.ButtonWLANSetELPMode.Text = "Set"
        '
        'GroupBoxWLANStartPacketCounter
        '
        Me.GroupBoxWLANStartPacketCounter.Controls.Add(Me.LabelWLANStartPacketCounterChannel)
        Me.GroupBoxWLANStartPacketCounter.Controls.Add(Me.TextBoxWLANStartPacketCounterChannel)
        Me.GroupBoxWLANStartPacketCounter.Controls.Add(Me.ButtonWLANStartPacktCounter)
        Me.GroupBoxWLANStartPacketCounter.Location = New System.Drawing.Point(0, 248)
        Me.GroupBoxWLANStartPacketCounter.Name = "GroupBoxWLANStartPacketCounter"
        Me.GroupBoxWLANStartPacketCounter.Size = New System.Drawing.Size(168, 82)
        Me.GroupBoxWLANStartPacketCounter.TabIndex = 189
        Me.GroupBoxWLANStartPacketCounter.TabStop = False
        Me.GroupBoxWLANStartPacketCounter.Text = "WLAN_START_PKT_CNTR"
        '
        'LabelWLANStartPacketCounterChannel
        '
        Me.LabelWLANStartPacketCounterChannel.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANStartPacketCounterChannel.Name = "LabelWLANStartPacketCounterChannel"
        Me.LabelWLANStartPacketCounterChannel.Size = New System.Drawing.Size(100, 16)
        Me.LabelWLANStartPacketCounterChannel.TabIndex = 2
        Me.LabelWLANStartPacketCounterChannel.Text = "Channel (Dec):"
        '
        'TextBoxWLANStartPacketCounterChannel
        '
        Me.TextBoxWLANStartPacketCounterChannel.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWLANStartPacketCounterChannel.MaxLength = 0
        Me.TextBoxWLANStartPacketCounterChannel.Name = "TextBoxWLANStartPacketCounterChannel"
        Me.TextBoxWLANStartPacketCounterChannel.TabIndex = 1
        Me.TextBoxWLANStartPacketCounterChannel.Text = ""
        Me.TextBoxWLANStartPacketCounterChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANStartPacktCounter
        '
        Me.ButtonWLANStartPacktCounter.Location = New System.Drawing.Point(24, 56)
        Me.ButtonWLANStartPacktCounter.Name = "ButtonWLANStartPacktCounter"
        Me.ButtonWLANStartPacktCounter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANStartPacktCounter.TabIndex = 0
        Me.ButtonWLANStartPacktCounter.Text = "Execute"
        '
        'GroupBoxWLANMACAddr
        '
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr6)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr5)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr4)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr3)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr2)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.TextBoxWLANMacAddr1)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.ButtonWLANMACAddrWrite)
        Me.GroupBoxWLANMACAddr.Controls.Add(Me.ButtonWLANMACAddrRead)
        Me.GroupBoxWLANMACAddr.Location = New System.Drawing.Point(8, 160)
        Me.GroupBoxWLANMACAddr.Name = "GroupBoxWLANMACAddr"
        Me.GroupBoxWLANMACAddr.Size = New System.Drawing.Size(160, 84)
        Me.GroupBoxWLANMACAddr.TabIndex = 188
        Me.GroupBoxWLANMACAddr.TabStop = False
        Me.GroupBoxWLANMACAddr.Text = "WLAN_MAC_ADDR"
        '
        'TextBoxWLANMacAddr6
        '
        Me.TextBoxWLANMacAddr6.Location = New System.Drawing.Point(128, 16)
        Me.TextBoxWLANMacAddr6.MaxLength = 2
        Me.TextBoxWLANMacAddr6.Name = "TextBoxWLANMacAddr6"
        Me.TextBoxWLANMacAddr6.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr6.TabIndex = 52
        Me.TextBoxWLANMacAddr6.Text = "06"
        Me.TextBoxWLANMacAddr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANMacAddr5
        '
        Me.TextBoxWLANMacAddr5.Location = New System.Drawing.Point(104, 16)
        Me.TextBoxWLANMacAddr5.MaxLength = 2
        Me.TextBoxWLANMacAddr5.Name = "TextBoxWLANMacAddr5"
        Me.TextBoxWLANMacAddr5.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr5.TabIndex = 51
        Me.TextBoxWLANMacAddr5.Text = "05"
        Me.TextBoxWLANMacAddr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANMacAddr4
        '
        Me.TextBoxWLANMacAddr4.Location = New System.Drawing.Point(80, 16)
        Me.TextBoxWLANMacAddr4.MaxLength = 2
        Me.TextBoxWLANMacAddr4.Name = "TextBoxWLANMacAddr4"
        Me.TextBoxWLANMacAddr4.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr4.TabIndex = 50
        Me.TextBoxWLANMacAddr4.Text = "04"
        Me.TextBoxWLANMacAddr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANMacAddr3
        '
        Me.TextBoxWLANMacAddr3.Location = New System.Drawing.Point(56, 16)
        Me.TextBoxWLANMacAddr3.MaxLength = 2
        Me.TextBoxWLANMacAddr3.Name = "TextBoxWLANMacAddr3"
        Me.TextBoxWLANMacAddr3.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr3.TabIndex = 49
        Me.TextBoxWLANMacAddr3.Text = "03"
        Me.TextBoxWLANMacAddr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANMacAddr2
        '
        Me.TextBoxWLANMacAddr2.Location = New System.Drawing.Point(32, 16)
        Me.TextBoxWLANMacAddr2.MaxLength = 2
        Me.TextBoxWLANMacAddr2.Name = "TextBoxWLANMacAddr2"
        Me.TextBoxWLANMacAddr2.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr2.TabIndex = 48
        Me.TextBoxWLANMacAddr2.Text = "02"
        Me.TextBoxWLANMacAddr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANMacAddr1
        '
        Me.TextBoxWLANMacAddr1.Location = New System.Drawing.Point(8, 16)
        Me.TextBoxWLANMacAddr1.MaxLength = 2
        Me.TextBoxWLANMacAddr1.Name = "TextBoxWLANMacAddr1"
        Me.TextBoxWLANMacAddr1.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANMacAddr1.TabIndex = 47
        Me.TextBoxWLANMacAddr1.Text = "01"
        Me.TextBoxWLANMacAddr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANMACAddrWrite
        '
        Me.ButtonWLANMACAddrWrite.Location = New System.Drawing.Point(24, 58)
        Me.ButtonWLANMACAddrWrite.Name = "ButtonWLANMACAddrWrite"
        Me.ButtonWLANMACAddrWrite.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANMACAddrWrite.TabIndex = 2
        Me.ButtonWLANMACAddrWrite.Text = "Write"
        '
        'ButtonWLANMACAddrRead
        '
        Me.ButtonWLANMACAddrRead.Location = New System.Drawing.Point(24, 40)
        Me.ButtonWLANMACAddrRead.Name = "ButtonWLANMACAddrRead"
        Me.ButtonWLANMACAddrRead.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANMACAddrRead.TabIndex = 0
        Me.ButtonWLANMACAddrRead.Text = "Read"
        '
        'GroupBoxWLANPowerDown
        '
        Me.GroupBoxWLANPowerDown.Controls.Add(Me.ButtonWLANPowerDown)
        Me.GroupBoxWLANPowerDown.Location = New System.Drawing.Point(0, 464)
        Me.GroupBoxWLANPowerDown.Name = "GroupBoxWLANPowerDown"
        Me.GroupBoxWLANPowerDown.Size = New System.Drawing.Size(144, 40)
        Me.GroupBoxWLANPowerDown.TabIndex = 192
        Me.GroupBoxWLANPowerDown.TabStop = False
        Me.GroupBoxWLANPowerDown.Text = "WLAN_POWER_DOWN"
        '
        'ButtonWLANPowerDown
        '
        Me.ButtonWLANPowerDown.Location = New System.Drawing.Point(32, 16)
        Me.ButtonWLANPowerDown.Name = "ButtonWLANPowerDown"
        Me.ButtonWLANPowerDown.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANPowerDown.TabIndex = 0
        Me.ButtonWLANPowerDown.Text = "Execute"
        '
        'GroupBoxWLANStartRSSI
        '
        Me.GroupBoxWLANStartRSSI.Controls.Add(Me.LabelWLANStartRSSIChannel)
        Me.GroupBoxWLANStartRSSI.Controls.Add(Me.TextBoxWLANStartRSSIChannel)
        Me.GroupBoxWLANStartRSSI.Controls.Add(Me.ButtonWLANStartRSSI)
        Me.GroupBoxWLANStartRSSI.Location = New System.Drawing.Point(120, 8)
        Me.GroupBoxWLANStartRSSI.Name = "GroupBoxWLANStartRSSI"
        Me.GroupBoxWLANStartRSSI.Size = New System.Drawing.Size(136, 104)
        Me.GroupBoxWLANStartRSSI.TabIndex = 191
        Me.GroupBoxWLANStartRSSI.TabStop = False
        Me.GroupBoxWLANStartRSSI.Text = "WLAN_START_RSSI"
        '
        'LabelWLANStartRSSIChannel
        '
        Me.LabelWLANStartRSSIChannel.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANStartRSSIChannel.Name = "LabelWLANStartRSSIChannel"
        Me.LabelWLANStartRSSIChannel.Size = New System.Drawing.Size(100, 16)
        Me.LabelWLANStartRSSIChannel.TabIndex = 2
        Me.LabelWLANStartRSSIChannel.Text = "Channel (Dec):"
        '
        'TextBoxWLANStartRSSIChannel
        '
        Me.TextBoxWLANStartRSSIChannel.Location = New System.Drawing.Point(16, 40)
        Me.TextBoxWLANStartRSSIChannel.MaxLength = 0
        Me.TextBoxWLANStartRSSIChannel.Name = "TextBoxWLANStartRSSIChannel"
        Me.TextBoxWLANStartRSSIChannel.TabIndex = 1
        Me.TextBoxWLANStartRSSIChannel.Text = ""
        Me.TextBoxWLANStartRSSIChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANStartRSSI
        '
        Me.ButtonWLANStartRSSI.Location = New System.Drawing.Point(24, 72)
        Me.ButtonWLANStartRSSI.Name = "ButtonWLANStartRSSI"
        Me.ButtonWLANStartRSSI.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANStartRSSI.TabIndex = 0
        Me.ButtonWLANStartRSSI.Text = "Execute"
        '
        'GroupBoxWLANGetPacketCounter
        '
        Me.GroupBoxWLANGetPacketCounter.Controls.Add(Me.LabelWLANGetPacketCounterBad)
        Me.GroupBoxWLANGetPacketCounter.Controls.Add(Me.TextBoxWLANGetPacketCounterBad)
        Me.GroupBoxWLANGetPacketCounter.Controls.Add(Me.LabelWLANGetPacketCounterGood)
        Me.GroupBoxWLANGetPacketCounter.Controls.Add(Me.TextBoxWLANGetPacketCounterGood)
        Me.GroupBoxWLANGetPacketCounter.Controls.Add(Me.ButtonWLANGetPacketCounter)
        Me.GroupBoxWLANGetPacketCounter.Location = New System.Drawing.Point(0, 336)
        Me.GroupBoxWLANGetPacketCounter.Name = "GroupBoxWLANGetPacketCounter"
        Me.GroupBoxWLANGetPacketCounter.Size = New System.Drawing.Size(168, 119)
        Me.GroupBoxWLANGetPacketCounter.TabIndex = 190
        Me.GroupBoxWLANGetPacketCounter.TabStop = False
        Me.GroupBoxWLANGetPacketCounter.Text = "WLAN_GET_PKT_CNTR"
        '
        'LabelWLANGetPacketCounterBad
        '
        Me.LabelWLANGetPacketCounterBad.Location = New System.Drawing.Point(16, 56)
        Me.LabelWLANGetPacketCounterBad.Name = "LabelWLANGetPacketCounterBad"
        Me.LabelWLANGetPacketCounterBad.Size = New System.Drawing.Size(112, 16)
        Me.LabelWLANGetPacketCounterBad.TabIndex = 5
        Me.LabelWLANGetPacketCounterBad.Text = "Bad packets (Dec):"
        '
        'TextBoxWLANGetPacketCounterBad
        '
        Me.TextBoxWLANGetPacketCounterBad.Location = New System.Drawing.Point(16, 72)
        Me.TextBoxWLANGetPacketCounterBad.MaxLength = 0
        Me.TextBoxWLANGetPacketCounterBad.Name = "TextBoxWLANGetPacketCounterBad"
        Me.TextBoxWLANGetPacketCounterBad.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxWLANGetPacketCounterBad.TabIndex = 4
        Me.TextBoxWLANGetPacketCounterBad.Text = ""
        Me.TextBoxWLANGetPacketCounterBad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANGetPacketCounterGood
        '
        Me.LabelWLANGetPacketCounterGood.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANGetPacketCounterGood.Name = "LabelWLANGetPacketCounterGood"
        Me.LabelWLANGetPacketCounterGood.Size = New System.Drawing.Size(112, 16)
        Me.LabelWLANGetPacketCounterGood.TabIndex = 3
        Me.LabelWLANGetPacketCounterGood.Text = "Good packets (Dec):"
        '
        'TextBoxWLANGetPacketCounterGood
        '
        Me.TextBoxWLANGetPacketCounterGood.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWLANGetPacketCounterGood.MaxLength = 0
        Me.TextBoxWLANGetPacketCounterGood.Name = "TextBoxWLANGetPacketCounterGood"
        Me.TextBoxWLANGetPacketCounterGood.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxWLANGetPacketCounterGood.TabIndex = 1
        Me.TextBoxWLANGetPacketCounterGood.Text = ""
        Me.TextBoxWLANGetPacketCounterGood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANGetPacketCounter
        '
        Me.ButtonWLANGetPacketCounter.Location = New System.Drawing.Point(40, 96)
        Me.ButtonWLANGetPacketCounter.Name = "ButtonWLANGetPacketCounter"
        Me.ButtonWLANGetPacketCounter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANGetPacketCounter.TabIndex = 0
        Me.ButtonWLANGetPacketCounter.Text = "Execute"
        '
        'GroupBoxWLANReset
        '
        Me.GroupBoxWLANReset.Controls.Add(Me.ButtonWLANReset)
        Me.GroupBoxWLANReset.Location = New System.Drawing.Point(8, 104)
        Me.GroupBoxWLANReset.Name = "GroupBoxWLANReset"
        Me.GroupBoxWLANReset.Size = New System.Drawing.Size(104, 48)
        Me.GroupBoxWLANReset.TabIndex = 187
        Me.GroupBoxWLANReset.TabStop = False
        Me.GroupBoxWLANReset.Text = "WLAN_RESET"
        '
        'ButtonWLANReset
        '
        Me.ButtonWLANReset.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWLANReset.Name = "ButtonWLANReset"
        Me.ButtonWLANReset.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANReset.TabIndex = 0
        Me.ButtonWLANReset.Text = "Execute"
        '
        'GroupBoxWLANScan
        '
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxFullMACAddr)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr6)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr5)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr4)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr3)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr2)
        Me.GroupBoxWLANScan.Controls.Add(Me.ButtonWLANSCANALL)
        Me.GroupBoxWLANScan.Controls.Add(Me.RichTextBoxWLANScan)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList14)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList14)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList13)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList13)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList12)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList12)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList11)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList11)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList10)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList10)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList9)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList9)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList8)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList8)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList7)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList7)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList6)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList6)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList5)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList5)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList4)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList4)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList3)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList3)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList2)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList2)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanChanList1)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanChanList1)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanMaxChanTime)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMaxChanTime)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanMinChanTime)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMinChanTime)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanProbeDelay)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanProbeDelay)
        Me.GroupBoxWLANScan.Controls.Add(Me.LabelWLANScanMacAddress)
        Me.GroupBoxWLANScan.Controls.Add(Me.TextBoxWLANScanMacAddr1)
        Me.GroupBoxWLANScan.Controls.Add(Me.ButtonWLANScanandAssociate)
        Me.GroupBoxWLANScan.Location = New System.Drawing.Point(648, 0)
        Me.GroupBoxWLANScan.Name = "GroupBoxWLANScan"
        Me.GroupBoxWLANScan.Size = New System.Drawing.Size(248, 344)
        Me.GroupBoxWLANScan.TabIndex = 196
        Me.GroupBoxWLANScan.TabStop = False
        Me.GroupBoxWLANScan.Text = "WLAN_SCAN"
        '
        'TextBoxWLANScanMacAddr6
        '
        Me.TextBoxWLANScanMacAddr6.Location = New System.Drawing.Point(122, 32)
        Me.TextBoxWLANScanMacAddr6.MaxLength = 2
        Me.TextBoxWLANScanMacAddr6.Name = "TextBoxWLANScanMacAddr6"
        Me.TextBoxWLANScanMacAddr6.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr6.TabIndex = 46
        Me.TextBoxWLANScanMacAddr6.Text = "06"
        Me.TextBoxWLANScanMacAddr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANScanMacAddr5
        '
        Me.TextBoxWLANScanMacAddr5.Location = New System.Drawing.Point(98, 32)
        Me.TextBoxWLANScanMacAddr5.MaxLength = 2
        Me.TextBoxWLANScanMacAddr5.Name = "TextBoxWLANScanMacAddr5"
        Me.TextBoxWLANScanMacAddr5.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr5.TabIndex = 45
        Me.TextBoxWLANScanMacAddr5.Text = "05"
        Me.TextBoxWLANScanMacAddr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANScanMacAddr4
        '
        Me.TextBoxWLANScanMacAddr4.Location = New System.Drawing.Point(74, 32)
        Me.TextBoxWLANScanMacAddr4.MaxLength = 2
        Me.TextBoxWLANScanMacAddr4.Name = "TextBoxWLANScanMacAddr4"
        Me.TextBoxWLANScanMacAddr4.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr4.TabIndex = 44
        Me.TextBoxWLANScanMacAddr4.Text = "04"
        Me.TextBoxWLANScanMacAddr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANScanMacAddr3
        '
        Me.TextBoxWLANScanMacAddr3.Location = New System.Drawing.Point(50, 32)
        Me.TextBoxWLANScanMacAddr3.MaxLength = 2
        Me.TextBoxWLANScanMacAddr3.Name = "TextBoxWLANScanMacAddr3"
        Me.TextBoxWLANScanMacAddr3.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr3.TabIndex = 43
        Me.TextBoxWLANScanMacAddr3.Text = "03"
        Me.TextBoxWLANScanMacAddr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWLANScanMacAddr2
        '
        Me.TextBoxWLANScanMacAddr2.Location = New System.Drawing.Point(26, 32)
        Me.TextBoxWLANScanMacAddr2.MaxLength = 2
        Me.TextBoxWLANScanMacAddr2.Name = "TextBoxWLANScanMacAddr2"
        Me.TextBoxWLANScanMacAddr2.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr2.TabIndex = 42
        Me.TextBoxWLANScanMacAddr2.Text = "02"
        Me.TextBoxWLANScanMacAddr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANSCANALL
        '
        Me.ButtonWLANSCANALL.Location = New System.Drawing.Point(152, 232)
        Me.ButtonWLANSCANALL.Name = "ButtonWLANSCANALL"
        Me.ButtonWLANSCANALL.Size = New System.Drawing.Size(80, 19)
        Me.ButtonWLANSCANALL.TabIndex = 41
        Me.ButtonWLANSCANALL.Text = "Scan ALL"
        '
        'RichTextBoxWLANScan
        '
        Me.RichTextBoxWLANScan.Location = New System.Drawing.Point(8, 256)
        Me.RichTextBoxWLANScan.Name = "RichTextBoxWLANScan"
        Me.RichTextBoxWLANScan.Size = New System.Drawing.Size(232, 80)
        Me.RichTextBoxWLANScan.TabIndex = 40
        Me.RichTextBoxWLANScan.Text = ""
        '
        'LabelWLANScanChanList14
        '
        Me.LabelWLANScanChanList14.Location = New System.Drawing.Point(148, 184)
        Me.LabelWLANScanChanList14.Name = "LabelWLANScanChanList14"
        Me.LabelWLANScanChanList14.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANScanChanList14.TabIndex = 38
        Me.LabelWLANScanChanList14.Text = "Chan 14:"
        '
        'TextBoxWLANScanChanList14
        '
        Me.TextBoxWLANScanChanList14.Location = New System.Drawing.Point(148, 200)
        Me.TextBoxWLANScanChanList14.MaxLength = 0
        Me.TextBoxWLANScanChanList14.Name = "TextBoxWLANScanChanList14"
        Me.TextBoxWLANScanChanList14.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList14.TabIndex = 37
        Me.TextBoxWLANScanChanList14.Text = "0"
        Me.TextBoxWLANScanChanList14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList13
        '
        Me.LabelWLANScanChanList13.Location = New System.Drawing.Point(100, 184)
        Me.LabelWLANScanChanList13.Name = "LabelWLANScanChanList13"
        Me.LabelWLANScanChanList13.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANScanChanList13.TabIndex = 36
        Me.LabelWLANScanChanList13.Text = "Chan 13:"
        '
        'TextBoxWLANScanChanList13
        '
        Me.TextBoxWLANScanChanList13.Location = New System.Drawing.Point(100, 200)
        Me.TextBoxWLANScanChanList13.MaxLength = 0
        Me.TextBoxWLANScanChanList13.Name = "TextBoxWLANScanChanList13"
        Me.TextBoxWLANScanChanList13.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList13.TabIndex = 35
        Me.TextBoxWLANScanChanList13.Text = "0"
        Me.TextBoxWLANScanChanList13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList12
        '
        Me.LabelWLANScanChanList12.Location = New System.Drawing.Point(52, 184)
        Me.LabelWLANScanChanList12.Name = "LabelWLANScanChanList12"
        Me.LabelWLANScanChanList12.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANScanChanList12.TabIndex = 34
        Me.LabelWLANScanChanList12.Text = "Chan 12:"
        '
        'TextBoxWLANScanChanList12
        '
        Me.TextBoxWLANScanChanList12.Location = New System.Drawing.Point(52, 200)
        Me.TextBoxWLANScanChanList12.MaxLength = 0
        Me.TextBoxWLANScanChanList12.Name = "TextBoxWLANScanChanList12"
        Me.TextBoxWLANScanChanList12.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList12.TabIndex = 33
        Me.TextBoxWLANScanChanList12.Text = "0"
        Me.TextBoxWLANScanChanList12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList11
        '
        Me.LabelWLANScanChanList11.Location = New System.Drawing.Point(4, 184)
        Me.LabelWLANScanChanList11.Name = "LabelWLANScanChanList11"
        Me.LabelWLANScanChanList11.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANScanChanList11.TabIndex = 32
        Me.LabelWLANScanChanList11.Text = "Chan 11:"
        '
        'TextBoxWLANScanChanList11
        '
        Me.TextBoxWLANScanChanList11.Location = New System.Drawing.Point(4, 200)
        Me.TextBoxWLANScanChanList11.MaxLength = 0
        Me.TextBoxWLANScanChanList11.Name = "TextBoxWLANScanChanList11"
        Me.TextBoxWLANScanChanList11.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList11.TabIndex = 31
        Me.TextBoxWLANScanChanList11.Text = "0"
        Me.TextBoxWLANScanChanList11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList10
        '
        Me.LabelWLANScanChanList10.Location = New System.Drawing.Point(196, 144)
        Me.LabelWLANScanChanList10.Name = "LabelWLANScanChanList10"
        Me.LabelWLANScanChanList10.Size = New System.Drawing.Size(50, 16)
        Me.LabelWLANScanChanList10.TabIndex = 30
        Me.LabelWLANScanChanList10.Text = "Chan 10:"
        '
        'TextBoxWLANScanChanList10
        '
        Me.TextBoxWLANScanChanList10.Location = New System.Drawing.Point(196, 160)
        Me.TextBoxWLANScanChanList10.MaxLength = 0
        Me.TextBoxWLANScanChanList10.Name = "TextBoxWLANScanChanList10"
        Me.TextBoxWLANScanChanList10.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList10.TabIndex = 29
        Me.TextBoxWLANScanChanList10.Text = "0"
        Me.TextBoxWLANScanChanList10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList9
        '
        Me.LabelWLANScanChanList9.Location = New System.Drawing.Point(148, 144)
        Me.LabelWLANScanChanList9.Name = "LabelWLANScanChanList9"
        Me.LabelWLANScanChanList9.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList9.TabIndex = 28
        Me.LabelWLANScanChanList9.Text = "Chan 9:"
        '
        'TextBoxWLANScanChanList9
        '
        Me.TextBoxWLANScanChanList9.Location = New System.Drawing.Point(148, 160)
        Me.TextBoxWLANScanChanList9.MaxLength = 0
        Me.TextBoxWLANScanChanList9.Name = "TextBoxWLANScanChanList9"
        Me.TextBoxWLANScanChanList9.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList9.TabIndex = 27
        Me.TextBoxWLANScanChanList9.Text = "0"
        Me.TextBoxWLANScanChanList9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList8
        '
        Me.LabelWLANScanChanList8.Location = New System.Drawing.Point(100, 144)
        Me.LabelWLANScanChanList8.Name = "LabelWLANScanChanList8"
        Me.LabelWLANScanChanList8.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList8.TabIndex = 26
        Me.LabelWLANScanChanList8.Text = "Chan 8:"
        '
        'TextBoxWLANScanChanList8
        '
        Me.TextBoxWLANScanChanList8.Location = New System.Drawing.Point(100, 160)
        Me.TextBoxWLANScanChanList8.MaxLength = 0
        Me.TextBoxWLANScanChanList8.Name = "TextBoxWLANScanChanList8"
        Me.TextBoxWLANScanChanList8.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList8.TabIndex = 25
        Me.TextBoxWLANScanChanList8.Text = "0"
        Me.TextBoxWLANScanChanList8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList7
        '
        Me.LabelWLANScanChanList7.Location = New System.Drawing.Point(52, 144)
        Me.LabelWLANScanChanList7.Name = "LabelWLANScanChanList7"
        Me.LabelWLANScanChanList7.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList7.TabIndex = 24
        Me.LabelWLANScanChanList7.Text = "Chan 7:"
        '
        'TextBoxWLANScanChanList7
        '
        Me.TextBoxWLANScanChanList7.Location = New System.Drawing.Point(52, 160)
        Me.TextBoxWLANScanChanList7.MaxLength = 0
        Me.TextBoxWLANScanChanList7.Name = "TextBoxWLANScanChanList7"
        Me.TextBoxWLANScanChanList7.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList7.TabIndex = 23
        Me.TextBoxWLANScanChanList7.Text = "0"
        Me.TextBoxWLANScanChanList7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList6
        '
        Me.LabelWLANScanChanList6.Location = New System.Drawing.Point(4, 144)
        Me.LabelWLANScanChanList6.Name = "LabelWLANScanChanList6"
        Me.LabelWLANScanChanList6.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList6.TabIndex = 22
        Me.LabelWLANScanChanList6.Text = "Chan 6:"
        '
        'TextBoxWLANScanChanList6
        '
        Me.TextBoxWLANScanChanList6.Location = New System.Drawing.Point(4, 160)
        Me.TextBoxWLANScanChanList6.MaxLength = 0
        Me.TextBoxWLANScanChanList6.Name = "TextBoxWLANScanChanList6"
        Me.TextBoxWLANScanChanList6.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList6.TabIndex = 21
        Me.TextBoxWLANScanChanList6.Text = "0"
        Me.TextBoxWLANScanChanList6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList5
        '
        Me.LabelWLANScanChanList5.Location = New System.Drawing.Point(196, 104)
        Me.LabelWLANScanChanList5.Name = "LabelWLANScanChanList5"
        Me.LabelWLANScanChanList5.Size = New System.Drawing.Size(44, 16)
        Me.LabelWLANScanChanList5.TabIndex = 20
        Me.LabelWLANScanChanList5.Text = "Chan 5:"
        '
        'TextBoxWLANScanChanList5
        '
        Me.TextBoxWLANScanChanList5.Location = New System.Drawing.Point(196, 120)
        Me.TextBoxWLANScanChanList5.MaxLength = 0
        Me.TextBoxWLANScanChanList5.Name = "TextBoxWLANScanChanList5"
        Me.TextBoxWLANScanChanList5.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList5.TabIndex = 19
        Me.TextBoxWLANScanChanList5.Text = "0"
        Me.TextBoxWLANScanChanList5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList4
        '
        Me.LabelWLANScanChanList4.Location = New System.Drawing.Point(148, 104)
        Me.LabelWLANScanChanList4.Name = "LabelWLANScanChanList4"
        Me.LabelWLANScanChanList4.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList4.TabIndex = 18
        Me.LabelWLANScanChanList4.Text = "Chan 4:"
        '
        'TextBoxWLANScanChanList4
        '
        Me.TextBoxWLANScanChanList4.Location = New System.Drawing.Point(148, 120)
        Me.TextBoxWLANScanChanList4.MaxLength = 0
        Me.TextBoxWLANScanChanList4.Name = "TextBoxWLANScanChanList4"
        Me.TextBoxWLANScanChanList4.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList4.TabIndex = 17
        Me.TextBoxWLANScanChanList4.Text = "0"
        Me.TextBoxWLANScanChanList4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList3
        '
        Me.LabelWLANScanChanList3.Location = New System.Drawing.Point(100, 104)
        Me.LabelWLANScanChanList3.Name = "LabelWLANScanChanList3"
        Me.LabelWLANScanChanList3.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList3.TabIndex = 16
        Me.LabelWLANScanChanList3.Text = "Chan 3:"
        '
        'TextBoxWLANScanChanList3
        '
        Me.TextBoxWLANScanChanList3.Location = New System.Drawing.Point(100, 120)
        Me.TextBoxWLANScanChanList3.MaxLength = 0
        Me.TextBoxWLANScanChanList3.Name = "TextBoxWLANScanChanList3"
        Me.TextBoxWLANScanChanList3.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList3.TabIndex = 15
        Me.TextBoxWLANScanChanList3.Text = "0"
        Me.TextBoxWLANScanChanList3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList2
        '
        Me.LabelWLANScanChanList2.Location = New System.Drawing.Point(52, 104)
        Me.LabelWLANScanChanList2.Name = "LabelWLANScanChanList2"
        Me.LabelWLANScanChanList2.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList2.TabIndex = 14
        Me.LabelWLANScanChanList2.Text = "Chan 2:"
        '
        'TextBoxWLANScanChanList2
        '
        Me.TextBoxWLANScanChanList2.Location = New System.Drawing.Point(52, 120)
        Me.TextBoxWLANScanChanList2.MaxLength = 0
        Me.TextBoxWLANScanChanList2.Name = "TextBoxWLANScanChanList2"
        Me.TextBoxWLANScanChanList2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList2.TabIndex = 13
        Me.TextBoxWLANScanChanList2.Text = "0"
        Me.TextBoxWLANScanChanList2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanChanList1
        '
        Me.LabelWLANScanChanList1.Location = New System.Drawing.Point(4, 104)
        Me.LabelWLANScanChanList1.Name = "LabelWLANScanChanList1"
        Me.LabelWLANScanChanList1.Size = New System.Drawing.Size(48, 16)
        Me.LabelWLANScanChanList1.TabIndex = 12
        Me.LabelWLANScanChanList1.Text = "Chan 1:"
        '
        'TextBoxWLANScanChanList1
        '
        Me.TextBoxWLANScanChanList1.Location = New System.Drawing.Point(4, 120)
        Me.TextBoxWLANScanChanList1.MaxLength = 0
        Me.TextBoxWLANScanChanList1.Name = "TextBoxWLANScanChanList1"
        Me.TextBoxWLANScanChanList1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANScanChanList1.TabIndex = 11
        Me.TextBoxWLANScanChanList1.Text = "0"
        Me.TextBoxWLANScanChanList1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanMaxChanTime
        '
        Me.LabelWLANScanMaxChanTime.Location = New System.Drawing.Point(176, 56)
        Me.LabelWLANScanMaxChanTime.Name = "LabelWLANScanMaxChanTime"
        Me.LabelWLANScanMaxChanTime.Size = New System.Drawing.Size(64, 16)
        Me.LabelWLANScanMaxChanTime.TabIndex = 10
        Me.LabelWLANScanMaxChanTime.Text = "Max Time:"
        '
        'TextBoxWLANScanMaxChanTime
        '
        Me.TextBoxWLANScanMaxChanTime.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxWLANScanMaxChanTime.MaxLength = 0
        Me.TextBoxWLANScanMaxChanTime.Name = "TextBoxWLANScanMaxChanTime"
        Me.TextBoxWLANScanMaxChanTime.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxWLANScanMaxChanTime.TabIndex = 9
        Me.TextBoxWLANScanMaxChanTime.Text = "150"
        Me.TextBoxWLANScanMaxChanTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanMinChanTime
        '
        Me.LabelWLANScanMinChanTime.Location = New System.Drawing.Point(104, 56)
        Me.LabelWLANScanMinChanTime.Name = "LabelWLANScanMinChanTime"
        Me.LabelWLANScanMinChanTime.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANScanMinChanTime.TabIndex = 8
        Me.LabelWLANScanMinChanTime.Text = "Min Time:"
        '
        'TextBoxWLANScanMinChanTime
        '
        Me.TextBoxWLANScanMinChanTime.Location = New System.Drawing.Point(104, 72)
        Me.TextBoxWLANScanMinChanTime.MaxLength = 0
        Me.TextBoxWLANScanMinChanTime.Name = "TextBoxWLANScanMinChanTime"
        Me.TextBoxWLANScanMinChanTime.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxWLANScanMinChanTime.TabIndex = 7
        Me.TextBoxWLANScanMinChanTime.Text = "0"
        Me.TextBoxWLANScanMinChanTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanProbeDelay
        '
        Me.LabelWLANScanProbeDelay.Location = New System.Drawing.Point(16, 56)
        Me.LabelWLANScanProbeDelay.Name = "LabelWLANScanProbeDelay"
        Me.LabelWLANScanProbeDelay.Size = New System.Drawing.Size(72, 16)
        Me.LabelWLANScanProbeDelay.TabIndex = 6
        Me.LabelWLANScanProbeDelay.Text = "Probe Delay:"
        '
        'TextBoxWLANScanProbeDelay
        '
        Me.TextBoxWLANScanProbeDelay.Location = New System.Drawing.Point(24, 72)
        Me.TextBoxWLANScanProbeDelay.MaxLength = 0
        Me.TextBoxWLANScanProbeDelay.Name = "TextBoxWLANScanProbeDelay"
        Me.TextBoxWLANScanProbeDelay.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxWLANScanProbeDelay.TabIndex = 5
        Me.TextBoxWLANScanProbeDelay.Text = "0"
        Me.TextBoxWLANScanProbeDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLANScanMacAddress
        '
        Me.LabelWLANScanMacAddress.Location = New System.Drawing.Point(8, 16)
        Me.LabelWLANScanMacAddress.Name = "LabelWLANScanMacAddress"
        Me.LabelWLANScanMacAddress.Size = New System.Drawing.Size(96, 16)
        Me.LabelWLANScanMacAddress.TabIndex = 4
        Me.LabelWLANScanMacAddress.Text = "MAC Addr (Hex):"
        '
        'TextBoxWLANScanMacAddr1
        '
        Me.TextBoxWLANScanMacAddr1.Location = New System.Drawing.Point(2, 32)
        Me.TextBoxWLANScanMacAddr1.MaxLength = 2
        Me.TextBoxWLANScanMacAddr1.Name = "TextBoxWLANScanMacAddr1"
        Me.TextBoxWLANScanMacAddr1.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxWLANScanMacAddr1.TabIndex = 3
        Me.TextBoxWLANScanMacAddr1.Text = "01"
        Me.TextBoxWLANScanMacAddr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANScanandAssociate
        '
        Me.ButtonWLANScanandAssociate.Location = New System.Drawing.Point(24, 232)
        Me.ButtonWLANScanandAssociate.Name = "ButtonWLANScanandAssociate"
        Me.ButtonWLANScanandAssociate.Size = New System.Drawing.Size(120, 19)
        Me.ButtonWLANScanandAssociate.TabIndex = 0
        Me.ButtonWLANScanandAssociate.Text = "Scan and Associate"
        '
        'GroupBoxWLANGetAttributes
        '
        Me.GroupBoxWLANGetAttributes.Controls.Add(Me.LabelWLANGetAttrDataRate)
        Me.GroupBoxWLANGetAttributes.Controls.Add(Me.LabelWLANGetAttrOutputPower)
        Me.GroupBoxWLANGetAttributes.Controls.Add(Me.LabelWLANGetAttrChannel)
        Me.GroupBoxWLANGetAttributes.Controls.Add(Me.LabelWLANGetAttrWaveform)
        Me.GroupBoxWLANGetAttributes.Controls.Add(Me.ButtonWLANGetAttributes)
        Me.GroupBoxWLANGetAttributes.Location = New System.Drawing.Point(264, 0)
        Me.GroupBoxWLANGetAttributes.Name = "GroupBoxWLANGetAttributes"
        Me.GroupBoxWLANGetAttributes.Size = New System.Drawing.Size(165, 112)
        Me.GroupBoxWLANGetAttributes.TabIndex = 194
        Me.GroupBoxWLANGetAttributes.TabStop = False
        Me.GroupBoxWLANGetAttributes.Text = "WLAN_GET_ATTRIBUTES"
        '
        'LabelWLANGetAttrDataRate
        '
        Me.LabelWLANGetAttrDataRate.Location = New System.Drawing.Point(16, 64)
        Me.LabelWLANGetAttrDataRate.Name = "LabelWLANGetAttrDataRate"
        Me.LabelWLANGetAttrDataRate.Size = New System.Drawing.Size(128, 16)
        Me.LabelWLANGetAttrDataRate.TabIndex = 9
        Me.LabelWLANGetAttrDataRate.Text = "Unknown"
        '
        'LabelWLANGetAttrOutputPower
        '
        Me.LabelWLANGetAttrOutputPower.Location = New System.Drawing.Point(16, 48)
        Me.LabelWLANGetAttrOutputPower.Name = "LabelWLANGetAttrOutputPower"
        Me.LabelWLANGetAttrOutputPower.Size = New System.Drawing.Size(136, 16)
        Me.LabelWLANGetAttrOutputPower.TabIndex = 7
        Me.LabelWLANGetAttrOutputPower.Text = "Unknown"
        '
        'LabelWLANGetAttrChannel
        '
        Me.LabelWLANGetAttrChannel.Location = New System.Drawing.Point(16, 32)
        Me.LabelWLANGetAttrChannel.Name = "LabelWLANGetAttrChannel"
        Me.LabelWLANGetAttrChannel.Size = New System.Drawing.Size(136, 16)
        Me.LabelWLANGetAttrChannel.TabIndex = 5
        Me.LabelWLANGetAttrChannel.Text = "Unknown"
        '
        'LabelWLANGetAttrWaveform
        '
        Me.LabelWLANGetAttrWaveform.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANGetAttrWaveform.Name = "LabelWLANGetAttrWaveform"
        Me.LabelWLANGetAttrWaveform.Size = New System.Drawing.Size(136, 16)
        Me.LabelWLANGetAttrWaveform.TabIndex = 3
        Me.LabelWLANGetAttrWaveform.Text = "Unknown"
        '
        'ButtonWLANGetAttributes
        '
        Me.ButtonWLANGetAttributes.Location = New System.Drawing.Point(40, 88)
        Me.ButtonWLANGetAttributes.Name = "ButtonWLANGetAttributes"
        Me.ButtonWLANGetAttributes.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANGetAttributes.TabIndex = 0
        Me.ButtonWLANGetAttributes.Text = "Execute"
        '
        'GroupBoxWLANDLFW
        '
        Me.GroupBoxWLANDLFW.Controls.Add(Me.ButtonWLANDLNormalFWBackground)
        Me.GroupBoxWLANDLFW.Controls.Add(Me.ButtonWLANDLTestFWBackground)
        Me.GroupBoxWLANDLFW.Controls.Add(Me.ButtonWLANDLNormalFW)
        Me.GroupBoxWLANDLFW.Controls.Add(Me.ButtonWLANDLTestFW)
        Me.GroupBoxWLANDLFW.Location = New System.Drawing.Point(8, 8)
        Me.GroupBoxWLANDLFW.Name = "GroupBoxWLANDLFW"
        Me.GroupBoxWLANDLFW.Size = New System.Drawing.Size(104, 96)
        Me.GroupBoxWLANDLFW.TabIndex = 186
        Me.GroupBoxWLANDLFW.TabStop = False
        Me.GroupBoxWLANDLFW.Text = "WLAN_DL_FW"
        '
        'ButtonWLANDLNormalFWBackground
        '
        Me.ButtonWLANDLNormalFWBackground.Location = New System.Drawing.Point(8, 70)
        Me.ButtonWLANDLNormalFWBackground.Name = "ButtonWLANDLNormalFWBackground"
        Me.ButtonWLANDLNormalFWBackground.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANDLNormalFWBackground.TabIndex = 3
        Me.ButtonWLANDLNormalFWBackground.Text = "Normal - BG"
        '
        'ButtonWLANDLTestFWBackground
        '
        Me.ButtonWLANDLTestFWBackground.Location = New System.Drawing.Point(8, 52)
        Me.ButtonWLANDLTestFWBackground.Name = "ButtonWLANDLTestFWBackground"
        Me.ButtonWLANDLTestFWBackground.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANDLTestFWBackground.TabIndex = 2
        Me.ButtonWLANDLTestFWBackground.Text = "Test - BG"
        '
        'ButtonWLANDLNormalFW
        '
        Me.ButtonWLANDLNormalFW.Location = New System.Drawing.Point(8, 34)
        Me.ButtonWLANDLNormalFW.Name = "ButtonWLANDLNormalFW"
        Me.ButtonWLANDLNormalFW.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANDLNormalFW.TabIndex = 1
        Me.ButtonWLANDLNormalFW.Text = "Normal"
        '
        'ButtonWLANDLTestFW
        '
        Me.ButtonWLANDLTestFW.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWLANDLTestFW.Name = "ButtonWLANDLTestFW"
        Me.ButtonWLANDLTestFW.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANDLTestFW.TabIndex = 0
        Me.ButtonWLANDLTestFW.Text = "Test"
        '
        'GroupBoxWLANNumbrFrames
        '
        Me.GroupBoxWLANNumbrFrames.Controls.Add(Me.LabelWLANNumberFrames)
        Me.GroupBoxWLANNumbrFrames.Controls.Add(Me.TextBoxWLANNumberFrames)
        Me.GroupBoxWLANNumbrFrames.Controls.Add(Me.ButtonWLANSetNumberFrames)
        Me.GroupBoxWLANNumbrFrames.Location = New System.Drawing.Point(320, 416)
        Me.GroupBoxWLANNumbrFrames.Name = "GroupBoxWLANNumbrFrames"
        Me.GroupBoxWLANNumbrFrames.Size = New System.Drawing.Size(152, 79)
        Me.GroupBoxWLANNumbrFrames.TabIndex = 198
        Me.GroupBoxWLANNumbrFrames.TabStop = False
        Me.GroupBoxWLANNumbrFrames.Text = "WLAN_SET_#_FRAMES"
        '
        'LabelWLANNumberFrames
        '
        Me.LabelWLANNumberFrames.Location = New System.Drawing.Point(16, 16)
        Me.LabelWLANNumberFrames.Name = "LabelWLANNumberFrames"
        Me.LabelWLANNumberFrames.Size = New System.Drawing.Size(100, 16)
        Me.LabelWLANNumberFrames.TabIndex = 2
        Me.LabelWLANNumberFrames.Text = "# Frames (Dec):"
        '
        'TextBoxWLANNumberFrames
        '
        Me.TextBoxWLANNumberFrames.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxWLANNumberFrames.MaxLength = 0
        Me.TextBoxWLANNumberFrames.Name = "TextBoxWLANNumberFrames"
        Me.TextBoxWLANNumberFrames.TabIndex = 1
        Me.TextBoxWLANNumberFrames.Text = ""
        Me.TextBoxWLANNumberFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLANSetNumberFrames
        '
        Me.ButtonWLANSetNumberFrames.Location = New System.Drawing.Point(24, 56)
        Me.ButtonWLANSetNumberFrames.Name = "ButtonWLANSetNumberFrames"
        Me.ButtonWLANSetNumberFrames.Size = New System.Drawing.Size(88, 19)
        Me.ButtonWLANSetNumberFrames.TabIndex = 0
        Me.ButtonWLANSetNumberFrames.Text = "Execute"
        '
        'GroupBoxWLANAdjCalOff
        '
        Me.GroupBoxWLANAdjCalOff.Controls.Add(Me.LabelWLANAdjCalOff2)
        Me.GroupBoxWLANAdjCalOff.Controls.Add(Me.TextBoxWLANAdjCalOff2)
        Me.GroupBoxWLANAdjCalOff.Controls.Add(Me.LabelWLANAdjCalOff1)
        Me.GroupBoxWLANAdjCalOff.Controls.Add(Me.TextBoxWLANAdjCalOff1)
        Me.GroupBoxWLANAdjCalOff.Controls.Add(Me.ButtonWLANAdjCalOff)
        Me.GroupBoxWLANAdjCalOff.Location = New System.Drawing.Point(320, 280)
        Me.GroupBoxWLANAdjCalOff.Name = "GroupBoxWLANAdjCalOff"
        Me.GroupBoxWLANAdjCalOff.Size = New System.Drawing.Size(138, 64)
        Me.GroupBoxWLANAdjCalOff.TabIndex = 199
        Me.GroupBoxWLANAdjCalOff.TabStop = False
        Me.GroupBoxWLANAdjCalOff.Text = "WLAN_ADJ_CAL_OFF"
        '
        'LabelWLANAdjCalOff2
        '
        Me.LabelWLANAdjCalOff2.Location = New System.Drawing.Point(64, 40)
        Me.LabelWLANAdjCalOff2.Name = "LabelWLANAdjCalOff2"
        Me.LabelWLANAdjCalOff2.Size = New System.Drawing.Size(24, 16)
        Me.LabelWLANAdjCalOff2.TabIndex = 4
        Me.LabelWLANAdjCalOff2.Text = "Q:"
        Me.LabelWLANAdjCalOff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelWLANAdjCalOff2.Visible = False
        '
        'TextBoxWLANAdjCalOff2
        '
        Me.TextBoxWLANAdjCalOff2.Location = New System.Drawing.Point(88, 40)
        Me.TextBoxWLANAdjCalOff2.MaxLength = 0
        Me.TextBoxWLANAdjCalOff2.Name = "TextBoxWLANAdjCalOff2"
        Me.TextBoxWLANAdjCalOff2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANAdjCalOff2.TabIndex = 3
        Me.TextBoxWLANAdjCalOff2.Text = ""
        Me.TextBoxWLANAdjCalOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxWLANAdjCalOff2.Visible = False
        '
        'LabelWLANAdjCalOff1
        '
        Me.LabelWLANAdjCalOff1.Location = New System.Drawing.Point(24, 16)
        Me.LabelWLANAdjCalOff1.Name = "LabelWLANAdjCalOff1"
        Me.LabelWLANAdjCalOff1.Size = New System.Drawing.Size(56, 16)
        Me.LabelWLANAdjCalOff1.TabIndex = 2
        Me.LabelWLANAdjCalOff1.Text = "I:"
        Me.LabelWLANAdjCalOff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelWLANAdjCalOff1.Visible = False
        '
        'TextBoxWLANAdjCalOff1
        '
        Me.TextBoxWLANAdjCalOff1.Location = New System.Drawing.Point(88, 16)
        Me.TextBoxWLANAdjCalOff1.MaxLength = 0
        Me.TextBoxWLANAdjCalOff1.Name = "TextBoxWLANAdjCalOff1"
        Me.TextBoxWLANAdjCalOff1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWLANAdjCalOff1.TabIndex = 1
        Me.TextBoxWLANAdjCalOff1.Text = ""
        Me.TextBoxWLANAdjCalOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxWLANAdjCalOff1.Visible = False
        '
        'ButtonWLANAdjCalOff
        '
        Me.ButtonWLANAdjCalOff.Location = New System.Drawing.Point(16, 40)
        Me.ButtonWLANAdjCalOff.Name = "ButtonWLANAdjCalOff"
        Me.ButtonWLANAdjCalOff.Size = New System.Drawing.Size(32, 19)
        Me.ButtonWLANAdjCalOff.TabIndex = 0
        Me.ButtonWLANAdjCalOff.Text = "Set"
        '
        'GroupBoxWLANStorePhasing
        '
        Me.GroupBoxWLANStorePhasing.Controls.Add(Me.ButtonWLANStorePhasingMaxPwr)
        Me.GroupBoxWLANStorePhasing.Controls.Add(Me.ButtonWLANStorePhasingIQ)
        Me.GroupBoxWLANStorePhasing.Location = New System.Drawing.Point(176, 336)
        Me.GroupBoxWLANStorePhasing.Name = "GroupBoxWLANStorePhasing"
        Me.GroupBoxWLANStorePhasing.Size = New System.Drawing.Size(138, 64)
        Me.GroupBoxWLANStorePhasing.TabIndex = 197
        Me.GroupBoxWLANStorePhasing.TabStop = False
        Me.GroupBoxWLANStorePhasing.Text = "WLAN_Store Phasing"
        '
        'ButtonWLANStorePhasingMaxPwr
        '
        Me.ButtonWLANStorePhasingMaxPwr.Location = New System.Drawing.Point(8, 34)
        Me.ButtonWLANStorePhasingMaxPwr.Name = "ButtonWLANStorePhasingMaxPwr"
        Me.ButtonWLANStorePhasingMaxPwr.Size = New System.Drawing.Size(112, 19)
        Me.ButtonWLANStorePhasingMaxPwr.TabIndex = 1
        Me.ButtonWLANStorePhasingMaxPwr.Text = "Max Output Pwr"
        '
        'ButtonWLANStorePhasingIQ
        '
        Me.ButtonWLANStorePhasingIQ.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWLANStorePhasingIQ.Name = "ButtonWLANStorePhasingIQ"
        Me.ButtonWLANStorePhasingIQ.Size = New System.Drawing.Size(112, 19)
        Me.ButtonWLANStorePhasingIQ.TabIndex = 0
        Me.ButtonWLANStorePhasingIQ.Text = "I and Q"
        '
        'GroupBoxWLAN_NVS_FILE_DATA
        '
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.LabelWLAN_NVS_FILE_DATASize)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.TextBoxWLAN_NVS_FILE_DATASize)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.ButtonWLAN_QUERY_NVS_FILE_DATA)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.LabelWLAN_NVS_FILE_DATAValue)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.TextBoxWLAN_NVS_FILE_DATAValue)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.LabelWLAN_NVS_FILE_DATAddress)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.TextBoxWLAN_NVS_FILE_DATAAddress)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Controls.Add(Me.ButtonWLAN_WRITE_NVS_FILE_DATA)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Location = New System.Drawing.Point(648, 408)
        Me.GroupBoxWLAN_NVS_FILE_DATA.Name = "GroupBoxWLAN_NVS_FILE_DATA"
        Me.GroupBoxWLAN_NVS_FILE_DATA.Size = New System.Drawing.Size(248, 88)
        Me.GroupBoxWLAN_NVS_FILE_DATA.TabIndex = 204
        Me.GroupBoxWLAN_NVS_FILE_DATA.TabStop = False
        Me.GroupBoxWLAN_NVS_FILE_DATA.Text = "WLAN_NVS_FILE_DATA"
        '
        'LabelWLAN_NVS_FILE_DATASize
        '
        Me.LabelWLAN_NVS_FILE_DATASize.Location = New System.Drawing.Point(56, 40)
        Me.LabelWLAN_NVS_FILE_DATASize.Name = "LabelWLAN_NVS_FILE_DATASize"
        Me.LabelWLAN_NVS_FILE_DATASize.Size = New System.Drawing.Size(80, 16)
        Me.LabelWLAN_NVS_FILE_DATASize.TabIndex = 7
        Me.LabelWLAN_NVS_FILE_DATASize.Text = "Size (Dec):"
        Me.LabelWLAN_NVS_FILE_DATASize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxWLAN_NVS_FILE_DATASize
        '
        Me.TextBoxWLAN_NVS_FILE_DATASize.Location = New System.Drawing.Point(136, 40)
        Me.TextBoxWLAN_NVS_FILE_DATASize.MaxLength = 4
        Me.TextBoxWLAN_NVS_FILE_DATASize.Name = "TextBoxWLAN_NVS_FILE_DATASize"
        Me.TextBoxWLAN_NVS_FILE_DATASize.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxWLAN_NVS_FILE_DATASize.TabIndex = 6
        Me.TextBoxWLAN_NVS_FILE_DATASize.Text = ""
        Me.TextBoxWLAN_NVS_FILE_DATASize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLAN_QUERY_NVS_FILE_DATA
        '
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA.Name = "ButtonWLAN_QUERY_NVS_FILE_DATA"
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA.TabIndex = 5
        Me.ButtonWLAN_QUERY_NVS_FILE_DATA.Text = "Query"
        '
        'LabelWLAN_NVS_FILE_DATAValue
        '
        Me.LabelWLAN_NVS_FILE_DATAValue.Location = New System.Drawing.Point(64, 64)
        Me.LabelWLAN_NVS_FILE_DATAValue.Name = "LabelWLAN_NVS_FILE_DATAValue"
        Me.LabelWLAN_NVS_FILE_DATAValue.Size = New System.Drawing.Size(72, 16)
        Me.LabelWLAN_NVS_FILE_DATAValue.TabIndex = 4
        Me.LabelWLAN_NVS_FILE_DATAValue.Text = "Value (Hex):"
        Me.LabelWLAN_NVS_FILE_DATAValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxWLAN_NVS_FILE_DATAValue
        '
        Me.TextBoxWLAN_NVS_FILE_DATAValue.Location = New System.Drawing.Point(136, 64)
        Me.TextBoxWLAN_NVS_FILE_DATAValue.MaxLength = 20
        Me.TextBoxWLAN_NVS_FILE_DATAValue.Name = "TextBoxWLAN_NVS_FILE_DATAValue"
        Me.TextBoxWLAN_NVS_FILE_DATAValue.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxWLAN_NVS_FILE_DATAValue.TabIndex = 3
        Me.TextBoxWLAN_NVS_FILE_DATAValue.Text = ""
        Me.TextBoxWLAN_NVS_FILE_DATAValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLAN_NVS_FILE_DATAddress
        '
        Me.LabelWLAN_NVS_FILE_DATAddress.Location = New System.Drawing.Point(56, 16)
        Me.LabelWLAN_NVS_FILE_DATAddress.Name = "LabelWLAN_NVS_FILE_DATAddress"
        Me.LabelWLAN_NVS_FILE_DATAddress.Size = New System.Drawing.Size(80, 16)
        Me.LabelWLAN_NVS_FILE_DATAddress.TabIndex = 2
        Me.LabelWLAN_NVS_FILE_DATAddress.Text = "Address (Hex):"
        Me.LabelWLAN_NVS_FILE_DATAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxWLAN_NVS_FILE_DATAAddress
        '
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.Location = New System.Drawing.Point(136, 16)
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.MaxLength = 4
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.Name = "TextBoxWLAN_NVS_FILE_DATAAddress"
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.TabIndex = 1
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.Text = ""
        Me.TextBoxWLAN_NVS_FILE_DATAAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLAN_WRITE_NVS_FILE_DATA
        '
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA.Location = New System.Drawing.Point(8, 40)
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA.Name = "ButtonWLAN_WRITE_NVS_FILE_DATA"
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA.TabIndex = 0
        Me.ButtonWLAN_WRITE_NVS_FILE_DATA.Text = "Write"
        '
        'GroupBoxWLAN_TI_REGISTER_CONTROL
        '
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.ButtonWLAN_QUERY_TI_REGISTER)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.LabelWLAN_TI_REGISTER_CONTROLValue)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.TextBoxWLAN_TI_REGISTER_CONTROLValue)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.LabelWLAN_TI_REGISTER_CONTROLAddress)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Controls.Add(Me.ButtonWLAN_WRITE_TI_REGISTER)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Location = New System.Drawing.Point(648, 344)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Name = "GroupBoxWLAN_TI_REGISTER_CONTROL"
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Size = New System.Drawing.Size(248, 64)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.TabIndex = 203
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.TabStop = False
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.Text = "WLAN_TI_REGISTER_CONTROL"
        '
        'ButtonWLAN_QUERY_TI_REGISTER
        '
        Me.ButtonWLAN_QUERY_TI_REGISTER.Location = New System.Drawing.Point(8, 16)
        Me.ButtonWLAN_QUERY_TI_REGISTER.Name = "ButtonWLAN_QUERY_TI_REGISTER"
        Me.ButtonWLAN_QUERY_TI_REGISTER.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLAN_QUERY_TI_REGISTER.TabIndex = 5
        Me.ButtonWLAN_QUERY_TI_REGISTER.Text = "Query"
        '
        'LabelWLAN_TI_REGISTER_CONTROLValue
        '
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.Location = New System.Drawing.Point(64, 40)
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.Name = "LabelWLAN_TI_REGISTER_CONTROLValue"
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.Size = New System.Drawing.Size(72, 16)
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.TabIndex = 4
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.Text = "Value (Hex):"
        Me.LabelWLAN_TI_REGISTER_CONTROLValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxWLAN_TI_REGISTER_CONTROLValue
        '
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.Location = New System.Drawing.Point(136, 40)
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.MaxLength = 8
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.Name = "TextBoxWLAN_TI_REGISTER_CONTROLValue"
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.TabIndex = 3
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.Text = ""
        Me.TextBoxWLAN_TI_REGISTER_CONTROLValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWLAN_TI_REGISTER_CONTROLAddress
        '
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.Location = New System.Drawing.Point(56, 16)
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.Name = "LabelWLAN_TI_REGISTER_CONTROLAddress"
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.Size = New System.Drawing.Size(80, 16)
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.TabIndex = 2
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.Text = "Address (Hex):"
        Me.LabelWLAN_TI_REGISTER_CONTROLAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxWLAN_TI_REGISTER_CONTROLAddress
        '
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.Location = New System.Drawing.Point(136, 16)
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.MaxLength = 8
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.Name = "TextBoxWLAN_TI_REGISTER_CONTROLAddress"
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.TabIndex = 1
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.Text = ""
        Me.TextBoxWLAN_TI_REGISTER_CONTROLAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonWLAN_WRITE_TI_REGISTER
        '
        Me.ButtonWLAN_WRITE_TI_REGISTER.Location = New System.Drawing.Point(8, 40)
        Me.ButtonWLAN_WRITE_TI_REGISTER.Name = "ButtonWLAN_WRITE_TI_REGISTER"
        Me.ButtonWLAN_WRITE_TI_REGISTER.Size = New System.Drawing.Size(48, 19)
        Me.ButtonWLAN_WRITE_TI_REGISTER.TabIndex = 0
        Me.ButtonWLAN_WRITE_TI_REGISTER.Text = "Write"
        '
        'TextBoxFullMACAddr
        '
        Me.TextBoxFullMACAddr.Location = New System.Drawing.Point(152, 32)
        Me.TextBoxFullMACAddr.Name = "TextBoxFullMACAddr"
        Me.TextBoxFullMACAddr.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxFullMACAddr.TabIndex = 47
        Me.TextBoxFullMACAddr.Text = ""
        '
        'FormCDMA1X_P2K4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(897, 503)
        Me.Controls.Add(Me.GroupBoxWLAN_NVS_FILE_DATA)
        Me.Controls.Add(Me.GroupBoxWLAN_TI_REGISTER_CONTROL)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxWLANMAPITx)
        Me.Controls.Add(Me.GroupBoxWLANSetAttributes)
        Me.Controls.Add(Me.GroupBoxWLANGetRSSI)
        Me.Controls.Add(Me.GroupBoxWLANSetELPMode)
        Me.Controls.Add(Me.GroupBoxWLANStartPacketCounter)
        Me.Controls.Add(Me.GroupBoxWLANMACAddr)
        Me.Controls.Add(Me.GroupBoxWLANPowerDown)
        Me.Controls.Add(Me.GroupBoxWLANStartRSSI)
        Me.Controls.Add(Me.GroupBoxWLANGetPacketCounter)
        Me.Controls.Add(Me.GroupBoxWLANReset)
        Me.Controls.Add(Me.GroupBoxWLANScan)
        Me.Controls.Add(Me.GroupBoxWLANGetAttributes)
        Me.Controls.Add(Me.GroupBoxWLANDLFW)
        Me.Controls.Add(Me.GroupBoxWLANNumbrFrames)
        Me.Controls.Add(Me.GroupBoxWLANAdjCalOff)
        Me.Controls.Add(Me.GroupBoxWLANStorePhasing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_P2K4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_P2K4"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxWLANMAPITx.ResumeLayout(False)
        Me.GroupBoxWLANSetAttributes.ResumeLayout(False)
        Me.GroupBoxWLANGetRSSI.ResumeLayout(False)
        Me.GroupBoxWLANSetELPMode.ResumeLayout(False)
        Me.GroupBoxWLANStartPacketCounter.ResumeLayout(False)
        Me.GroupBoxWLANMACAddr.ResumeLayout(False)
        Me.GroupBoxWLANPowerDown.ResumeLayout(False)
        Me.GroupBoxWLANStartRSSI.ResumeLayout(False)
        Me.GroupBoxWLANGetPacketCounter.ResumeLayout(False)
        Me.GroupBoxWLANReset.ResumeLayout(False)
        Me.GroupBoxWLANScan.ResumeLayout(False)
        Me.GroupBoxWLANGetAttributes.ResumeLayout(False)
        Me.GroupBoxWLANDLFW.ResumeLayout(False)
        Me.GroupBoxWLANNumbrFrames.ResumeLayout(False)
        Me.GroupBoxWLANAdjCalOff.ResumeLayout(False)
        Me.GroupBoxWLANStorePhasing.ResumeLayout(False)
        Me.GroupBoxWLAN_NVS_FILE_DATA.ResumeLayout(False)
        Me.GroupBoxWLAN_TI_REGISTER_CONTROL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
