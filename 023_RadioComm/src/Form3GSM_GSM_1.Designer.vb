Partial Friend Class Form3GSM_GSM_1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonAD_CONV = New System.Windows.Forms.Button
        Me.TextBoxAD_CONVData = New System.Windows.Forms.TextBox
        Me.LabelAD_CONVData = New System.Windows.Forms.Label
        Me.LabelAD_CONVParameter = New System.Windows.Forms.Label
        Me.GroupBoxCARRIER = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxCARRIERDynamicPowerStepPower = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamicPowerStepPower = New System.Windows.Forms.Label
        Me.TextBoxCARRIERDynamicPowerNmbrBursts = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDynamiPowerNmbrBursts = New System.Windows.Forms.Label
        Me.LabelCARRIERDynamicPowerPALevel = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.ButtonCARRIEROff = New System.Windows.Forms.Button
        Me.ButtonCarrierOn = New System.Windows.Forms.Button
        Me.ComboBoxCARRIER = New System.Windows.Forms.ComboBox
        Me.TextBoxCARRIERDataSequence = New System.Windows.Forms.TextBox
        Me.LabelCARRIERDataSequence = New System.Windows.Forms.Label
        Me.TextBoxCARRIER_SYN_ATTNChannel = New System.Windows.Forms.TextBox
        Me.LabelCARRIER_SYN_ATTNChannel = New System.Windows.Forms.Label
        Me.LabelCARRIER_SYN_ATTNPALevel = New System.Windows.Forms.Label
        Me.GroupBoxPHASE = New System.Windows.Forms.GroupBox
        Me.TextBoxPHASERecordNumber = New System.Windows.Forms.TextBox
        Me.ComboBoxPHASE = New System.Windows.Forms.ComboBox
        Me.LabelPHASERecordNumber = New System.Windows.Forms.Label
        Me.LabelPHASEParameter = New System.Windows.Forms.Label
        Me.ButtonPHASE = New System.Windows.Forms.Button
        Me.RadioButtonPHASEGet = New System.Windows.Forms.RadioButton
        Me.RadioButtonPHASESet = New System.Windows.Forms.RadioButton
        Me.TextBoxPHASEData = New System.Windows.Forms.TextBox
        Me.ButtonPHASEClear = New System.Windows.Forms.Button
        Me.CheckBoxPHASEFormatted = New System.Windows.Forms.CheckBox
        Me.GroupBoxSET_RF_PWR = New System.Windows.Forms.GroupBox
        Me.ButtonSET_RF_PWR = New System.Windows.Forms.Button
        Me.LabelSET_RF_PWRPALevel = New System.Windows.Forms.Label
        Me.GroupBoxEGPM = New System.Windows.Forms.GroupBox
        Me.ButtonEGPMDisable = New System.Windows.Forms.Button
        Me.ButtonEGPMEnable = New System.Windows.Forms.Button
        Me.LabelEGPMStatus = New System.Windows.Forms.Label
        Me.GroupBoxTLPB = New System.Windows.Forms.GroupBox
        Me.ButtonTLPBStop = New System.Windows.Forms.Button
        Me.ButtonTLPBStart = New System.Windows.Forms.Button
        Me.LabelTLPBTimeSlot = New System.Windows.Forms.Label
        Me.LabelTLPBPALevel = New System.Windows.Forms.Label
        Me.LabelTLPBChannel = New System.Windows.Forms.Label
        Me.TextBoxTLPBTimeSlot = New System.Windows.Forms.TextBox
        Me.TextBoxTLPBChannel = New System.Windows.Forms.TextBox
        Me.GroupBoxSCMP = New System.Windows.Forms.GroupBox
        Me.TextBoxSCMPChannel = New System.Windows.Forms.TextBox
        Me.ButtonSCMPStop = New System.Windows.Forms.Button
        Me.ButtonSCMPInit = New System.Windows.Forms.Button
        Me.LabelSCMPChannel = New System.Windows.Forms.Label
        Me.GroupBoxRQ = New System.Windows.Forms.GroupBox
        Me.ComboBoxRQ = New System.Windows.Forms.ComboBox
        Me.ButtonRQ = New System.Windows.Forms.Button
        Me.TextBoxRQData = New System.Windows.Forms.TextBox
        Me.LabelRQData = New System.Windows.Forms.Label
        Me.GroupBoxWRITE_DA = New System.Windows.Forms.GroupBox
        Me.ButtonWRITE_DA = New System.Windows.Forms.Button
        Me.TextBoxWRITE_DAData = New System.Windows.Forms.TextBox
        Me.ComboBoxWRITE_DA = New System.Windows.Forms.ComboBox
        Me.LabelWRITE_DAData = New System.Windows.Forms.Label
        Me.GroupBoxGPRS_SEND = New System.Windows.Forms.GroupBox
        Me.ButtonGPRS_SEND = New System.Windows.Forms.Button
        Me.LabelGPRS_SENDPeak = New System.Windows.Forms.Label
        Me.LabelGPRS_SENDPriority = New System.Windows.Forms.Label
        Me.LabelGPRS_SENDRLC = New System.Windows.Forms.Label
        Me.LabelGPRS_SENDLLCPDU = New System.Windows.Forms.Label
        Me.GroupBoxGPRS_LPB = New System.Windows.Forms.GroupBox
        Me.ButtonGPRS_LPB = New System.Windows.Forms.Button
        Me.LabelGPRS_LPBCodingSchemeTN7 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN6 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN5 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN4 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN3 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN2 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN1 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBCodingSchemeTN0 = New System.Windows.Forms.Label
        Me.GroupBoxGPRS_LPBUplinkMultislot = New System.Windows.Forms.GroupBox
        Me.RadioButtonGPRS_LPBUplinkMultislotOn = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPRS_LPBUplinkMultislotOff = New System.Windows.Forms.RadioButton
        Me.TextBoxGPRS_LPBChannel = New System.Windows.Forms.TextBox
        Me.ComboBoxGPRS_LPBCodingScheme = New System.Windows.Forms.ComboBox
        Me.TextBoxGPRS_LPBDownlinkTimeslot = New System.Windows.Forms.TextBox
        Me.TextBoxGPRS_LPBUplinkTimeslot = New System.Windows.Forms.TextBox
        Me.ComboBoxGPRS_LPBChanMeas = New System.Windows.Forms.ComboBox
        Me.GroupBoxGPRS_LPBMode = New System.Windows.Forms.GroupBox
        Me.RadioButtonGPRS_LPBModeGPRS = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPRS_LPBModeEGPRS = New System.Windows.Forms.RadioButton
        Me.GroupBoxUplinkAccess = New System.Windows.Forms.GroupBox
        Me.RadioButtonGPRS_LPBUplinkAccessOn = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPRS_LPBUplinkAccessOff = New System.Windows.Forms.RadioButton
        Me.TextBoxGPRS_LPBAccessType = New System.Windows.Forms.TextBox
        Me.TextBoxGPRS_LPBUplinkType = New System.Windows.Forms.TextBox
        Me.LabelGPRS_LPBChannel = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBTSC = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBTimingAdvance = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBDownlinkTimeslot = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBUplinkTimeslot = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBAlpha = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBTavg = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN0 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN1 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN2 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN3 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN4 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN5 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN6 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBGammaTN7 = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBAccessType = New System.Windows.Forms.Label
        Me.LabelGPRS_LPBUplinkType = New System.Windows.Forms.Label
        Me.GroupBoxRSSI_RSCP = New System.Windows.Forms.GroupBox
        Me.ComboBoxRSSI_RSCP = New System.Windows.Forms.ComboBox
        Me.TextBoxRSSI_RSCP = New System.Windows.Forms.TextBox
        Me.TextBoxCarrierSynAttnPALevel = New System.Windows.Forms.TextBox
        Me.TextBoxDynamicPowerPALevel = New System.Windows.Forms.TextBox
        Me.TextBoxSetRFPowerPALevel = New System.Windows.Forms.TextBox
        Me.ButtonRSSI_RSCP = New System.Windows.Forms.Button
        Me.GroupBoxAD_CONV = New System.Windows.Forms.GroupBox
        Me.ComboBoxAD_CONV = New System.Windows.Forms.ComboBox
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated = New System.Windows.Forms.RadioButton
        Me.RadioButtonCARRIERDynamicPowerAFCActivated = New System.Windows.Forms.RadioButton
        Me.CheckBoxCARRIERDynamicPower = New System.Windows.Forms.CheckBox
        Me.CheckBoxCARRIER_SYN_ATTN = New System.Windows.Forms.CheckBox
        Me.NumericUpDownTLPBPALevel = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_SENDLLCPDU = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_SENDRLC = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_SENDPriority = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_SENDPeak = New System.Windows.Forms.NumericUpDown
        Me.LabelGPRS_LPBCodingSchemeList = New System.Windows.Forms.Label
        Me.NumericUpDownGPRS_LPBCodingSchemeTN0 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBCodingSchemeTN7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBTSC = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBTimingAdvance = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBAlpha = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBTavg = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN0 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownGPRS_LPBGammaTN7 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxGPRSSendLLCFrameType = New System.Windows.Forms.ComboBox
        Me.GroupBoxCall = New System.Windows.Forms.GroupBox
        Me.ButtonEndCall = New System.Windows.Forms.Button
        Me.ButtonAnswerCall = New System.Windows.Forms.Button
        Me.ButtonInitiateCall = New System.Windows.Forms.Button
        Me.CheckBoxCarrierSynAttnPALevelDBM = New System.Windows.Forms.CheckBox
        Me.CheckBoxDynamicPowerPALevelDBM = New System.Windows.Forms.CheckBox
        Me.CheckBoxSetRfPowerPALevelDBM = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        'ButtonAD_CONV
        Me.ButtonAD_CONV.Location = New System.Drawing.Point(6, 16)
        Me.ButtonAD_CONV.Name = "ButtonAD_CONV"
        Me.ButtonAD_CONV.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAD_CONV.Text = "Execute"
        'TextBoxAD_CONVData
        Me.TextBoxAD_CONVData.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxAD_CONVData.Name = "TextBoxAD_CONVData"
        Me.TextBoxAD_CONVData.Size = New System.Drawing.Size(100, 20)
        'LabelAD_CONVData
        Me.LabelAD_CONVData.Location = New System.Drawing.Point(6, 43)
        Me.LabelAD_CONVData.Name = "LabelAD_CONVData"
        Me.LabelAD_CONVData.Size = New System.Drawing.Size(110, 16)
        Me.LabelAD_CONVData.Text = "Data:"
        'LabelAD_CONVParameter
        Me.LabelAD_CONVParameter.Location = New System.Drawing.Point(122, 43)
        Me.LabelAD_CONVParameter.Name = "LabelAD_CONVParameter"
        Me.LabelAD_CONVParameter.Size = New System.Drawing.Size(110, 16)
        Me.LabelAD_CONVParameter.Text = "Parameter:"
        'GroupBoxCARRIER
        Me.GroupBoxCARRIER.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxCARRIER.Name = "GroupBoxCARRIER"
        Me.GroupBoxCARRIER.Size = New System.Drawing.Size(300, 301)
        Me.GroupBoxCARRIER.Text = "CARRIER and CARRIER_SYN_ATTN"
        'Label1
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "1"
        'TextBoxCARRIERDynamicPowerStepPower
        Me.TextBoxCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(122, 16)
        Me.TextBoxCARRIERDynamicPowerStepPower.Name = "TextBoxCARRIERDynamicPowerStepPower"
        Me.TextBoxCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCARRIERDynamicPowerStepPower.Text = "0"
        'LabelCARRIERDynamicPowerStepPower
        Me.LabelCARRIERDynamicPowerStepPower.Location = New System.Drawing.Point(6, 40)
        Me.LabelCARRIERDynamicPowerStepPower.Name = "LabelCARRIERDynamicPowerStepPower"
        Me.LabelCARRIERDynamicPowerStepPower.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIERDynamicPowerStepPower.Text = "Step Power:"
        'TextBoxCARRIERDynamicPowerNmbrBursts
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Location = New System.Drawing.Point(122, 40)
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Name = "TextBoxCARRIERDynamicPowerNmbrBursts"
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCARRIERDynamicPowerNmbrBursts.Text = "0"
        'LabelCARRIERDynamiPowerNmbrBursts
        Me.LabelCARRIERDynamiPowerNmbrBursts.Location = New System.Drawing.Point(6, 64)
        Me.LabelCARRIERDynamiPowerNmbrBursts.Name = "LabelCARRIERDynamiPowerNmbrBursts"
        Me.LabelCARRIERDynamiPowerNmbrBursts.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIERDynamiPowerNmbrBursts.Text = "# Bursts:"
        'LabelCARRIERDynamicPowerPALevel
        Me.LabelCARRIERDynamicPowerPALevel.Location = New System.Drawing.Point(122, 64)
        Me.LabelCARRIERDynamicPowerPALevel.Name = "LabelCARRIERDynamicPowerPALevel"
        Me.LabelCARRIERDynamicPowerPALevel.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIERDynamicPowerPALevel.Text = "PA Level"
        'Line4
        Me.Line4.Location = New System.Drawing.Point(6, 84)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(110, 16)
        Me.Line4.Text = "4"
        'ButtonCARRIEROff
        Me.ButtonCARRIEROff.Location = New System.Drawing.Point(122, 84)
        Me.ButtonCARRIEROff.Name = "ButtonCARRIEROff"
        Me.ButtonCARRIEROff.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCARRIEROff.Text = "OFF"
        'ButtonCarrierOn
        Me.ButtonCarrierOn.Location = New System.Drawing.Point(6, 111)
        Me.ButtonCarrierOn.Name = "ButtonCarrierOn"
        Me.ButtonCarrierOn.Size = New System.Drawing.Size(100, 23)
        Me.ButtonCarrierOn.Text = "ON"
        'ComboBoxCARRIER
        Me.ComboBoxCARRIER.Location = New System.Drawing.Point(112, 111)
        Me.ComboBoxCARRIER.Name = "ComboBoxCARRIER"
        Me.ComboBoxCARRIER.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxCARRIER.Items.AddRange(New Object() {"99 - Manual Entry", "00 - All Zeroes", "01 - All Ones", "02 - Pseudo Random w/Midamble 0", "03 - Pseudo Random w/Midamble 1", "04 - Pseudo Random w/Midamble 2", "05 - Pseudo Random w/Midamble 3", "06 - Pseudo Random w/Midamble 4", "07 - Pseudo Random w/Midamble 5", "08 - Pseudo Random w/Midamble 6", "09 - Pseudo Random w/Midamble 7", "0A - RACH Burst", "0C - Pseudo Random w/Midamble 0, Two Time Slot", "0D - Pseudo Random w/Midamble 0, Three Time Slot", "12 - 8PSK Pseudo Random w/Midamble 0", "13 - 8PSK Pseudo Random w/Midamble 1", "14 - 8PSK Pseudo Random w/Midamble 2", "15 - 8PSK Pseudo Random w/Midamble 3", "16 - 8PSK Pseudo Random w/Midamble 4", "17 - 8PSK Pseudo Random w/Midamble 5", "18 - " & "8PSK Pseudo Random w/Midamble 6", "19 - 8PSK Pseudo Random w/Midamble 7", "22 - 8PSK Mod Repeating Seq Full Timeslot", "- Below are for SACCH_FACCH PA Boost", "40 - All Zeroes", "41 - All Ones", "42 - Pseudo Random w/Midamble 0", "43 - Pseudo Random w/Midamble 1", "44 - Pseudo Random w/Midamble 2", "45 - Pseudo Random w/Midamble 3", "46 - Pseudo Random w/Midamble 4", "47 - Pseudo Random w/Midamble 5", "48 - Pseudo Random w/Midamble 6", "49 - Pseudo Random w/Midamble 7", "4A - RACH Burst", "4C - Pseudo Random w/Mida" & "mble 0, Two Time Slot", "4D - Pseudo Random w/Midamble 0, Three Time Slot"})
        'TextBoxCARRIERDataSequence
        Me.TextBoxCARRIERDataSequence.Location = New System.Drawing.Point(6, 138)
        Me.TextBoxCARRIERDataSequence.Name = "TextBoxCARRIERDataSequence"
        Me.TextBoxCARRIERDataSequence.Size = New System.Drawing.Size(100, 20)
        'LabelCARRIERDataSequence
        Me.LabelCARRIERDataSequence.Location = New System.Drawing.Point(112, 138)
        Me.LabelCARRIERDataSequence.Name = "LabelCARRIERDataSequence"
        Me.LabelCARRIERDataSequence.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIERDataSequence.Text = "Data Sequence (if required)"
        'TextBoxCARRIER_SYN_ATTNChannel
        Me.TextBoxCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(6, 162)
        Me.TextBoxCARRIER_SYN_ATTNChannel.Name = "TextBoxCARRIER_SYN_ATTNChannel"
        Me.TextBoxCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCARRIER_SYN_ATTNChannel.Text = "0"
        'LabelCARRIER_SYN_ATTNChannel
        Me.LabelCARRIER_SYN_ATTNChannel.Location = New System.Drawing.Point(112, 162)
        Me.LabelCARRIER_SYN_ATTNChannel.Name = "LabelCARRIER_SYN_ATTNChannel"
        Me.LabelCARRIER_SYN_ATTNChannel.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIER_SYN_ATTNChannel.Text = "Channel:"
        'LabelCARRIER_SYN_ATTNPALevel
        Me.LabelCARRIER_SYN_ATTNPALevel.Location = New System.Drawing.Point(6, 186)
        Me.LabelCARRIER_SYN_ATTNPALevel.Name = "LabelCARRIER_SYN_ATTNPALevel"
        Me.LabelCARRIER_SYN_ATTNPALevel.Size = New System.Drawing.Size(110, 16)
        Me.LabelCARRIER_SYN_ATTNPALevel.Text = "PA Level"
        'GroupBoxPHASE
        Me.GroupBoxPHASE.Location = New System.Drawing.Point(4, 309)
        Me.GroupBoxPHASE.Name = "GroupBoxPHASE"
        Me.GroupBoxPHASE.Size = New System.Drawing.Size(300, 143)
        Me.GroupBoxPHASE.Text = "PHASE"
        'TextBoxPHASERecordNumber
        Me.TextBoxPHASERecordNumber.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxPHASERecordNumber.Name = "TextBoxPHASERecordNumber"
        Me.TextBoxPHASERecordNumber.Size = New System.Drawing.Size(100, 20)
        'ComboBoxPHASE
        Me.ComboBoxPHASE.Location = New System.Drawing.Point(112, 16)
        Me.ComboBoxPHASE.Name = "ComboBoxPHASE"
        Me.ComboBoxPHASE.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxPHASE.Items.AddRange(New Object() {"005B - SEEM_PA_CALIBRATION", "005E - SEEM_AGC_TABLE", "0061 - SEEM_AFC_ADJUST", "0063 - SEEM_DTOA_GAIN_OFFSET", "0064 - SEEM_RTIME_ATOD_PHASING_VALUES", "0065 - SEEM_PA_PHASING_CONFIGURATION", "0078 - SEEM_RF_DEFAULT_SPI", "007B - SEEM_AGC_LUT", "007C - SEEM_PA_EDGE", "007D - SEEM_ANTENNA_SWITCH", "007E - SEEM_RX_IQ_BALANCE", "007F - SEEM_RF_SEQ_MGR", "0080 - SEEM_RF_TA", "0081 - SEEM_SACCH_FACCH_PA_BOOST", "0082 - SEEM_TX_RADIATED_POWER_REDUCTION", "0087 - SEEM_DBG_STACK", "0088 - SEEM_GSM_COMMON", "0089 - SEEM_TX_DBM_TARGET_LUT", "008A - SEEM_TX_POWER_BOOST", "008B - SEEM_PHASE_XTAL", "008C - SEEM_FIR_RAM", "008D - SEEM_RF_COMMON", "9999 - (Manual Entry)"})
        'LabelPHASERecordNumber
        Me.LabelPHASERecordNumber.Location = New System.Drawing.Point(6, 41)
        Me.LabelPHASERecordNumber.Name = "LabelPHASERecordNumber"
        Me.LabelPHASERecordNumber.Size = New System.Drawing.Size(110, 16)
        Me.LabelPHASERecordNumber.Text = "Record Number        (Decimal)"
        'LabelPHASEParameter
        Me.LabelPHASEParameter.Location = New System.Drawing.Point(122, 41)
        Me.LabelPHASEParameter.Name = "LabelPHASEParameter"
        Me.LabelPHASEParameter.Size = New System.Drawing.Size(110, 16)
        Me.LabelPHASEParameter.Text = "Phase Parameter:"
        'ButtonPHASE
        Me.ButtonPHASE.Location = New System.Drawing.Point(6, 61)
        Me.ButtonPHASE.Name = "ButtonPHASE"
        Me.ButtonPHASE.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPHASE.Text = "Execute"
        'RadioButtonPHASEGet
        Me.RadioButtonPHASEGet.Location = New System.Drawing.Point(112, 61)
        Me.RadioButtonPHASEGet.Name = "RadioButtonPHASEGet"
        Me.RadioButtonPHASEGet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonPHASEGet.Checked = True
        Me.RadioButtonPHASEGet.Text = "Get"
        'RadioButtonPHASESet
        Me.RadioButtonPHASESet.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonPHASESet.Name = "RadioButtonPHASESet"
        Me.RadioButtonPHASESet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonPHASESet.Text = "Set"
        'TextBoxPHASEData
        Me.TextBoxPHASEData.Location = New System.Drawing.Point(142, 88)
        Me.TextBoxPHASEData.Name = "TextBoxPHASEData"
        Me.TextBoxPHASEData.Size = New System.Drawing.Size(100, 20)
        'ButtonPHASEClear
        Me.ButtonPHASEClear.Location = New System.Drawing.Point(6, 112)
        Me.ButtonPHASEClear.Name = "ButtonPHASEClear"
        Me.ButtonPHASEClear.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPHASEClear.Text = "Clear"
        'CheckBoxPHASEFormatted
        Me.CheckBoxPHASEFormatted.Location = New System.Drawing.Point(112, 112)
        Me.CheckBoxPHASEFormatted.Name = "CheckBoxPHASEFormatted"
        Me.CheckBoxPHASEFormatted.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxPHASEFormatted.Text = "Non-Formatted"
        'GroupBoxSET_RF_PWR
        Me.GroupBoxSET_RF_PWR.Location = New System.Drawing.Point(4, 456)
        Me.GroupBoxSET_RF_PWR.Name = "GroupBoxSET_RF_PWR"
        Me.GroupBoxSET_RF_PWR.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxSET_RF_PWR.Text = "SET_RF_PWR"
        'ButtonSET_RF_PWR
        Me.ButtonSET_RF_PWR.Location = New System.Drawing.Point(6, 16)
        Me.ButtonSET_RF_PWR.Name = "ButtonSET_RF_PWR"
        Me.ButtonSET_RF_PWR.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSET_RF_PWR.Text = "Set"
        'LabelSET_RF_PWRPALevel
        Me.LabelSET_RF_PWRPALevel.Location = New System.Drawing.Point(112, 16)
        Me.LabelSET_RF_PWRPALevel.Name = "LabelSET_RF_PWRPALevel"
        Me.LabelSET_RF_PWRPALevel.Size = New System.Drawing.Size(110, 16)
        Me.LabelSET_RF_PWRPALevel.Text = "PA Level"
        'GroupBoxEGPM
        Me.GroupBoxEGPM.Location = New System.Drawing.Point(310, 4)
        Me.GroupBoxEGPM.Name = "GroupBoxEGPM"
        Me.GroupBoxEGPM.Size = New System.Drawing.Size(300, 67)
        Me.GroupBoxEGPM.Text = "EGPM"
        'ButtonEGPMDisable
        Me.ButtonEGPMDisable.Location = New System.Drawing.Point(6, 16)
        Me.ButtonEGPMDisable.Name = "ButtonEGPMDisable"
        Me.ButtonEGPMDisable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonEGPMDisable.Text = "Disable"
        'ButtonEGPMEnable
        Me.ButtonEGPMEnable.Location = New System.Drawing.Point(112, 16)
        Me.ButtonEGPMEnable.Name = "ButtonEGPMEnable"
        Me.ButtonEGPMEnable.Size = New System.Drawing.Size(100, 23)
        Me.ButtonEGPMEnable.Text = "Enable"
        'LabelEGPMStatus
        Me.LabelEGPMStatus.Location = New System.Drawing.Point(6, 43)
        Me.LabelEGPMStatus.Name = "LabelEGPMStatus"
        Me.LabelEGPMStatus.Size = New System.Drawing.Size(110, 16)
        Me.LabelEGPMStatus.Text = "Status:"
        'GroupBoxTLPB
        Me.GroupBoxTLPB.Location = New System.Drawing.Point(310, 75)
        Me.GroupBoxTLPB.Name = "GroupBoxTLPB"
        Me.GroupBoxTLPB.Size = New System.Drawing.Size(300, 115)
        Me.GroupBoxTLPB.Text = "TLPB"
        'ButtonTLPBStop
        Me.ButtonTLPBStop.Location = New System.Drawing.Point(6, 16)
        Me.ButtonTLPBStop.Name = "ButtonTLPBStop"
        Me.ButtonTLPBStop.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTLPBStop.Text = "Stop"
        'ButtonTLPBStart
        Me.ButtonTLPBStart.Location = New System.Drawing.Point(112, 16)
        Me.ButtonTLPBStart.Name = "ButtonTLPBStart"
        Me.ButtonTLPBStart.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTLPBStart.Text = "Start"
        'LabelTLPBTimeSlot
        Me.LabelTLPBTimeSlot.Location = New System.Drawing.Point(6, 43)
        Me.LabelTLPBTimeSlot.Name = "LabelTLPBTimeSlot"
        Me.LabelTLPBTimeSlot.Size = New System.Drawing.Size(110, 16)
        Me.LabelTLPBTimeSlot.Text = "Time Slot (if required)  Valid Entries are 1-8"
        'LabelTLPBPALevel
        Me.LabelTLPBPALevel.Location = New System.Drawing.Point(122, 43)
        Me.LabelTLPBPALevel.Name = "LabelTLPBPALevel"
        Me.LabelTLPBPALevel.Size = New System.Drawing.Size(110, 16)
        Me.LabelTLPBPALevel.Text = "PA Level"
        'LabelTLPBChannel
        Me.LabelTLPBChannel.Location = New System.Drawing.Point(6, 63)
        Me.LabelTLPBChannel.Name = "LabelTLPBChannel"
        Me.LabelTLPBChannel.Size = New System.Drawing.Size(110, 16)
        Me.LabelTLPBChannel.Text = "Channel:"
        'TextBoxTLPBTimeSlot
        Me.TextBoxTLPBTimeSlot.Location = New System.Drawing.Point(122, 63)
        Me.TextBoxTLPBTimeSlot.Name = "TextBoxTLPBTimeSlot"
        Me.TextBoxTLPBTimeSlot.Size = New System.Drawing.Size(100, 20)
        'TextBoxTLPBChannel
        Me.TextBoxTLPBChannel.Location = New System.Drawing.Point(6, 87)
        Me.TextBoxTLPBChannel.Name = "TextBoxTLPBChannel"
        Me.TextBoxTLPBChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTLPBChannel.Text = "0"
        'GroupBoxSCMP
        Me.GroupBoxSCMP.Location = New System.Drawing.Point(310, 194)
        Me.GroupBoxSCMP.Name = "GroupBoxSCMP"
        Me.GroupBoxSCMP.Size = New System.Drawing.Size(300, 74)
        Me.GroupBoxSCMP.Text = "SCMP"
        'TextBoxSCMPChannel
        Me.TextBoxSCMPChannel.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxSCMPChannel.Name = "TextBoxSCMPChannel"
        Me.TextBoxSCMPChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSCMPChannel.Text = "0"
        'ButtonSCMPStop
        Me.ButtonSCMPStop.Location = New System.Drawing.Point(112, 16)
        Me.ButtonSCMPStop.Name = "ButtonSCMPStop"
        Me.ButtonSCMPStop.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSCMPStop.Text = "Stop"
        'ButtonSCMPInit
        Me.ButtonSCMPInit.Location = New System.Drawing.Point(6, 43)
        Me.ButtonSCMPInit.Name = "ButtonSCMPInit"
        Me.ButtonSCMPInit.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSCMPInit.Text = "INIT"
        'LabelSCMPChannel
        Me.LabelSCMPChannel.Location = New System.Drawing.Point(112, 43)
        Me.LabelSCMPChannel.Name = "LabelSCMPChannel"
        Me.LabelSCMPChannel.Size = New System.Drawing.Size(110, 16)
        Me.LabelSCMPChannel.Text = "Channel:"
        'GroupBoxRQ
        Me.GroupBoxRQ.Location = New System.Drawing.Point(310, 272)
        Me.GroupBoxRQ.Name = "GroupBoxRQ"
        Me.GroupBoxRQ.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxRQ.Text = "RQ"
        'ComboBoxRQ
        Me.ComboBoxRQ.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRQ.Name = "ComboBoxRQ"
        Me.ComboBoxRQ.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRQ.Items.AddRange(New Object() {"00 - Camp Status", "02 - Smart Battery Data", "03 - Request System Info", "0F - RQIQ", "10 - RQEP", "11 - RQPI", "12 - RQWCS", "13 - RQWDAC", "18 - RQIFS", "19 - RQWPI", "1A - RQRR", "99 - Manual Entry"})
        'ButtonRQ
        Me.ButtonRQ.Location = New System.Drawing.Point(132, 16)
        Me.ButtonRQ.Name = "ButtonRQ"
        Me.ButtonRQ.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRQ.Text = "Execute"
        'TextBoxRQData
        Me.TextBoxRQData.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxRQData.Name = "TextBoxRQData"
        Me.TextBoxRQData.Size = New System.Drawing.Size(100, 20)
        'LabelRQData
        Me.LabelRQData.Location = New System.Drawing.Point(112, 43)
        Me.LabelRQData.Name = "LabelRQData"
        Me.LabelRQData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRQData.Text = "Data:"
        'GroupBoxWRITE_DA
        Me.GroupBoxWRITE_DA.Location = New System.Drawing.Point(310, 347)
        Me.GroupBoxWRITE_DA.Name = "GroupBoxWRITE_DA"
        Me.GroupBoxWRITE_DA.Size = New System.Drawing.Size(300, 72)
        Me.GroupBoxWRITE_DA.Text = "WRITE_DA"
        'ButtonWRITE_DA
        Me.ButtonWRITE_DA.Location = New System.Drawing.Point(6, 16)
        Me.ButtonWRITE_DA.Name = "ButtonWRITE_DA"
        Me.ButtonWRITE_DA.Size = New System.Drawing.Size(100, 23)
        Me.ButtonWRITE_DA.Text = "Execute"
        'TextBoxWRITE_DAData
        Me.TextBoxWRITE_DAData.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxWRITE_DAData.Name = "TextBoxWRITE_DAData"
        Me.TextBoxWRITE_DAData.Size = New System.Drawing.Size(100, 20)
        'ComboBoxWRITE_DA
        Me.ComboBoxWRITE_DA.Location = New System.Drawing.Point(6, 43)
        Me.ComboBoxWRITE_DA.Name = "ComboBoxWRITE_DA"
        Me.ComboBoxWRITE_DA.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxWRITE_DA.Items.AddRange(New Object() {"12 - Charge Control", "13 - Charge Reg. Volt", "99 - Manual Entry"})
        'LabelWRITE_DAData
        Me.LabelWRITE_DAData.Location = New System.Drawing.Point(132, 43)
        Me.LabelWRITE_DAData.Name = "LabelWRITE_DAData"
        Me.LabelWRITE_DAData.Size = New System.Drawing.Size(110, 16)
        Me.LabelWRITE_DAData.Text = "Data:"
        'GroupBoxGPRS_SEND
        Me.GroupBoxGPRS_SEND.Location = New System.Drawing.Point(616, 4)
        Me.GroupBoxGPRS_SEND.Name = "GroupBoxGPRS_SEND"
        Me.GroupBoxGPRS_SEND.Size = New System.Drawing.Size(300, 115)
        Me.GroupBoxGPRS_SEND.Text = "GPRS_SEND"
        'ButtonGPRS_SEND
        Me.ButtonGPRS_SEND.Location = New System.Drawing.Point(6, 16)
        Me.ButtonGPRS_SEND.Name = "ButtonGPRS_SEND"
        Me.ButtonGPRS_SEND.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGPRS_SEND.Text = "GPRS_SEND"
        'LabelGPRS_SENDPeak
        Me.LabelGPRS_SENDPeak.Location = New System.Drawing.Point(112, 16)
        Me.LabelGPRS_SENDPeak.Name = "LabelGPRS_SENDPeak"
        Me.LabelGPRS_SENDPeak.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_SENDPeak.Text = "GPRS_SEND Peak"
        'LabelGPRS_SENDPriority
        Me.LabelGPRS_SENDPriority.Location = New System.Drawing.Point(6, 43)
        Me.LabelGPRS_SENDPriority.Name = "LabelGPRS_SENDPriority"
        Me.LabelGPRS_SENDPriority.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_SENDPriority.Text = "GPRS_SEND Priority"
        'LabelGPRS_SENDRLC
        Me.LabelGPRS_SENDRLC.Location = New System.Drawing.Point(122, 43)
        Me.LabelGPRS_SENDRLC.Name = "LabelGPRS_SENDRLC"
        Me.LabelGPRS_SENDRLC.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_SENDRLC.Text = "GPRS_SENDRLC"
        'LabelGPRS_SENDLLCPDU
        Me.LabelGPRS_SENDLLCPDU.Location = New System.Drawing.Point(6, 63)
        Me.LabelGPRS_SENDLLCPDU.Name = "LabelGPRS_SENDLLCPDU"
        Me.LabelGPRS_SENDLLCPDU.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_SENDLLCPDU.Text = "GPRS_SENDLLCPDU"
        'GroupBoxGPRS_LPB
        Me.GroupBoxGPRS_LPB.Location = New System.Drawing.Point(922, 4)
        Me.GroupBoxGPRS_LPB.Name = "GroupBoxGPRS_LPB"
        Me.GroupBoxGPRS_LPB.Size = New System.Drawing.Size(300, 530)
        Me.GroupBoxGPRS_LPB.Text = "GPRS_LPB"
        'ButtonGPRS_LPB
        Me.ButtonGPRS_LPB.Location = New System.Drawing.Point(6, 16)
        Me.ButtonGPRS_LPB.Name = "ButtonGPRS_LPB"
        Me.ButtonGPRS_LPB.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGPRS_LPB.Text = "GPRS_LPB"
        'LabelGPRS_LPBCodingSchemeTN7
        Me.LabelGPRS_LPBCodingSchemeTN7.Location = New System.Drawing.Point(112, 16)
        Me.LabelGPRS_LPBCodingSchemeTN7.Name = "LabelGPRS_LPBCodingSchemeTN7"
        Me.LabelGPRS_LPBCodingSchemeTN7.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN7.Text = "GPRS_LPB Coding Scheme TN7"
        'LabelGPRS_LPBCodingSchemeTN6
        Me.LabelGPRS_LPBCodingSchemeTN6.Location = New System.Drawing.Point(6, 43)
        Me.LabelGPRS_LPBCodingSchemeTN6.Name = "LabelGPRS_LPBCodingSchemeTN6"
        Me.LabelGPRS_LPBCodingSchemeTN6.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN6.Text = "GPRS_LPB Coding Scheme TN6"
        'LabelGPRS_LPBCodingSchemeTN5
        Me.LabelGPRS_LPBCodingSchemeTN5.Location = New System.Drawing.Point(122, 43)
        Me.LabelGPRS_LPBCodingSchemeTN5.Name = "LabelGPRS_LPBCodingSchemeTN5"
        Me.LabelGPRS_LPBCodingSchemeTN5.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN5.Text = "GPRS_LPB Coding Scheme TN5"
        'LabelGPRS_LPBCodingSchemeTN4
        Me.LabelGPRS_LPBCodingSchemeTN4.Location = New System.Drawing.Point(6, 63)
        Me.LabelGPRS_LPBCodingSchemeTN4.Name = "LabelGPRS_LPBCodingSchemeTN4"
        Me.LabelGPRS_LPBCodingSchemeTN4.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN4.Text = "GPRS_LPB Coding Scheme TN4"
        'LabelGPRS_LPBCodingSchemeTN3
        Me.LabelGPRS_LPBCodingSchemeTN3.Location = New System.Drawing.Point(122, 63)
        Me.LabelGPRS_LPBCodingSchemeTN3.Name = "LabelGPRS_LPBCodingSchemeTN3"
        Me.LabelGPRS_LPBCodingSchemeTN3.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN3.Text = "GPRS_LPB Coding Scheme TN3"
        'LabelGPRS_LPBCodingSchemeTN2
        Me.LabelGPRS_LPBCodingSchemeTN2.Location = New System.Drawing.Point(6, 83)
        Me.LabelGPRS_LPBCodingSchemeTN2.Name = "LabelGPRS_LPBCodingSchemeTN2"
        Me.LabelGPRS_LPBCodingSchemeTN2.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN2.Text = "GPRS_LPB Coding Scheme TN2"
        'LabelGPRS_LPBCodingSchemeTN1
        Me.LabelGPRS_LPBCodingSchemeTN1.Location = New System.Drawing.Point(122, 83)
        Me.LabelGPRS_LPBCodingSchemeTN1.Name = "LabelGPRS_LPBCodingSchemeTN1"
        Me.LabelGPRS_LPBCodingSchemeTN1.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN1.Text = "GPRS_LPB Coding Scheme TN1"
        'LabelGPRS_LPBCodingSchemeTN0
        Me.LabelGPRS_LPBCodingSchemeTN0.Location = New System.Drawing.Point(6, 103)
        Me.LabelGPRS_LPBCodingSchemeTN0.Name = "LabelGPRS_LPBCodingSchemeTN0"
        Me.LabelGPRS_LPBCodingSchemeTN0.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeTN0.Text = "GPRS_LPB Coding Scheme TN0"
        'GroupBoxGPRS_LPBUplinkMultislot
        Me.GroupBoxGPRS_LPBUplinkMultislot.Location = New System.Drawing.Point(1228, 4)
        Me.GroupBoxGPRS_LPBUplinkMultislot.Name = "GroupBoxGPRS_LPBUplinkMultislot"
        Me.GroupBoxGPRS_LPBUplinkMultislot.Size = New System.Drawing.Size(300, 41)
        Me.GroupBoxGPRS_LPBUplinkMultislot.Text = "GPRS_LPB Uplink Multislot"
        'RadioButtonGPRS_LPBUplinkMultislotOn
        Me.RadioButtonGPRS_LPBUplinkMultislotOn.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonGPRS_LPBUplinkMultislotOn.Name = "RadioButtonGPRS_LPBUplinkMultislotOn"
        Me.RadioButtonGPRS_LPBUplinkMultislotOn.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBUplinkMultislotOn.Text = "GPRS_LPB Uplink Multislot On"
        'RadioButtonGPRS_LPBUplinkMultislotOff
        Me.RadioButtonGPRS_LPBUplinkMultislotOff.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonGPRS_LPBUplinkMultislotOff.Name = "RadioButtonGPRS_LPBUplinkMultislotOff"
        Me.RadioButtonGPRS_LPBUplinkMultislotOff.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBUplinkMultislotOff.Text = "GPRS_LPB Uplink Multislot Off"
        'TextBoxGPRS_LPBChannel
        Me.TextBoxGPRS_LPBChannel.Location = New System.Drawing.Point(122, 103)
        Me.TextBoxGPRS_LPBChannel.Name = "TextBoxGPRS_LPBChannel"
        Me.TextBoxGPRS_LPBChannel.Size = New System.Drawing.Size(100, 20)
        'ComboBoxGPRS_LPBCodingScheme
        Me.ComboBoxGPRS_LPBCodingScheme.Location = New System.Drawing.Point(6, 127)
        Me.ComboBoxGPRS_LPBCodingScheme.Name = "ComboBoxGPRS_LPBCodingScheme"
        Me.ComboBoxGPRS_LPBCodingScheme.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGPRS_LPBCodingScheme.Items.AddRange(New Object() {"00 - CS-1", "01 - CS-2", "02 - CS-3", "03 - CS-4"})
        'TextBoxGPRS_LPBDownlinkTimeslot
        Me.TextBoxGPRS_LPBDownlinkTimeslot.Location = New System.Drawing.Point(132, 127)
        Me.TextBoxGPRS_LPBDownlinkTimeslot.Name = "TextBoxGPRS_LPBDownlinkTimeslot"
        Me.TextBoxGPRS_LPBDownlinkTimeslot.Size = New System.Drawing.Size(100, 20)
        'TextBoxGPRS_LPBUplinkTimeslot
        Me.TextBoxGPRS_LPBUplinkTimeslot.Location = New System.Drawing.Point(6, 152)
        Me.TextBoxGPRS_LPBUplinkTimeslot.Name = "TextBoxGPRS_LPBUplinkTimeslot"
        Me.TextBoxGPRS_LPBUplinkTimeslot.Size = New System.Drawing.Size(100, 20)
        'ComboBoxGPRS_LPBChanMeas
        Me.ComboBoxGPRS_LPBChanMeas.Location = New System.Drawing.Point(112, 152)
        Me.ComboBoxGPRS_LPBChanMeas.Name = "ComboBoxGPRS_LPBChanMeas"
        Me.ComboBoxGPRS_LPBChanMeas.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGPRS_LPBChanMeas.Items.AddRange(New Object() {"00 - BCCH", "01 - PDCH"})
        'GroupBoxGPRS_LPBMode
        Me.GroupBoxGPRS_LPBMode.Location = New System.Drawing.Point(1228, 49)
        Me.GroupBoxGPRS_LPBMode.Name = "GroupBoxGPRS_LPBMode"
        Me.GroupBoxGPRS_LPBMode.Size = New System.Drawing.Size(300, 41)
        Me.GroupBoxGPRS_LPBMode.Text = "GPRS_LPB Mode"
        'RadioButtonGPRS_LPBModeGPRS
        Me.RadioButtonGPRS_LPBModeGPRS.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonGPRS_LPBModeGPRS.Name = "RadioButtonGPRS_LPBModeGPRS"
        Me.RadioButtonGPRS_LPBModeGPRS.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBModeGPRS.Text = "GPRS_LPB Mode GPRS"
        'RadioButtonGPRS_LPBModeEGPRS
        Me.RadioButtonGPRS_LPBModeEGPRS.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonGPRS_LPBModeEGPRS.Name = "RadioButtonGPRS_LPBModeEGPRS"
        Me.RadioButtonGPRS_LPBModeEGPRS.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBModeEGPRS.Text = "GPRS_LPB Mode EGPRS"
        'GroupBoxUplinkAccess
        Me.GroupBoxUplinkAccess.Location = New System.Drawing.Point(1228, 94)
        Me.GroupBoxUplinkAccess.Name = "GroupBoxUplinkAccess"
        Me.GroupBoxUplinkAccess.Size = New System.Drawing.Size(300, 24)
        Me.GroupBoxUplinkAccess.Text = "Uplink Access"
        'RadioButtonGPRS_LPBUplinkAccessOn
        Me.RadioButtonGPRS_LPBUplinkAccessOn.Location = New System.Drawing.Point(6, 177)
        Me.RadioButtonGPRS_LPBUplinkAccessOn.Name = "RadioButtonGPRS_LPBUplinkAccessOn"
        Me.RadioButtonGPRS_LPBUplinkAccessOn.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBUplinkAccessOn.Text = "GPRS_LPB Uplink Access On"
        'RadioButtonGPRS_LPBUplinkAccessOff
        Me.RadioButtonGPRS_LPBUplinkAccessOff.Location = New System.Drawing.Point(142, 177)
        Me.RadioButtonGPRS_LPBUplinkAccessOff.Name = "RadioButtonGPRS_LPBUplinkAccessOff"
        Me.RadioButtonGPRS_LPBUplinkAccessOff.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPRS_LPBUplinkAccessOff.Text = "GPRS_LPB Uplink Access Off"
        'TextBoxGPRS_LPBAccessType
        Me.TextBoxGPRS_LPBAccessType.Location = New System.Drawing.Point(6, 198)
        Me.TextBoxGPRS_LPBAccessType.Name = "TextBoxGPRS_LPBAccessType"
        Me.TextBoxGPRS_LPBAccessType.Size = New System.Drawing.Size(100, 20)
        'TextBoxGPRS_LPBUplinkType
        Me.TextBoxGPRS_LPBUplinkType.Location = New System.Drawing.Point(112, 198)
        Me.TextBoxGPRS_LPBUplinkType.Name = "TextBoxGPRS_LPBUplinkType"
        Me.TextBoxGPRS_LPBUplinkType.Size = New System.Drawing.Size(100, 20)
        'LabelGPRS_LPBChannel
        Me.LabelGPRS_LPBChannel.Location = New System.Drawing.Point(6, 222)
        Me.LabelGPRS_LPBChannel.Name = "LabelGPRS_LPBChannel"
        Me.LabelGPRS_LPBChannel.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBChannel.Text = "GPRS_LPB Channel"
        'LabelGPRS_LPBTSC
        Me.LabelGPRS_LPBTSC.Location = New System.Drawing.Point(122, 222)
        Me.LabelGPRS_LPBTSC.Name = "LabelGPRS_LPBTSC"
        Me.LabelGPRS_LPBTSC.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBTSC.Text = "GPRS_LPBTSC"
        'LabelGPRS_LPBTimingAdvance
        Me.LabelGPRS_LPBTimingAdvance.Location = New System.Drawing.Point(6, 242)
        Me.LabelGPRS_LPBTimingAdvance.Name = "LabelGPRS_LPBTimingAdvance"
        Me.LabelGPRS_LPBTimingAdvance.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBTimingAdvance.Text = "GPRS_LPB Timing Advance"
        'LabelGPRS_LPBDownlinkTimeslot
        Me.LabelGPRS_LPBDownlinkTimeslot.Location = New System.Drawing.Point(122, 242)
        Me.LabelGPRS_LPBDownlinkTimeslot.Name = "LabelGPRS_LPBDownlinkTimeslot"
        Me.LabelGPRS_LPBDownlinkTimeslot.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBDownlinkTimeslot.Text = "GPRS_LPB Downlink Timeslot"
        'LabelGPRS_LPBUplinkTimeslot
        Me.LabelGPRS_LPBUplinkTimeslot.Location = New System.Drawing.Point(6, 262)
        Me.LabelGPRS_LPBUplinkTimeslot.Name = "LabelGPRS_LPBUplinkTimeslot"
        Me.LabelGPRS_LPBUplinkTimeslot.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBUplinkTimeslot.Text = "GPRS_LPB Uplink Timeslot"
        'LabelGPRS_LPBAlpha
        Me.LabelGPRS_LPBAlpha.Location = New System.Drawing.Point(122, 262)
        Me.LabelGPRS_LPBAlpha.Name = "LabelGPRS_LPBAlpha"
        Me.LabelGPRS_LPBAlpha.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBAlpha.Text = "GPRS_LPB Alpha"
        'LabelGPRS_LPBTavg
        Me.LabelGPRS_LPBTavg.Location = New System.Drawing.Point(6, 282)
        Me.LabelGPRS_LPBTavg.Name = "LabelGPRS_LPBTavg"
        Me.LabelGPRS_LPBTavg.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBTavg.Text = "GPRS_LPB Tavg"
        'LabelGPRS_LPBGammaTN0
        Me.LabelGPRS_LPBGammaTN0.Location = New System.Drawing.Point(122, 282)
        Me.LabelGPRS_LPBGammaTN0.Name = "LabelGPRS_LPBGammaTN0"
        Me.LabelGPRS_LPBGammaTN0.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN0.Text = "GPRS_LPB Gamma TN0"
        'LabelGPRS_LPBGammaTN1
        Me.LabelGPRS_LPBGammaTN1.Location = New System.Drawing.Point(6, 302)
        Me.LabelGPRS_LPBGammaTN1.Name = "LabelGPRS_LPBGammaTN1"
        Me.LabelGPRS_LPBGammaTN1.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN1.Text = "GPRS_LPB Gamma TN1"
        'LabelGPRS_LPBGammaTN2
        Me.LabelGPRS_LPBGammaTN2.Location = New System.Drawing.Point(122, 302)
        Me.LabelGPRS_LPBGammaTN2.Name = "LabelGPRS_LPBGammaTN2"
        Me.LabelGPRS_LPBGammaTN2.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN2.Text = "GPRS_LPB Gamma TN2"
        'LabelGPRS_LPBGammaTN3
        Me.LabelGPRS_LPBGammaTN3.Location = New System.Drawing.Point(6, 322)
        Me.LabelGPRS_LPBGammaTN3.Name = "LabelGPRS_LPBGammaTN3"
        Me.LabelGPRS_LPBGammaTN3.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN3.Text = "GPRS_LPB Gamma TN3"
        'LabelGPRS_LPBGammaTN4
        Me.LabelGPRS_LPBGammaTN4.Location = New System.Drawing.Point(122, 322)
        Me.LabelGPRS_LPBGammaTN4.Name = "LabelGPRS_LPBGammaTN4"
        Me.LabelGPRS_LPBGammaTN4.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN4.Text = "GPRS_LPB Gamma TN4"
        'LabelGPRS_LPBGammaTN5
        Me.LabelGPRS_LPBGammaTN5.Location = New System.Drawing.Point(6, 342)
        Me.LabelGPRS_LPBGammaTN5.Name = "LabelGPRS_LPBGammaTN5"
        Me.LabelGPRS_LPBGammaTN5.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN5.Text = "GPRS_LPB Gamma TN5"
        'LabelGPRS_LPBGammaTN6
        Me.LabelGPRS_LPBGammaTN6.Location = New System.Drawing.Point(122, 342)
        Me.LabelGPRS_LPBGammaTN6.Name = "LabelGPRS_LPBGammaTN6"
        Me.LabelGPRS_LPBGammaTN6.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN6.Text = "GPRS_LPB Gamma TN6"
        'LabelGPRS_LPBGammaTN7
        Me.LabelGPRS_LPBGammaTN7.Location = New System.Drawing.Point(6, 362)
        Me.LabelGPRS_LPBGammaTN7.Name = "LabelGPRS_LPBGammaTN7"
        Me.LabelGPRS_LPBGammaTN7.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBGammaTN7.Text = "GPRS_LPB Gamma TN7"
        'LabelGPRS_LPBAccessType
        Me.LabelGPRS_LPBAccessType.Location = New System.Drawing.Point(122, 362)
        Me.LabelGPRS_LPBAccessType.Name = "LabelGPRS_LPBAccessType"
        Me.LabelGPRS_LPBAccessType.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBAccessType.Text = "GPRS_LPB Access Type"
        'LabelGPRS_LPBUplinkType
        Me.LabelGPRS_LPBUplinkType.Location = New System.Drawing.Point(6, 382)
        Me.LabelGPRS_LPBUplinkType.Name = "LabelGPRS_LPBUplinkType"
        Me.LabelGPRS_LPBUplinkType.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBUplinkType.Text = "GPRS_LPB Uplink Type"
        'GroupBoxRSSI_RSCP
        Me.GroupBoxRSSI_RSCP.Location = New System.Drawing.Point(1228, 122)
        Me.GroupBoxRSSI_RSCP.Name = "GroupBoxRSSI_RSCP"
        Me.GroupBoxRSSI_RSCP.Size = New System.Drawing.Size(300, 72)
        Me.GroupBoxRSSI_RSCP.Text = "RSSI_RSCP"
        'ComboBoxRSSI_RSCP
        Me.ComboBoxRSSI_RSCP.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRSSI_RSCP.Name = "ComboBoxRSSI_RSCP"
        Me.ComboBoxRSSI_RSCP.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRSSI_RSCP.Items.AddRange(New Object() {"00 - RSSI_RAW", "01 - RSSI_COMP", "02 - RSCP", "03 - LNA", "04 - RSSI2_RAW", "05 - RSSI_RAW_DIVERSITY", "06 - RSSI_COM_DIVERSITY", "FF - ALL"})
        'TextBoxRSSI_RSCP
        Me.TextBoxRSSI_RSCP.Location = New System.Drawing.Point(132, 16)
        Me.TextBoxRSSI_RSCP.Name = "TextBoxRSSI_RSCP"
        Me.TextBoxRSSI_RSCP.Size = New System.Drawing.Size(100, 20)
        'TextBoxCarrierSynAttnPALevel
        Me.TextBoxCarrierSynAttnPALevel.Location = New System.Drawing.Point(122, 186)
        Me.TextBoxCarrierSynAttnPALevel.Name = "TextBoxCarrierSynAttnPALevel"
        Me.TextBoxCarrierSynAttnPALevel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCarrierSynAttnPALevel.Text = "0"
        'TextBoxDynamicPowerPALevel
        Me.TextBoxDynamicPowerPALevel.Location = New System.Drawing.Point(6, 210)
        Me.TextBoxDynamicPowerPALevel.Name = "TextBoxDynamicPowerPALevel"
        Me.TextBoxDynamicPowerPALevel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxDynamicPowerPALevel.Text = "0"
        'TextBoxSetRFPowerPALevel
        Me.TextBoxSetRFPowerPALevel.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxSetRFPowerPALevel.Name = "TextBoxSetRFPowerPALevel"
        Me.TextBoxSetRFPowerPALevel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSetRFPowerPALevel.Text = "0"
        'ButtonRSSI_RSCP
        Me.ButtonRSSI_RSCP.Location = New System.Drawing.Point(6, 41)
        Me.ButtonRSSI_RSCP.Name = "ButtonRSSI_RSCP"
        Me.ButtonRSSI_RSCP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRSSI_RSCP.Text = "Get"
        'GroupBoxAD_CONV
        Me.GroupBoxAD_CONV.Location = New System.Drawing.Point(1228, 198)
        Me.GroupBoxAD_CONV.Name = "GroupBoxAD_CONV"
        Me.GroupBoxAD_CONV.Size = New System.Drawing.Size(300, 92)
        Me.GroupBoxAD_CONV.Text = "AD_CONV"
        'ComboBoxAD_CONV
        Me.ComboBoxAD_CONV.Location = New System.Drawing.Point(6, 63)
        Me.ComboBoxAD_CONV.Name = "ComboBoxAD_CONV"
        Me.ComboBoxAD_CONV.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxAD_CONV.Items.AddRange(New Object() {"000A - Unphased B+Sense", "000B - Phased B+Sense", "000C - Unphased BATSense", "000D - Phased BATSense", "000E - Unphased LiCELL", "0010 - Unphased MPBSENSE", "0011 - Phased MPBSENSE", "0012 - Unphased BATT_THERM", "0013 - Phased BATT_THERM", "0021 - Unphased Charger Curr", "0025 - Phased Charger Curr", "0030 - Unphased Ambient Light Sensor", "0032 - Phased Current Sense Charge", "0033 - Unphased Current Sense Discharge", "0038 - Unphased USB ID", "0042 - Unphased Sec Ambient Light Sensor", "00FF - ALL Parameters", "9999 - (Manual Entry)"})
        'RadioButtonCARRIERDynamicPowerAFCDeactivated
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Location = New System.Drawing.Point(112, 210)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Name = "RadioButtonCARRIERDynamicPowerAFCDeactivated"
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonCARRIERDynamicPowerAFCDeactivated.Text = "AFC Deactivated"
        'RadioButtonCARRIERDynamicPowerAFCActivated
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Location = New System.Drawing.Point(6, 234)
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Name = "RadioButtonCARRIERDynamicPowerAFCActivated"
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Checked = True
        Me.RadioButtonCARRIERDynamicPowerAFCActivated.Text = "AFC Activated"
        'CheckBoxCARRIERDynamicPower
        Me.CheckBoxCARRIERDynamicPower.Location = New System.Drawing.Point(142, 234)
        Me.CheckBoxCARRIERDynamicPower.Name = "CheckBoxCARRIERDynamicPower"
        Me.CheckBoxCARRIERDynamicPower.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxCARRIERDynamicPower.Text = "Dynamic Power?"
        'CheckBoxCARRIER_SYN_ATTN
        Me.CheckBoxCARRIER_SYN_ATTN.Location = New System.Drawing.Point(6, 255)
        Me.CheckBoxCARRIER_SYN_ATTN.Name = "CheckBoxCARRIER_SYN_ATTN"
        Me.CheckBoxCARRIER_SYN_ATTN.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxCARRIER_SYN_ATTN.Text = "CARRIER_SYN_ATTN?"
        'NumericUpDownTLPBPALevel
        Me.NumericUpDownTLPBPALevel.Location = New System.Drawing.Point(112, 87)
        Me.NumericUpDownTLPBPALevel.Name = "NumericUpDownTLPBPALevel"
        Me.NumericUpDownTLPBPALevel.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownTLPBPALevel.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        'NumericUpDownGPRS_SENDLLCPDU
        Me.NumericUpDownGPRS_SENDLLCPDU.Location = New System.Drawing.Point(122, 63)
        Me.NumericUpDownGPRS_SENDLLCPDU.Name = "NumericUpDownGPRS_SENDLLCPDU"
        Me.NumericUpDownGPRS_SENDLLCPDU.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_SENDRLC
        Me.NumericUpDownGPRS_SENDRLC.Location = New System.Drawing.Point(188, 63)
        Me.NumericUpDownGPRS_SENDRLC.Name = "NumericUpDownGPRS_SENDRLC"
        Me.NumericUpDownGPRS_SENDRLC.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_SENDPriority
        Me.NumericUpDownGPRS_SENDPriority.Location = New System.Drawing.Point(6, 87)
        Me.NumericUpDownGPRS_SENDPriority.Name = "NumericUpDownGPRS_SENDPriority"
        Me.NumericUpDownGPRS_SENDPriority.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_SENDPeak
        Me.NumericUpDownGPRS_SENDPeak.Location = New System.Drawing.Point(72, 87)
        Me.NumericUpDownGPRS_SENDPeak.Name = "NumericUpDownGPRS_SENDPeak"
        Me.NumericUpDownGPRS_SENDPeak.Size = New System.Drawing.Size(60, 20)
        'LabelGPRS_LPBCodingSchemeList
        Me.LabelGPRS_LPBCodingSchemeList.Location = New System.Drawing.Point(122, 382)
        Me.LabelGPRS_LPBCodingSchemeList.Name = "LabelGPRS_LPBCodingSchemeList"
        Me.LabelGPRS_LPBCodingSchemeList.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPRS_LPBCodingSchemeList.Text = "GPRS_LPB Coding Scheme List"
        'NumericUpDownGPRS_LPBCodingSchemeTN0
        Me.NumericUpDownGPRS_LPBCodingSchemeTN0.Location = New System.Drawing.Point(238, 382)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN0.Name = "NumericUpDownGPRS_LPBCodingSchemeTN0"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN0.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN1
        Me.NumericUpDownGPRS_LPBCodingSchemeTN1.Location = New System.Drawing.Point(6, 406)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN1.Name = "NumericUpDownGPRS_LPBCodingSchemeTN1"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN1.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN2
        Me.NumericUpDownGPRS_LPBCodingSchemeTN2.Location = New System.Drawing.Point(72, 406)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN2.Name = "NumericUpDownGPRS_LPBCodingSchemeTN2"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN2.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN3
        Me.NumericUpDownGPRS_LPBCodingSchemeTN3.Location = New System.Drawing.Point(138, 406)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN3.Name = "NumericUpDownGPRS_LPBCodingSchemeTN3"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN3.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN4
        Me.NumericUpDownGPRS_LPBCodingSchemeTN4.Location = New System.Drawing.Point(204, 406)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN4.Name = "NumericUpDownGPRS_LPBCodingSchemeTN4"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN4.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN5
        Me.NumericUpDownGPRS_LPBCodingSchemeTN5.Location = New System.Drawing.Point(6, 430)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN5.Name = "NumericUpDownGPRS_LPBCodingSchemeTN5"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN5.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN6
        Me.NumericUpDownGPRS_LPBCodingSchemeTN6.Location = New System.Drawing.Point(72, 430)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN6.Name = "NumericUpDownGPRS_LPBCodingSchemeTN6"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN6.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBCodingSchemeTN7
        Me.NumericUpDownGPRS_LPBCodingSchemeTN7.Location = New System.Drawing.Point(138, 430)
        Me.NumericUpDownGPRS_LPBCodingSchemeTN7.Name = "NumericUpDownGPRS_LPBCodingSchemeTN7"
        Me.NumericUpDownGPRS_LPBCodingSchemeTN7.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBTSC
        Me.NumericUpDownGPRS_LPBTSC.Location = New System.Drawing.Point(204, 430)
        Me.NumericUpDownGPRS_LPBTSC.Name = "NumericUpDownGPRS_LPBTSC"
        Me.NumericUpDownGPRS_LPBTSC.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBTimingAdvance
        Me.NumericUpDownGPRS_LPBTimingAdvance.Location = New System.Drawing.Point(6, 454)
        Me.NumericUpDownGPRS_LPBTimingAdvance.Name = "NumericUpDownGPRS_LPBTimingAdvance"
        Me.NumericUpDownGPRS_LPBTimingAdvance.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBAlpha
        Me.NumericUpDownGPRS_LPBAlpha.Location = New System.Drawing.Point(72, 454)
        Me.NumericUpDownGPRS_LPBAlpha.Name = "NumericUpDownGPRS_LPBAlpha"
        Me.NumericUpDownGPRS_LPBAlpha.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBTavg
        Me.NumericUpDownGPRS_LPBTavg.Location = New System.Drawing.Point(138, 454)
        Me.NumericUpDownGPRS_LPBTavg.Name = "NumericUpDownGPRS_LPBTavg"
        Me.NumericUpDownGPRS_LPBTavg.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN0
        Me.NumericUpDownGPRS_LPBGammaTN0.Location = New System.Drawing.Point(204, 454)
        Me.NumericUpDownGPRS_LPBGammaTN0.Name = "NumericUpDownGPRS_LPBGammaTN0"
        Me.NumericUpDownGPRS_LPBGammaTN0.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN1
        Me.NumericUpDownGPRS_LPBGammaTN1.Location = New System.Drawing.Point(6, 478)
        Me.NumericUpDownGPRS_LPBGammaTN1.Name = "NumericUpDownGPRS_LPBGammaTN1"
        Me.NumericUpDownGPRS_LPBGammaTN1.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN2
        Me.NumericUpDownGPRS_LPBGammaTN2.Location = New System.Drawing.Point(72, 478)
        Me.NumericUpDownGPRS_LPBGammaTN2.Name = "NumericUpDownGPRS_LPBGammaTN2"
        Me.NumericUpDownGPRS_LPBGammaTN2.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN3
        Me.NumericUpDownGPRS_LPBGammaTN3.Location = New System.Drawing.Point(138, 478)
        Me.NumericUpDownGPRS_LPBGammaTN3.Name = "NumericUpDownGPRS_LPBGammaTN3"
        Me.NumericUpDownGPRS_LPBGammaTN3.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN4
        Me.NumericUpDownGPRS_LPBGammaTN4.Location = New System.Drawing.Point(204, 478)
        Me.NumericUpDownGPRS_LPBGammaTN4.Name = "NumericUpDownGPRS_LPBGammaTN4"
        Me.NumericUpDownGPRS_LPBGammaTN4.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN5
        Me.NumericUpDownGPRS_LPBGammaTN5.Location = New System.Drawing.Point(6, 502)
        Me.NumericUpDownGPRS_LPBGammaTN5.Name = "NumericUpDownGPRS_LPBGammaTN5"
        Me.NumericUpDownGPRS_LPBGammaTN5.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN6
        Me.NumericUpDownGPRS_LPBGammaTN6.Location = New System.Drawing.Point(72, 502)
        Me.NumericUpDownGPRS_LPBGammaTN6.Name = "NumericUpDownGPRS_LPBGammaTN6"
        Me.NumericUpDownGPRS_LPBGammaTN6.Size = New System.Drawing.Size(60, 20)
        'NumericUpDownGPRS_LPBGammaTN7
        Me.NumericUpDownGPRS_LPBGammaTN7.Location = New System.Drawing.Point(138, 502)
        Me.NumericUpDownGPRS_LPBGammaTN7.Name = "NumericUpDownGPRS_LPBGammaTN7"
        Me.NumericUpDownGPRS_LPBGammaTN7.Size = New System.Drawing.Size(60, 20)
        'ComboBoxGPRSSendLLCFrameType
        Me.ComboBoxGPRSSendLLCFrameType.Location = New System.Drawing.Point(1234, 382)
        Me.ComboBoxGPRSSendLLCFrameType.Name = "ComboBoxGPRSSendLLCFrameType"
        Me.ComboBoxGPRSSendLLCFrameType.Size = New System.Drawing.Size(120, 21)
        'GroupBoxCall
        Me.GroupBoxCall.Location = New System.Drawing.Point(1228, 294)
        Me.GroupBoxCall.Name = "GroupBoxCall"
        Me.GroupBoxCall.Size = New System.Drawing.Size(300, 74)
        Me.GroupBoxCall.Text = "CALL"
        'ButtonEndCall
        Me.ButtonEndCall.Location = New System.Drawing.Point(6, 16)
        Me.ButtonEndCall.Name = "ButtonEndCall"
        Me.ButtonEndCall.Size = New System.Drawing.Size(100, 23)
        Me.ButtonEndCall.Text = "End"
        'ButtonAnswerCall
        Me.ButtonAnswerCall.Location = New System.Drawing.Point(112, 16)
        Me.ButtonAnswerCall.Name = "ButtonAnswerCall"
        Me.ButtonAnswerCall.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAnswerCall.Text = "Answer"
        'ButtonInitiateCall
        Me.ButtonInitiateCall.Location = New System.Drawing.Point(6, 43)
        Me.ButtonInitiateCall.Name = "ButtonInitiateCall"
        Me.ButtonInitiateCall.Size = New System.Drawing.Size(100, 23)
        Me.ButtonInitiateCall.Text = "Initiate"
        'CheckBoxCarrierSynAttnPALevelDBM
        Me.CheckBoxCarrierSynAttnPALevelDBM.Location = New System.Drawing.Point(142, 255)
        Me.CheckBoxCarrierSynAttnPALevelDBM.Name = "CheckBoxCarrierSynAttnPALevelDBM"
        Me.CheckBoxCarrierSynAttnPALevelDBM.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxCarrierSynAttnPALevelDBM.Text = "dBm?"
        'CheckBoxDynamicPowerPALevelDBM
        Me.CheckBoxDynamicPowerPALevelDBM.Location = New System.Drawing.Point(6, 276)
        Me.CheckBoxDynamicPowerPALevelDBM.Name = "CheckBoxDynamicPowerPALevelDBM"
        Me.CheckBoxDynamicPowerPALevelDBM.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxDynamicPowerPALevelDBM.Text = "dBm?"
        'CheckBoxSetRfPowerPALevelDBM
        Me.CheckBoxSetRfPowerPALevelDBM.Location = New System.Drawing.Point(112, 43)
        Me.CheckBoxSetRfPowerPALevelDBM.Name = "CheckBoxSetRfPowerPALevelDBM"
        Me.CheckBoxSetRfPowerPALevelDBM.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxSetRfPowerPALevelDBM.Text = "dBm?"
        Me.GroupBoxAD_CONV.Controls.Add(Me.ButtonAD_CONV)
        Me.GroupBoxAD_CONV.Controls.Add(Me.TextBoxAD_CONVData)
        Me.GroupBoxAD_CONV.Controls.Add(Me.LabelAD_CONVData)
        Me.GroupBoxAD_CONV.Controls.Add(Me.LabelAD_CONVParameter)
        Me.GroupBoxCARRIER.Controls.Add(Me.Label1)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDynamicPowerStepPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamicPowerStepPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDynamicPowerNmbrBursts)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamiPowerNmbrBursts)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDynamicPowerPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.Line4)
        Me.GroupBoxCARRIER.Controls.Add(Me.ButtonCARRIEROff)
        Me.GroupBoxCARRIER.Controls.Add(Me.ButtonCarrierOn)
        Me.GroupBoxCARRIER.Controls.Add(Me.ComboBoxCARRIER)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIERDataSequence)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIERDataSequence)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCARRIER_SYN_ATTNChannel)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIER_SYN_ATTNChannel)
        Me.GroupBoxCARRIER.Controls.Add(Me.LabelCARRIER_SYN_ATTNPALevel)
        Me.GroupBoxPHASE.Controls.Add(Me.TextBoxPHASERecordNumber)
        Me.GroupBoxPHASE.Controls.Add(Me.ComboBoxPHASE)
        Me.GroupBoxPHASE.Controls.Add(Me.LabelPHASERecordNumber)
        Me.GroupBoxPHASE.Controls.Add(Me.LabelPHASEParameter)
        Me.GroupBoxPHASE.Controls.Add(Me.ButtonPHASE)
        Me.GroupBoxPHASE.Controls.Add(Me.RadioButtonPHASEGet)
        Me.GroupBoxPHASE.Controls.Add(Me.RadioButtonPHASESet)
        Me.GroupBoxPHASE.Controls.Add(Me.TextBoxPHASEData)
        Me.GroupBoxPHASE.Controls.Add(Me.ButtonPHASEClear)
        Me.GroupBoxPHASE.Controls.Add(Me.CheckBoxPHASEFormatted)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.ButtonSET_RF_PWR)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.LabelSET_RF_PWRPALevel)
        Me.GroupBoxEGPM.Controls.Add(Me.ButtonEGPMDisable)
        Me.GroupBoxEGPM.Controls.Add(Me.ButtonEGPMEnable)
        Me.GroupBoxEGPM.Controls.Add(Me.LabelEGPMStatus)
        Me.GroupBoxTLPB.Controls.Add(Me.ButtonTLPBStop)
        Me.GroupBoxTLPB.Controls.Add(Me.ButtonTLPBStart)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBTimeSlot)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBPALevel)
        Me.GroupBoxTLPB.Controls.Add(Me.LabelTLPBChannel)
        Me.GroupBoxTLPB.Controls.Add(Me.TextBoxTLPBTimeSlot)
        Me.GroupBoxTLPB.Controls.Add(Me.TextBoxTLPBChannel)
        Me.GroupBoxSCMP.Controls.Add(Me.TextBoxSCMPChannel)
        Me.GroupBoxSCMP.Controls.Add(Me.ButtonSCMPStop)
        Me.GroupBoxSCMP.Controls.Add(Me.ButtonSCMPInit)
        Me.GroupBoxSCMP.Controls.Add(Me.LabelSCMPChannel)
        Me.GroupBoxRQ.Controls.Add(Me.ComboBoxRQ)
        Me.GroupBoxRQ.Controls.Add(Me.ButtonRQ)
        Me.GroupBoxRQ.Controls.Add(Me.TextBoxRQData)
        Me.GroupBoxRQ.Controls.Add(Me.LabelRQData)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.ButtonWRITE_DA)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.TextBoxWRITE_DAData)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.ComboBoxWRITE_DA)
        Me.GroupBoxWRITE_DA.Controls.Add(Me.LabelWRITE_DAData)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.ButtonGPRS_SEND)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.LabelGPRS_SENDPeak)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.LabelGPRS_SENDPriority)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.LabelGPRS_SENDRLC)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.LabelGPRS_SENDLLCPDU)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.ButtonGPRS_LPB)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN7)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN6)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN5)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN4)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN3)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN2)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN1)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeTN0)
        Me.GroupBoxGPRS_LPBUplinkMultislot.Controls.Add(Me.RadioButtonGPRS_LPBUplinkMultislotOn)
        Me.GroupBoxGPRS_LPBUplinkMultislot.Controls.Add(Me.RadioButtonGPRS_LPBUplinkMultislotOff)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.TextBoxGPRS_LPBChannel)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.ComboBoxGPRS_LPBCodingScheme)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.TextBoxGPRS_LPBDownlinkTimeslot)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.TextBoxGPRS_LPBUplinkTimeslot)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.ComboBoxGPRS_LPBChanMeas)
        Me.GroupBoxGPRS_LPBMode.Controls.Add(Me.RadioButtonGPRS_LPBModeGPRS)
        Me.GroupBoxGPRS_LPBMode.Controls.Add(Me.RadioButtonGPRS_LPBModeEGPRS)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.RadioButtonGPRS_LPBUplinkAccessOn)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.RadioButtonGPRS_LPBUplinkAccessOff)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.TextBoxGPRS_LPBAccessType)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.TextBoxGPRS_LPBUplinkType)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBChannel)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBTSC)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBTimingAdvance)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBDownlinkTimeslot)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBUplinkTimeslot)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBAlpha)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBTavg)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN0)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN1)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN2)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN3)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN4)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN5)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN6)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBGammaTN7)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBAccessType)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBUplinkType)
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.ComboBoxRSSI_RSCP)
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.TextBoxRSSI_RSCP)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxCarrierSynAttnPALevel)
        Me.GroupBoxCARRIER.Controls.Add(Me.TextBoxDynamicPowerPALevel)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.TextBoxSetRFPowerPALevel)
        Me.GroupBoxRSSI_RSCP.Controls.Add(Me.ButtonRSSI_RSCP)
        Me.GroupBoxAD_CONV.Controls.Add(Me.ComboBoxAD_CONV)
        Me.GroupBoxCARRIER.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCDeactivated)
        Me.GroupBoxCARRIER.Controls.Add(Me.RadioButtonCARRIERDynamicPowerAFCActivated)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCARRIERDynamicPower)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCARRIER_SYN_ATTN)
        Me.GroupBoxTLPB.Controls.Add(Me.NumericUpDownTLPBPALevel)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.NumericUpDownGPRS_SENDLLCPDU)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.NumericUpDownGPRS_SENDRLC)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.NumericUpDownGPRS_SENDPriority)
        Me.GroupBoxGPRS_SEND.Controls.Add(Me.NumericUpDownGPRS_SENDPeak)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.LabelGPRS_LPBCodingSchemeList)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN0)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN1)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN2)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN3)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN4)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN5)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN6)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBCodingSchemeTN7)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBTSC)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBTimingAdvance)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBAlpha)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBTavg)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN0)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN1)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN2)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN3)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN4)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN5)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN6)
        Me.GroupBoxGPRS_LPB.Controls.Add(Me.NumericUpDownGPRS_LPBGammaTN7)
        Me.GroupBoxCall.Controls.Add(Me.ButtonEndCall)
        Me.GroupBoxCall.Controls.Add(Me.ButtonAnswerCall)
        Me.GroupBoxCall.Controls.Add(Me.ButtonInitiateCall)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxCarrierSynAttnPALevelDBM)
        Me.GroupBoxCARRIER.Controls.Add(Me.CheckBoxDynamicPowerPALevelDBM)
        Me.GroupBoxSET_RF_PWR.Controls.Add(Me.CheckBoxSetRfPowerPALevelDBM)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxCARRIER)
        Me.Controls.Add(Me.GroupBoxPHASE)
        Me.Controls.Add(Me.GroupBoxSET_RF_PWR)
        Me.Controls.Add(Me.GroupBoxEGPM)
        Me.Controls.Add(Me.GroupBoxTLPB)
        Me.Controls.Add(Me.GroupBoxSCMP)
        Me.Controls.Add(Me.GroupBoxRQ)
        Me.Controls.Add(Me.GroupBoxWRITE_DA)
        Me.Controls.Add(Me.GroupBoxGPRS_SEND)
        Me.Controls.Add(Me.GroupBoxGPRS_LPB)
        Me.Controls.Add(Me.GroupBoxGPRS_LPBUplinkMultislot)
        Me.Controls.Add(Me.GroupBoxGPRS_LPBMode)
        Me.Controls.Add(Me.GroupBoxUplinkAccess)
        Me.Controls.Add(Me.GroupBoxRSSI_RSCP)
        Me.Controls.Add(Me.GroupBoxAD_CONV)
        Me.Controls.Add(Me.ComboBoxGPRSSendLLCFrameType)
        Me.Controls.Add(Me.GroupBoxCall)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3GSM_GSM_1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
