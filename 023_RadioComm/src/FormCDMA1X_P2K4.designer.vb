Partial Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANQueryCalTxBiasValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANQueryCalTxBiasValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANQueryCalTxGainValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANQueryCalTxGainValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANQueryCalQValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANQueryCalQValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANQueryCalIValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANQueryCalIValue As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANQueryCalValues As System.Windows.Forms.Button
    Friend WithEvents GroupBoxWLANMAPITx As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxWLANMAPITxMACAddress As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxPwrConfig As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxPwrConfig As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxPwrMode As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxPwrMode As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxLNAConfig As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxLNAConfig As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxPAConfig As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxPAConfig As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxChannel As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxDwellTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxDwellTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxPowerAmpBias As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxPowerAmpBias As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxWLANMAPITxUseDcf As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxWLANMAPITxMulticast As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonWLANMAPITxSet As System.Windows.Forms.Button
    Friend WithEvents ComboBoxWLANMAPITxPreambleType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWLANMAPITxPowerAmpGain As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxPowerAmpGain As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxWLANMAPITxDataRate As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWLANMAPITxMACAddress As System.Windows.Forms.Label
    Friend WithEvents LabelWLANMAPITxFrameLength As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxFrameLength As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANMAPITxDelay As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANMAPITxDelay As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxWLANMAPITxFrameType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonWLANMAPITxGet As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANSetAttributes As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxWLANSetAttributesMode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxWLANSetAttributesDataRate As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWLANSetAttrChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANSetAttrChannel As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxWLANSetAttributesWaveform As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonWLANSetAttributes As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANGetRSSI As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANGetRSSIAvgNF As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetRSSIAvgNF As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANGetRSSIAvgSNR As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetRSSIAvgSNR As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANGetRSSICalcRssi As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetRSSICalcRSSI As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANGetRSSINmbrSamples As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetRSSINmbrSamples As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANGetRSSI As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANSetELPMode As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxWLANELPMode As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonWLANSetELPMode As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANStartPacketCounter As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANStartPacketCounterChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANStartPacketCounterChannel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANStartPacktCounter As System.Windows.Forms.Button
    Friend WithEvents GroupBoxWLANMACAddr As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxWLANMacAddr6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANMacAddr5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANMacAddr4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANMacAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANMacAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANMacAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANMACAddrWrite As System.Windows.Forms.Button
    Friend WithEvents ButtonWLANMACAddrRead As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANPowerDown As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonWLANPowerDown As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANStartRSSI As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANStartRSSIChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANStartRSSIChannel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANStartRSSI As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANGetPacketCounter As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANGetPacketCounterBad As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetPacketCounterBad As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANGetPacketCounterGood As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANGetPacketCounterGood As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANGetPacketCounter As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANReset As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonWLANReset As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANScan As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxWLANScanMacAddr6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANScanMacAddr5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANScanMacAddr4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANScanMacAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWLANScanMacAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANSCANALL As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxWLANScan As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelWLANScanChanList14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList14 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanChanList1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanChanList1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanMaxChanTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanMaxChanTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanMinChanTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanMinChanTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanProbeDelay As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanProbeDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANScanMacAddress As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANScanMacAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANScanandAssociate As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANGetAttributes As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANGetAttrDataRate As System.Windows.Forms.Label
    Friend WithEvents LabelWLANGetAttrOutputPower As System.Windows.Forms.Label
    Friend WithEvents LabelWLANGetAttrChannel As System.Windows.Forms.Label
    Friend WithEvents LabelWLANGetAttrWaveform As System.Windows.Forms.Label
    Friend WithEvents ButtonWLANGetAttributes As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANDLFW As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonWLANDLNormalFWBackground As System.Windows.Forms.Button
    Friend WithEvents ButtonWLANDLTestFWBackground As System.Windows.Forms.Button
    Friend WithEvents ButtonWLANDLNormalFW As System.Windows.Forms.Button
    Friend WithEvents ButtonWLANDLTestFW As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANNumbrFrames As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANNumberFrames As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANNumberFrames As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANSetNumberFrames As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANAdjCalOff As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLANAdjCalOff2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANAdjCalOff2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLANAdjCalOff1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLANAdjCalOff1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLANAdjCalOff As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLANStorePhasing As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonWLANStorePhasingMaxPwr As System.Windows.Forms.Button
    Friend WithEvents ButtonWLANStorePhasingIQ As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLAN_NVS_FILE_DATA As System.Windows.Forms.GroupBox
    Friend WithEvents LabelWLAN_NVS_FILE_DATASize As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLAN_NVS_FILE_DATASize As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLAN_QUERY_NVS_FILE_DATA As System.Windows.Forms.Button
    Friend WithEvents LabelWLAN_NVS_FILE_DATAValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLAN_NVS_FILE_DATAValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLAN_NVS_FILE_DATAddress As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLAN_NVS_FILE_DATAAddress As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLAN_WRITE_NVS_FILE_DATA As System.Windows.Forms.Button

    Friend WithEvents GroupBoxWLAN_TI_REGISTER_CONTROL As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonWLAN_QUERY_TI_REGISTER As System.Windows.Forms.Button
    Friend WithEvents LabelWLAN_TI_REGISTER_CONTROLValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLAN_TI_REGISTER_CONTROLValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelWLAN_TI_REGISTER_CONTROLAddress As System.Windows.Forms.Label
    Friend WithEvents TextBoxWLAN_TI_REGISTER_CONTROLAddress As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWLAN_WRITE_TI_REGISTER As System.Windows.Forms.Button

    Friend WithEvents TextBoxFullMACAddr As System.Windows.Forms.TextBox
End Class
