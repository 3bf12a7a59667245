Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuSettings = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem
        Me.MenuPSTUSB = New System.Windows.Forms.MenuItem
        Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOBLAN = New System.Windows.Forms.MenuItem
        Me.MenuPSTBLAN = New System.Windows.Forms.MenuItem
        Me.MenuMLinkBLAN = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.GroupBoxFWDL = New System.Windows.Forms.GroupBox
        Me.CheckBoxFWDownloadPoll = New System.Windows.Forms.CheckBox
        Me.LabelFWDLFilename = New System.Windows.Forms.Label
        Me.TextBoxFWDLFilename = New System.Windows.Forms.TextBox
        Me.ButtonFWDLNormalFile = New System.Windows.Forms.Button
        Me.ButtonFWDLTestFile = New System.Windows.Forms.Button
        Me.ButtonFWDLNormal = New System.Windows.Forms.Button
        Me.ButtonFWDLTest = New System.Windows.Forms.Button
        Me.GroupBoxResetIC = New System.Windows.Forms.GroupBox
        Me.ButtonSoftReset = New System.Windows.Forms.Button
        Me.ButtonHardReset = New System.Windows.Forms.Button
        Me.GroupBoxMACAddress = New System.Windows.Forms.GroupBox
        Me.TextBoxMacAddress = New System.Windows.Forms.TextBox
        Me.ButtonMACAddressWrite = New System.Windows.Forms.Button
        Me.ButtonMACAddressRead = New System.Windows.Forms.Button
        Me.GroupBoxStartPacketCounter = New System.Windows.Forms.GroupBox
        Me.LabelStartPacketCounterChannel = New System.Windows.Forms.Label
        Me.TextBoxStartPacketCounterChannel = New System.Windows.Forms.TextBox
        Me.ButtonStartPacktCounter = New System.Windows.Forms.Button
        Me.GroupBoxGetPacketCounter = New System.Windows.Forms.GroupBox
        Me.LabelGetPacketCounterBad = New System.Windows.Forms.Label
        Me.TextBoxGetPacketCounterBad = New System.Windows.Forms.TextBox
        Me.LabelGetPacketCounterGood = New System.Windows.Forms.Label
        Me.TextBoxGetPacketCounterGood = New System.Windows.Forms.TextBox
        Me.ButtonGetPacketCounter = New System.Windows.Forms.Button
        Me.GroupBoxStartRSSI = New System.Windows.Forms.GroupBox
        Me.LabelStartRSSIChannel = New System.Windows.Forms.Label
        Me.TextBoxStartRSSIChannel = New System.Windows.Forms.TextBox
        Me.ButtonStartRSSI = New System.Windows.Forms.Button
        Me.GroupBoxGetRSSI = New System.Windows.Forms.GroupBox
        Me.LabelGetRSSIAvgNF = New System.Windows.Forms.Label
        Me.TextBoxGetRSSIAvgNF = New System.Windows.Forms.TextBox
        Me.LabelGetRSSIAvgSNR = New System.Windows.Forms.Label
        Me.TextBoxGetRSSIAvgSNR = New System.Windows.Forms.TextBox
        Me.LabelGetRSSICalcRssi = New System.Windows.Forms.Label
        Me.TextBoxGetRSSICalcRSSI = New System.Windows.Forms.TextBox
        Me.LabelGetRSSINmbrSamples = New System.Windows.Forms.Label
        Me.TextBoxGetRSSINmbrSamples = New System.Windows.Forms.TextBox
        Me.ButtonGetRSSI = New System.Windows.Forms.Button
        Me.GroupBoxPowerDown = New System.Windows.Forms.GroupBox
        Me.ButtonPowerDownBoth = New System.Windows.Forms.Button
        Me.ButtonPowerDownBT = New System.Windows.Forms.Button
        Me.ButtonPowerDownWLAN = New System.Windows.Forms.Button
        Me.GroupBoxNumbrFrames = New System.Windows.Forms.GroupBox
        Me.LabelNumberFrames = New System.Windows.Forms.Label
        Me.TextBoxNumberFrames = New System.Windows.Forms.TextBox
        Me.ButtonSetNumberFrames = New System.Windows.Forms.Button
        Me.GroupBoxPowerLevel = New System.Windows.Forms.GroupBox
        Me.ButtonPowerLevelAwake = New System.Windows.Forms.Button
        Me.ButtonPowerLevelPD = New System.Windows.Forms.Button
        Me.ButtonPowerLevelELP = New System.Windows.Forms.Button
        Me.ButtonPowerLevelGet = New System.Windows.Forms.Button
        Me.GroupBoxELPMode = New System.Windows.Forms.GroupBox
        Me.ButtonELPModeLong = New System.Windows.Forms.Button
        Me.ButtonELPModeShort = New System.Windows.Forms.Button
        Me.ButtonELPModeActive = New System.Windows.Forms.Button
        Me.ButtonELPModeAuto = New System.Windows.Forms.Button
        Me.ButtonELPModeGet = New System.Windows.Forms.Button
        Me.GroupBoxChipRegister = New System.Windows.Forms.GroupBox
        Me.ButtonChipRegisterQuery = New System.Windows.Forms.Button
        Me.LabelChipRegisterValue = New System.Windows.Forms.Label
        Me.TextBoxChipRegisterValue = New System.Windows.Forms.TextBox
        Me.LabelChipRegisterAddress = New System.Windows.Forms.Label
        Me.TextBoxChipRegisterAddress = New System.Windows.Forms.TextBox
        Me.ButtonChipRegisterWrite = New System.Windows.Forms.Button
        Me.GroupBoxSaveCalNVS = New System.Windows.Forms.GroupBox
        Me.ButtonSaveCalNVS = New System.Windows.Forms.Button
        Me.GroupBoxStartRadioTune = New System.Windows.Forms.GroupBox
        Me.LabelStartRadioTuneChannel = New System.Windows.Forms.Label
        Me.TextBoxStartRadioTuneChannel = New System.Windows.Forms.TextBox
        Me.ButtonStartRadioTune = New System.Windows.Forms.Button
        Me.GroupBoxTXCalibration = New System.Windows.Forms.GroupBox
        Me.ButtonTXCalibrationStop = New System.Windows.Forms.Button
        Me.ButtonTXCalibrationStart = New System.Windows.Forms.Button
        Me.GroupBoxGain = New System.Windows.Forms.GroupBox
        Me.ButtonGainSet = New System.Windows.Forms.Button
        Me.LabelGainData = New System.Windows.Forms.Label
        Me.TextBoxGainData = New System.Windows.Forms.TextBox
        Me.ButtonGainGet = New System.Windows.Forms.Button
        Me.GroupBoxGetAttributes = New System.Windows.Forms.GroupBox
        Me.LabelGetAttrDataRate = New System.Windows.Forms.Label
        Me.LabelGetAttrOutputPower = New System.Windows.Forms.Label
        Me.LabelGetAttrChannel = New System.Windows.Forms.Label
        Me.LabelGetAttrWaveform = New System.Windows.Forms.Label
        Me.ButtonGetAttributes = New System.Windows.Forms.Button
        Me.GroupBoxSetAttributes = New System.Windows.Forms.GroupBox
        Me.ComboBoxSetAttributesFramePattern = New System.Windows.Forms.ComboBox
        Me.ComboBoxSetAttributesPreambleType = New System.Windows.Forms.ComboBox
        Me.LabelSetAttributesDutyCycle = New System.Windows.Forms.Label
        Me.TextBoxSetAttributesDutyCycle = New System.Windows.Forms.TextBox
        Me.LabelSetAttributesOutputPower = New System.Windows.Forms.Label
        Me.TextBoxSetAttributesOutputPower = New System.Windows.Forms.TextBox
        Me.ComboBoxSetAttributesDataRate = New System.Windows.Forms.ComboBox
        Me.LabelSetAttributesChannel = New System.Windows.Forms.Label
        Me.TextBoxSetAttributesChannel = New System.Windows.Forms.TextBox
        Me.ComboBoxSetAttributesWaveform = New System.Windows.Forms.ComboBox
        Me.ButtonSetAttributes = New System.Windows.Forms.Button
        Me.GroupBoxRawData = New System.Windows.Forms.GroupBox
        Me.LabelRawDataFromRadioData = New System.Windows.Forms.Label
        Me.TextBoxRawDataFromRadioData = New System.Windows.Forms.TextBox
        Me.LabelRawDataToRadioData = New System.Windows.Forms.Label
        Me.TextBoxRawDataToRadioData = New System.Windows.Forms.TextBox
        Me.ButtonRawData = New System.Windows.Forms.Button
        Me.GroupBoxScan = New System.Windows.Forms.GroupBox
        Me.ButtonScanandAssociate = New System.Windows.Forms.Button
        Me.ComboBoxScanBSSType = New System.Windows.Forms.ComboBox
        Me.TextBoxScanMacAddrorSSID = New System.Windows.Forms.TextBox
        Me.ButtonScan = New System.Windows.Forms.Button
        Me.RichTextBoxScan = New System.Windows.Forms.RichTextBox
        Me.LabelScanChanList14 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList14 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList13 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList13 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList12 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList12 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList11 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList11 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList10 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList10 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList9 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList9 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList8 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList8 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList7 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList7 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList6 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList6 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList5 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList5 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList4 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList4 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList3 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList3 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList2 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList2 = New System.Windows.Forms.TextBox
        Me.LabelScanChanList1 = New System.Windows.Forms.Label
        Me.TextBoxScanChanList1 = New System.Windows.Forms.TextBox
        Me.LabelScanMaxChanTime = New System.Windows.Forms.Label
        Me.TextBoxScanMaxChanTime = New System.Windows.Forms.TextBox
        Me.LabelScanMinChanTime = New System.Windows.Forms.Label
        Me.TextBoxScanMinChanTime = New System.Windows.Forms.TextBox
        Me.LabelScanProbeDelay = New System.Windows.Forms.Label
        Me.TextBoxScanProbeDelay = New System.Windows.Forms.TextBox
        Me.LabelScanMacAddress = New System.Windows.Forms.Label
        Me.GroupBoxRXCalibration = New System.Windows.Forms.GroupBox
        Me.LabelRXCalibrationNumSamples = New System.Windows.Forms.Label
        Me.TextBoxRXCalibrationNumSamples = New System.Windows.Forms.TextBox
        Me.LabelRXCalibrationChannel = New System.Windows.Forms.Label
        Me.TextBoxRXCalibrationChannel = New System.Windows.Forms.TextBox
        Me.LabelRXCalibrationInterval = New System.Windows.Forms.Label
        Me.TextBoxRXCalibrationInterval = New System.Windows.Forms.TextBox
        Me.LabelRXCalibrationExpectedRSSI = New System.Windows.Forms.Label
        Me.TextBoxRXCalibrationExpectedRSSI = New System.Windows.Forms.TextBox
        Me.ButtonRXCalibration = New System.Windows.Forms.Button
        Me.ComboBoxSetAttributesBand = New System.Windows.Forms.ComboBox
        Me.LabelGetAttrPreamble = New System.Windows.Forms.Label
        Me.LabelGetAttrBand = New System.Windows.Forms.Label
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFWDL.SuspendLayout()
        Me.GroupBoxResetIC.SuspendLayout()
        Me.GroupBoxMACAddress.SuspendLayout()
        Me.GroupBoxStartPacketCounter.SuspendLayout()
        Me.GroupBoxGetPacketCounter.SuspendLayout()
        Me.GroupBoxStartRSSI.SuspendLayout()
        Me.GroupBoxGetRSSI.SuspendLayout()
        Me.GroupBoxPowerDown.SuspendLayout()
        Me.GroupBoxNumbrFrames.SuspendLayout()
        Me.GroupBoxPowerLevel.SuspendLayout()
        Me.GroupBoxELPMode.SuspendLayout()
        Me.GroupBoxChipRegister.SuspendLayout()
        Me.GroupBoxSaveCalNVS.SuspendLayout()
        Me.GroupBoxStartRadioTune.SuspendLayout()
        Me.GroupBoxTXCalibration.SuspendLayout()
        Me.GroupBoxGain.SuspendLayout()
        Me.GroupBoxGetAttributes.SuspendLayout()
        Me.GroupBoxSetAttributes.SuspendLayout()
        Me.GroupBoxRawData.SuspendLayout()
        Me.GroupBoxScan.SuspendLayout()
        Me.GroupBoxRXCalibration.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSettings})
        '
        'MenuSettings
        '
        Me.MenuSettings.Index = 0
        Me.MenuSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem8, Me.MenuItem3, Me.MenuItem5})
        Me.MenuSettings.Text = "Settings"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOUSB, Me.MenuPSTUSB, Me.MenuMLinkUSB})
        Me.MenuItem2.Text = "USB"
        '
        'MenuGNPOUSB
        '
        Me.MenuGNPOUSB.Index = 0
        Me.MenuGNPOUSB.Text = "GNPO USB Driver"
        '
        'MenuPSTUSB
        '
        Me.MenuPSTUSB.Index = 1
        Me.MenuPSTUSB.Text = "PST USB Driver"
        '
        'MenuMLinkUSB
        '
        Me.MenuMLinkUSB.Index = 2
        Me.MenuMLinkUSB.Text = "M Link USB Driver"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOBLAN, Me.MenuPSTBLAN, Me.MenuMLinkBLAN})
        Me.MenuItem8.Text = "TCPIP over USB (BLAN)"
        '
        'MenuGNPOBLAN
        '
        Me.MenuGNPOBLAN.Index = 0
        Me.MenuGNPOBLAN.Text = "GNPO BLAN Driver"
        '
        'MenuPSTBLAN
        '
        Me.MenuPSTBLAN.Index = 1
        Me.MenuPSTBLAN.Text = "PST BLAN Driver"
        '
        'MenuMLinkBLAN
        '
        Me.MenuMLinkBLAN.Index = 2
        Me.MenuMLinkBLAN.Text = "M Link BLAN Driver"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdFormatP2K, Me.MenuCmdFormatP2K05})
        Me.MenuItem5.Text = "Command Format"
        '
        'MenuCmdFormatP2K
        '
        Me.MenuCmdFormatP2K.Index = 0
        Me.MenuCmdFormatP2K.Text = "P2K"
        '
        'MenuCmdFormatP2K05
        '
        Me.MenuCmdFormatP2K05.Index = 1
        Me.MenuCmdFormatP2K05.Text = "P2K05"
        '
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(32, 528)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
        Me.lblRadioConnection.TabIndex = 56
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(8, 528)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 55
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(96, 520)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(232, 72)
        Me.txtStatus.TabIndex = 61
        Me.txtStatus.Text = ""
        '
        'GroupBoxFWDL
        '
        Me.GroupBoxFWDL.Controls.Add(Me.CheckBoxFWDownloadPoll)
        Me.GroupBoxFWDL.Controls.Add(Me.LabelFWDLFilename)
        Me.GroupBoxFWDL.Controls.Add(Me.TextBoxFWDLFilename)
        Me.GroupBoxFWDL.Controls.Add(Me.ButtonFWDLNormalFile)
        Me.GroupBoxFWDL.Controls.Add(Me.ButtonFWDLTestFile)
        Me.GroupBoxFWDL.Controls.Add(Me.ButtonFWDLNormal)
        Me.GroupBoxFWDL.Controls.Add(Me.ButtonFWDLTest)
        Me.GroupBoxFWDL.Location = New System.Drawing.Point(8, 0)
        Me.GroupBoxFWDL.Name = "GroupBoxFWDL"
        Me.GroupBoxFWDL.Size = New System.Drawing.Size(202, 110)
        Me.GroupBoxFWDL.TabIndex = 187
        Me.GroupBoxFWDL.TabStop = False
        Me.GroupBoxFWDL.Text = "Firmware Download"
        '
        'CheckBoxFWDownloadPoll
        '
        Me.CheckBoxFWDownloadPoll.AutoSize = True
        Me.CheckBoxFWDownloadPoll.Location = New System.Drawing.Point(64, 58)
        Me.CheckBoxFWDownloadPoll.Name = "CheckBoxFWDownloadPoll"
        Me.CheckBoxFWDownloadPoll.Size = New System.Drawing.Size(110, 17)
        Me.CheckBoxFWDownloadPoll.TabIndex = 6
        Me.CheckBoxFWDownloadPoll.Text = "Poll for response?"
        Me.CheckBoxFWDownloadPoll.UseVisualStyleBackColor = True
        '
        'LabelFWDLFilename
        '
        Me.LabelFWDLFilename.AutoSize = True
        Me.LabelFWDLFilename.Location = New System.Drawing.Point(6, 69)
        Me.LabelFWDLFilename.Name = "LabelFWDLFilename"
        Me.LabelFWDLFilename.Size = New System.Drawing.Size(52, 13)
        Me.LabelFWDLFilename.TabIndex = 5
        Me.LabelFWDLFilename.Text = "Filename:"
        '
        'TextBoxFWDLFilename
        '
        Me.TextBoxFWDLFilename.Location = New System.Drawing.Point(8, 85)
        Me.TextBoxFWDLFilename.Name = "TextBoxFWDLFilename"
        Me.TextBoxFWDLFilename.Size = New System.Drawing.Size(182, 20)
        Me.TextBoxFWDLFilename.TabIndex = 4
        '
        'ButtonFWDLNormalFile
        '
        Me.ButtonFWDLNormalFile.Location = New System.Drawing.Point(102, 34)
        Me.ButtonFWDLNormalFile.Name = "ButtonFWDLNormalFile"
        Me.ButtonFWDLNormalFile.Size = New System.Drawing.Size(88, 19)
        Me.ButtonFWDLNormalFile.TabIndex = 3
        Me.ButtonFWDLNormalFile.Text = "Normal - File"
        '
        'ButtonFWDLTestFile
        '
        Me.ButtonFWDLTestFile.Location = New System.Drawing.Point(102, 16)
        Me.ButtonFWDLTestFile.Name = "ButtonFWDLTestFile"
        Me.ButtonFWDLTestFile.Size = New System.Drawing.Size(88, 19)
        Me.ButtonFWDLTestFile.TabIndex = 2
        Me.ButtonFWDLTestFile.Text = "Test - File"
        '
        'ButtonFWDLNormal
        '
        Me.ButtonFWDLNormal.Location = New System.Drawing.Point(8, 34)
        Me.ButtonFWDLNormal.Name = "ButtonFWDLNormal"
        Me.ButtonFWDLNormal.Size = New System.Drawing.Size(88, 19)
        Me.ButtonFWDLNormal.TabIndex = 1
        Me.ButtonFWDLNormal.Text = "Normal"
        '
        'ButtonFWDLTest
        '
        Me.ButtonFWDLTest.Location = New System.Drawing.Point(8, 16)
        Me.ButtonFWDLTest.Name = "ButtonFWDLTest"
        Me.ButtonFWDLTest.Size = New System.Drawing.Size(88, 19)
        Me.ButtonFWDLTest.TabIndex = 0
        Me.ButtonFWDLTest.Text = "Test"
        '
        'GroupBoxResetIC
        '
        Me.GroupBoxResetIC.Controls.Add(Me.ButtonSoftReset)
        Me.GroupBoxResetIC.Controls.Add(Me.ButtonHardReset)
        Me.GroupBoxResetIC.Location = New System.Drawing.Point(216, 0)
        Me.GroupBoxResetIC.Name = "GroupBoxResetIC"
        Me.GroupBoxResetIC.Size = New System.Drawing.Size(71, 64)
        Me.GroupBoxResetIC.TabIndex = 188
        Me.GroupBoxResetIC.TabStop = False
        Me.GroupBoxResetIC.Text = "Reset IC"
        '
        'ButtonSoftReset
        '
        Me.ButtonSoftReset.Location = New System.Drawing.Point(8, 34)
        Me.ButtonSoftReset.Name = "ButtonSoftReset"
        Me.ButtonSoftReset.Size = New System.Drawing.Size(54, 19)
        Me.ButtonSoftReset.TabIndex = 1
        Me.ButtonSoftReset.Text = "Soft"
        '
        'ButtonHardReset
        '
        Me.ButtonHardReset.Location = New System.Drawing.Point(8, 16)
        Me.ButtonHardReset.Name = "ButtonHardReset"
        Me.ButtonHardReset.Size = New System.Drawing.Size(54, 19)
        Me.ButtonHardReset.TabIndex = 0
        Me.ButtonHardReset.Text = "Hard"
        '
        'GroupBoxMACAddress
        '
        Me.GroupBoxMACAddress.Controls.Add(Me.TextBoxMacAddress)
        Me.GroupBoxMACAddress.Controls.Add(Me.ButtonMACAddressWrite)
        Me.GroupBoxMACAddress.Controls.Add(Me.ButtonMACAddressRead)
        Me.GroupBoxMACAddress.Location = New System.Drawing.Point(8, 111)
        Me.GroupBoxMACAddress.Name = "GroupBoxMACAddress"
        Me.GroupBoxMACAddress.Size = New System.Drawing.Size(160, 84)
        Me.GroupBoxMACAddress.TabIndex = 189
        Me.GroupBoxMACAddress.TabStop = False
        Me.GroupBoxMACAddress.Text = "MAC Address"
        '
        'TextBoxMacAddress
        '
        Me.TextBoxMacAddress.Location = New System.Drawing.Point(8, 16)
        Me.TextBoxMacAddress.MaxLength = 12
        Me.TextBoxMacAddress.Name = "TextBoxMacAddress"
        Me.TextBoxMacAddress.Size = New System.Drawing.Size(144, 20)
        Me.TextBoxMacAddress.TabIndex = 47
        Me.TextBoxMacAddress.Text = "010203040506"
        '
        'ButtonMACAddressWrite
        '
        Me.ButtonMACAddressWrite.Location = New System.Drawing.Point(24, 58)
        Me.ButtonMACAddressWrite.Name = "ButtonMACAddressWrite"
        Me.ButtonMACAddressWrite.Size = New System.Drawing.Size(88, 19)
        Me.ButtonMACAddressWrite.TabIndex = 2
        Me.ButtonMACAddressWrite.Text = "Write"
        '
        'ButtonMACAddressRead
        '
        Me.ButtonMACAddressRead.Location = New System.Drawing.Point(24, 40)
        Me.ButtonMACAddressRead.Name = "ButtonMACAddressRead"
        Me.ButtonMACAddressRead.Size = New System.Drawing.Size(88, 19)
        Me.ButtonMACAddressRead.TabIndex = 0
        Me.ButtonMACAddressRead.Text = "Read"
        '
        'GroupBoxStartPacketCounter
        '
        Me.GroupBoxStartPacketCounter.Controls.Add(Me.LabelStartPacketCounterChannel)
        Me.GroupBoxStartPacketCounter.Controls.Add(Me.TextBoxStartPacketCounterChannel)
        Me.GroupBoxStartPacketCounter.Controls.Add(Me.ButtonStartPacktCounter)
        Me.GroupBoxStartPacketCounter.Location = New System.Drawing.Point(8, 201)
        Me.GroupBoxStartPacketCounter.Name = "GroupBoxStartPacketCounter"
        Me.GroupBoxStartPacketCounter.Size = New System.Drawing.Size(177, 82)
        Me.GroupBoxStartPacketCounter.TabIndex = 190
        Me.GroupBoxStartPacketCounter.TabStop = False
        Me.GroupBoxStartPacketCounter.Text = "Start Received Packet Counters"
        '
        'LabelStartPacketCounterChannel
        '
        Me.LabelStartPacketCounterChannel.Location = New System.Drawing.Point(16, 16)
        Me.LabelStartPacketCounterChannel.Name = "LabelStartPacketCounterChannel"
        Me.LabelStartPacketCounterChannel.Size = New System.Drawing.Size(100, 16)
        Me.LabelStartPacketCounterChannel.TabIndex = 2
        Me.LabelStartPacketCounterChannel.Text = "Channel (Dec):"
        '
        'TextBoxStartPacketCounterChannel
        '
        Me.TextBoxStartPacketCounterChannel.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxStartPacketCounterChannel.MaxLength = 0
        Me.TextBoxStartPacketCounterChannel.Name = "TextBoxStartPacketCounterChannel"
        Me.TextBoxStartPacketCounterChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxStartPacketCounterChannel.TabIndex = 1
        Me.TextBoxStartPacketCounterChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonStartPacktCounter
        '
        Me.ButtonStartPacktCounter.Location = New System.Drawing.Point(24, 56)
        Me.ButtonStartPacktCounter.Name = "ButtonStartPacktCounter"
        Me.ButtonStartPacktCounter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonStartPacktCounter.TabIndex = 0
        Me.ButtonStartPacktCounter.Text = "Execute"
        '
        'GroupBoxGetPacketCounter
        '
        Me.GroupBoxGetPacketCounter.Controls.Add(Me.LabelGetPacketCounterBad)
        Me.GroupBoxGetPacketCounter.Controls.Add(Me.TextBoxGetPacketCounterBad)
        Me.GroupBoxGetPacketCounter.Controls.Add(Me.LabelGetPacketCounterGood)
        Me.GroupBoxGetPacketCounter.Controls.Add(Me.TextBoxGetPacketCounterGood)
        Me.GroupBoxGetPacketCounter.Controls.Add(Me.ButtonGetPacketCounter)
        Me.GroupBoxGetPacketCounter.Location = New System.Drawing.Point(8, 289)
        Me.GroupBoxGetPacketCounter.Name = "GroupBoxGetPacketCounter"
        Me.GroupBoxGetPacketCounter.Size = New System.Drawing.Size(190, 119)
        Me.GroupBoxGetPacketCounter.TabIndex = 191
        Me.GroupBoxGetPacketCounter.TabStop = False
        Me.GroupBoxGetPacketCounter.Text = "Query Received Packet Counter"
        '
        'LabelGetPacketCounterBad
        '
        Me.LabelGetPacketCounterBad.Location = New System.Drawing.Point(16, 56)
        Me.LabelGetPacketCounterBad.Name = "LabelGetPacketCounterBad"
        Me.LabelGetPacketCounterBad.Size = New System.Drawing.Size(112, 16)
        Me.LabelGetPacketCounterBad.TabIndex = 5
        Me.LabelGetPacketCounterBad.Text = "Bad packets (Dec):"
        '
        'TextBoxGetPacketCounterBad
        '
        Me.TextBoxGetPacketCounterBad.Location = New System.Drawing.Point(16, 72)
        Me.TextBoxGetPacketCounterBad.MaxLength = 0
        Me.TextBoxGetPacketCounterBad.Name = "TextBoxGetPacketCounterBad"
        Me.TextBoxGetPacketCounterBad.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxGetPacketCounterBad.TabIndex = 4
        Me.TextBoxGetPacketCounterBad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetPacketCounterGood
        '
        Me.LabelGetPacketCounterGood.Location = New System.Drawing.Point(16, 16)
        Me.LabelGetPacketCounterGood.Name = "LabelGetPacketCounterGood"
        Me.LabelGetPacketCounterGood.Size = New System.Drawing.Size(112, 16)
        Me.LabelGetPacketCounterGood.TabIndex = 3
        Me.LabelGetPacketCounterGood.Text = "Good packets (Dec):"
        '
        'TextBoxGetPacketCounterGood
        '
        Me.TextBoxGetPacketCounterGood.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxGetPacketCounterGood.MaxLength = 0
        Me.TextBoxGetPacketCounterGood.Name = "TextBoxGetPacketCounterGood"
        Me.TextBoxGetPacketCounterGood.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxGetPacketCounterGood.TabIndex = 1
        Me.TextBoxGetPacketCounterGood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGetPacketCounter
        '
        Me.ButtonGetPacketCounter.Location = New System.Drawing.Point(40, 96)
        Me.ButtonGetPacketCounter.Name = "ButtonGetPacketCounter"
        Me.ButtonGetPacketCounter.Size = New System.Drawing.Size(88, 19)
        Me.ButtonGetPacketCounter.TabIndex = 0
        Me.ButtonGetPacketCounter.Text = "Execute"
        '
        'GroupBoxStartRSSI
        '
        Me.GroupBoxStartRSSI.Controls.Add(Me.LabelStartRSSIChannel)
        Me.GroupBoxStartRSSI.Controls.Add(Me.TextBoxStartRSSIChannel)
        Me.GroupBoxStartRSSI.Controls.Add(Me.ButtonStartRSSI)
        Me.GroupBoxStartRSSI.Location = New System.Drawing.Point(192, 111)
        Me.GroupBoxStartRSSI.Name = "GroupBoxStartRSSI"
        Me.GroupBoxStartRSSI.Size = New System.Drawing.Size(136, 104)
        Me.GroupBoxStartRSSI.TabIndex = 192
        Me.GroupBoxStartRSSI.TabStop = False
        Me.GroupBoxStartRSSI.Text = "Start RSSI"
        '
        'LabelStartRSSIChannel
        '
        Me.LabelStartRSSIChannel.Location = New System.Drawing.Point(16, 16)
        Me.LabelStartRSSIChannel.Name = "LabelStartRSSIChannel"
        Me.LabelStartRSSIChannel.Size = New System.Drawing.Size(100, 16)
        Me.LabelStartRSSIChannel.TabIndex = 2
        Me.LabelStartRSSIChannel.Text = "Channel (Dec):"
        '
        'TextBoxStartRSSIChannel
        '
        Me.TextBoxStartRSSIChannel.Location = New System.Drawing.Point(16, 40)
        Me.TextBoxStartRSSIChannel.MaxLength = 0
        Me.TextBoxStartRSSIChannel.Name = "TextBoxStartRSSIChannel"
        Me.TextBoxStartRSSIChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxStartRSSIChannel.TabIndex = 1
        Me.TextBoxStartRSSIChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonStartRSSI
        '
        Me.ButtonStartRSSI.Location = New System.Drawing.Point(24, 72)
        Me.ButtonStartRSSI.Name = "ButtonStartRSSI"
        Me.ButtonStartRSSI.Size = New System.Drawing.Size(88, 19)
        Me.ButtonStartRSSI.TabIndex = 0
        Me.ButtonStartRSSI.Text = "Execute"
        '
        'GroupBoxGetRSSI
        '
        Me.GroupBoxGetRSSI.Controls.Add(Me.LabelGetRSSIAvgNF)
        Me.GroupBoxGetRSSI.Controls.Add(Me.TextBoxGetRSSIAvgNF)
        Me.GroupBoxGetRSSI.Controls.Add(Me.LabelGetRSSIAvgSNR)
        Me.GroupBoxGetRSSI.Controls.Add(Me.TextBoxGetRSSIAvgSNR)
        Me.GroupBoxGetRSSI.Controls.Add(Me.LabelGetRSSICalcRssi)
        Me.GroupBoxGetRSSI.Controls.Add(Me.TextBoxGetRSSICalcRSSI)
        Me.GroupBoxGetRSSI.Controls.Add(Me.LabelGetRSSINmbrSamples)
        Me.GroupBoxGetRSSI.Controls.Add(Me.TextBoxGetRSSINmbrSamples)
        Me.GroupBoxGetRSSI.Controls.Add(Me.ButtonGetRSSI)
        Me.GroupBoxGetRSSI.Location = New System.Drawing.Point(204, 221)
        Me.GroupBoxGetRSSI.Name = "GroupBoxGetRSSI"
        Me.GroupBoxGetRSSI.Size = New System.Drawing.Size(138, 216)
        Me.GroupBoxGetRSSI.TabIndex = 194
        Me.GroupBoxGetRSSI.TabStop = False
        Me.GroupBoxGetRSSI.Text = "Query RSSI"
        '
        'LabelGetRSSIAvgNF
        '
        Me.LabelGetRSSIAvgNF.Location = New System.Drawing.Point(8, 136)
        Me.LabelGetRSSIAvgNF.Name = "LabelGetRSSIAvgNF"
        Me.LabelGetRSSIAvgNF.Size = New System.Drawing.Size(128, 16)
        Me.LabelGetRSSIAvgNF.TabIndex = 9
        Me.LabelGetRSSIAvgNF.Text = "Avg Noise Floor (dBm):"
        '
        'TextBoxGetRSSIAvgNF
        '
        Me.TextBoxGetRSSIAvgNF.Location = New System.Drawing.Point(16, 152)
        Me.TextBoxGetRSSIAvgNF.MaxLength = 0
        Me.TextBoxGetRSSIAvgNF.Name = "TextBoxGetRSSIAvgNF"
        Me.TextBoxGetRSSIAvgNF.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetRSSIAvgNF.TabIndex = 8
        Me.TextBoxGetRSSIAvgNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetRSSIAvgSNR
        '
        Me.LabelGetRSSIAvgSNR.Location = New System.Drawing.Point(16, 96)
        Me.LabelGetRSSIAvgSNR.Name = "LabelGetRSSIAvgSNR"
        Me.LabelGetRSSIAvgSNR.Size = New System.Drawing.Size(105, 16)
        Me.LabelGetRSSIAvgSNR.TabIndex = 7
        Me.LabelGetRSSIAvgSNR.Text = "Avg SNR (dB):"
        '
        'TextBoxGetRSSIAvgSNR
        '
        Me.TextBoxGetRSSIAvgSNR.Location = New System.Drawing.Point(16, 112)
        Me.TextBoxGetRSSIAvgSNR.MaxLength = 0
        Me.TextBoxGetRSSIAvgSNR.Name = "TextBoxGetRSSIAvgSNR"
        Me.TextBoxGetRSSIAvgSNR.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetRSSIAvgSNR.TabIndex = 6
        Me.TextBoxGetRSSIAvgSNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetRSSICalcRssi
        '
        Me.LabelGetRSSICalcRssi.Location = New System.Drawing.Point(16, 56)
        Me.LabelGetRSSICalcRssi.Name = "LabelGetRSSICalcRssi"
        Me.LabelGetRSSICalcRssi.Size = New System.Drawing.Size(105, 16)
        Me.LabelGetRSSICalcRssi.TabIndex = 5
        Me.LabelGetRSSICalcRssi.Text = "Calc RSSI (Dec):"
        '
        'TextBoxGetRSSICalcRSSI
        '
        Me.TextBoxGetRSSICalcRSSI.Location = New System.Drawing.Point(16, 72)
        Me.TextBoxGetRSSICalcRSSI.MaxLength = 0
        Me.TextBoxGetRSSICalcRSSI.Name = "TextBoxGetRSSICalcRSSI"
        Me.TextBoxGetRSSICalcRSSI.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetRSSICalcRSSI.TabIndex = 4
        Me.TextBoxGetRSSICalcRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGetRSSINmbrSamples
        '
        Me.LabelGetRSSINmbrSamples.Location = New System.Drawing.Point(16, 16)
        Me.LabelGetRSSINmbrSamples.Name = "LabelGetRSSINmbrSamples"
        Me.LabelGetRSSINmbrSamples.Size = New System.Drawing.Size(105, 16)
        Me.LabelGetRSSINmbrSamples.TabIndex = 3
        Me.LabelGetRSSINmbrSamples.Text = "# Samples (Dec):"
        '
        'TextBoxGetRSSINmbrSamples
        '
        Me.TextBoxGetRSSINmbrSamples.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxGetRSSINmbrSamples.MaxLength = 0
        Me.TextBoxGetRSSINmbrSamples.Name = "TextBoxGetRSSINmbrSamples"
        Me.TextBoxGetRSSINmbrSamples.Size = New System.Drawing.Size(105, 20)
        Me.TextBoxGetRSSINmbrSamples.TabIndex = 1
        Me.TextBoxGetRSSINmbrSamples.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGetRSSI
        '
        Me.ButtonGetRSSI.Location = New System.Drawing.Point(24, 184)
        Me.ButtonGetRSSI.Name = "ButtonGetRSSI"
        Me.ButtonGetRSSI.Size = New System.Drawing.Size(88, 19)
        Me.ButtonGetRSSI.TabIndex = 0
        Me.ButtonGetRSSI.Text = "Execute"
        '
        'GroupBoxPowerDown
        '
        Me.GroupBoxPowerDown.Controls.Add(Me.ButtonPowerDownBoth)
        Me.GroupBoxPowerDown.Controls.Add(Me.ButtonPowerDownBT)
        Me.GroupBoxPowerDown.Controls.Add(Me.ButtonPowerDownWLAN)
        Me.GroupBoxPowerDown.Location = New System.Drawing.Point(8, 414)
        Me.GroupBoxPowerDown.Name = "GroupBoxPowerDown"
        Me.GroupBoxPowerDown.Size = New System.Drawing.Size(96, 83)
        Me.GroupBoxPowerDown.TabIndex = 195
        Me.GroupBoxPowerDown.TabStop = False
        Me.GroupBoxPowerDown.Text = "Power Down"
        '
        'ButtonPowerDownBoth
        '
        Me.ButtonPowerDownBoth.Location = New System.Drawing.Point(9, 55)
        Me.ButtonPowerDownBoth.Name = "ButtonPowerDownBoth"
        Me.ButtonPowerDownBoth.Size = New System.Drawing.Size(72, 19)
        Me.ButtonPowerDownBoth.TabIndex = 2
        Me.ButtonPowerDownBoth.Text = "BOTH"
        '
        'ButtonPowerDownBT
        '
        Me.ButtonPowerDownBT.Location = New System.Drawing.Point(9, 37)
        Me.ButtonPowerDownBT.Name = "ButtonPowerDownBT"
        Me.ButtonPowerDownBT.Size = New System.Drawing.Size(72, 19)
        Me.ButtonPowerDownBT.TabIndex = 1
        Me.ButtonPowerDownBT.Text = "BT"
        '
        'ButtonPowerDownWLAN
        '
        Me.ButtonPowerDownWLAN.Location = New System.Drawing.Point(9, 19)
        Me.ButtonPowerDownWLAN.Name = "ButtonPowerDownWLAN"
        Me.ButtonPowerDownWLAN.Size = New System.Drawing.Size(72, 19)
        Me.ButtonPowerDownWLAN.TabIndex = 0
        Me.ButtonPowerDownWLAN.Text = "WLAN"
        '
        'GroupBoxNumbrFrames
        '
        Me.GroupBoxNumbrFrames.Controls.Add(Me.LabelNumberFrames)
        Me.GroupBoxNumbrFrames.Controls.Add(Me.TextBoxNumberFrames)
        Me.GroupBoxNumbrFrames.Controls.Add(Me.ButtonSetNumberFrames)
        Me.GroupBoxNumbrFrames.Location = New System.Drawing.Point(293, 0)
        Me.GroupBoxNumbrFrames.Name = "GroupBoxNumbrFrames"
        Me.GroupBoxNumbrFrames.Size = New System.Drawing.Size(152, 79)
        Me.GroupBoxNumbrFrames.TabIndex = 199
        Me.GroupBoxNumbrFrames.TabStop = False
        Me.GroupBoxNumbrFrames.Text = "Set Number Frames"
        '
        'LabelNumberFrames
        '
        Me.LabelNumberFrames.Location = New System.Drawing.Point(16, 16)
        Me.LabelNumberFrames.Name = "LabelNumberFrames"
        Me.LabelNumberFrames.Size = New System.Drawing.Size(100, 16)
        Me.LabelNumberFrames.TabIndex = 2
        Me.LabelNumberFrames.Text = "# Frames (Dec):"
        '
        'TextBoxNumberFrames
        '
        Me.TextBoxNumberFrames.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxNumberFrames.MaxLength = 0
        Me.TextBoxNumberFrames.Name = "TextBoxNumberFrames"
        Me.TextBoxNumberFrames.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNumberFrames.TabIndex = 1
        Me.TextBoxNumberFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonSetNumberFrames
        '
        Me.ButtonSetNumberFrames.Location = New System.Drawing.Point(24, 56)
        Me.ButtonSetNumberFrames.Name = "ButtonSetNumberFrames"
        Me.ButtonSetNumberFrames.Size = New System.Drawing.Size(88, 19)
        Me.ButtonSetNumberFrames.TabIndex = 0
        Me.ButtonSetNumberFrames.Text = "Execute"
        '
        'GroupBoxPowerLevel
        '
        Me.GroupBoxPowerLevel.Controls.Add(Me.ButtonPowerLevelAwake)
        Me.GroupBoxPowerLevel.Controls.Add(Me.ButtonPowerLevelPD)
        Me.GroupBoxPowerLevel.Controls.Add(Me.ButtonPowerLevelELP)
        Me.GroupBoxPowerLevel.Controls.Add(Me.ButtonPowerLevelGet)
        Me.GroupBoxPowerLevel.Location = New System.Drawing.Point(334, 85)
        Me.GroupBoxPowerLevel.Name = "GroupBoxPowerLevel"
        Me.GroupBoxPowerLevel.Size = New System.Drawing.Size(83, 103)
        Me.GroupBoxPowerLevel.TabIndex = 203
        Me.GroupBoxPowerLevel.TabStop = False
        Me.GroupBoxPowerLevel.Text = "Power Level"
        '
        'ButtonPowerLevelAwake
        '
        Me.ButtonPowerLevelAwake.Location = New System.Drawing.Point(14, 73)
        Me.ButtonPowerLevelAwake.Name = "ButtonPowerLevelAwake"
        Me.ButtonPowerLevelAwake.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPowerLevelAwake.TabIndex = 3
        Me.ButtonPowerLevelAwake.Text = "AWAKE"
        '
        'ButtonPowerLevelPD
        '
        Me.ButtonPowerLevelPD.Location = New System.Drawing.Point(14, 55)
        Me.ButtonPowerLevelPD.Name = "ButtonPowerLevelPD"
        Me.ButtonPowerLevelPD.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPowerLevelPD.TabIndex = 2
        Me.ButtonPowerLevelPD.Text = "PD"
        '
        'ButtonPowerLevelELP
        '
        Me.ButtonPowerLevelELP.Location = New System.Drawing.Point(14, 37)
        Me.ButtonPowerLevelELP.Name = "ButtonPowerLevelELP"
        Me.ButtonPowerLevelELP.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPowerLevelELP.TabIndex = 1
        Me.ButtonPowerLevelELP.Text = "ELP"
        '
        'ButtonPowerLevelGet
        '
        Me.ButtonPowerLevelGet.Location = New System.Drawing.Point(14, 19)
        Me.ButtonPowerLevelGet.Name = "ButtonPowerLevelGet"
        Me.ButtonPowerLevelGet.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPowerLevelGet.TabIndex = 0
        Me.ButtonPowerLevelGet.Text = "GET"
        '
        'GroupBoxELPMode
        '
        Me.GroupBoxELPMode.Controls.Add(Me.ButtonELPModeLong)
        Me.GroupBoxELPMode.Controls.Add(Me.ButtonELPModeShort)
        Me.GroupBoxELPMode.Controls.Add(Me.ButtonELPModeActive)
        Me.GroupBoxELPMode.Controls.Add(Me.ButtonELPModeAuto)
        Me.GroupBoxELPMode.Controls.Add(Me.ButtonELPModeGet)
        Me.GroupBoxELPMode.Location = New System.Drawing.Point(423, 85)
        Me.GroupBoxELPMode.Name = "GroupBoxELPMode"
        Me.GroupBoxELPMode.Size = New System.Drawing.Size(83, 117)
        Me.GroupBoxELPMode.TabIndex = 204
        Me.GroupBoxELPMode.TabStop = False
        Me.GroupBoxELPMode.Text = "ELP Mode"
        '
        'ButtonELPModeLong
        '
        Me.ButtonELPModeLong.Location = New System.Drawing.Point(14, 91)
        Me.ButtonELPModeLong.Name = "ButtonELPModeLong"
        Me.ButtonELPModeLong.Size = New System.Drawing.Size(57, 19)
        Me.ButtonELPModeLong.TabIndex = 4
        Me.ButtonELPModeLong.Text = "LONG"
        '
        'ButtonELPModeShort
        '
        Me.ButtonELPModeShort.Location = New System.Drawing.Point(14, 73)
        Me.ButtonELPModeShort.Name = "ButtonELPModeShort"
        Me.ButtonELPModeShort.Size = New System.Drawing.Size(57, 19)
        Me.ButtonELPModeShort.TabIndex = 3
        Me.ButtonELPModeShort.Text = "SHORT"
        '
        'ButtonELPModeActive
        '
        Me.ButtonELPModeActive.Location = New System.Drawing.Point(14, 55)
        Me.ButtonELPModeActive.Name = "ButtonELPModeActive"
        Me.ButtonELPModeActive.Size = New System.Drawing.Size(57, 19)
        Me.ButtonELPModeActive.TabIndex = 2
        Me.ButtonELPModeActive.Text = "ACTIVE"
        '
        'ButtonELPModeAuto
        '
        Me.ButtonELPModeAuto.Location = New System.Drawing.Point(14, 37)
        Me.ButtonELPModeAuto.Name = "ButtonELPModeAuto"
        Me.ButtonELPModeAuto.Size = New System.Drawing.Size(57, 19)
        Me.ButtonELPModeAuto.TabIndex = 1
        Me.ButtonELPModeAuto.Text = "AUTO"
        '
        'ButtonELPModeGet
        '
        Me.ButtonELPModeGet.Location = New System.Drawing.Point(14, 19)
        Me.ButtonELPModeGet.Name = "ButtonELPModeGet"
        Me.ButtonELPModeGet.Size = New System.Drawing.Size(57, 19)
        Me.ButtonELPModeGet.TabIndex = 0
        Me.ButtonELPModeGet.Text = "GET"
        '
        'GroupBoxChipRegister
        '
        Me.GroupBoxChipRegister.Controls.Add(Me.ButtonChipRegisterQuery)
        Me.GroupBoxChipRegister.Controls.Add(Me.LabelChipRegisterValue)
        Me.GroupBoxChipRegister.Controls.Add(Me.TextBoxChipRegisterValue)
        Me.GroupBoxChipRegister.Controls.Add(Me.LabelChipRegisterAddress)
        Me.GroupBoxChipRegister.Controls.Add(Me.TextBoxChipRegisterAddress)
        Me.GroupBoxChipRegister.Controls.Add(Me.ButtonChipRegisterWrite)
        Me.GroupBoxChipRegister.Location = New System.Drawing.Point(348, 229)
        Me.GroupBoxChipRegister.Name = "GroupBoxChipRegister"
        Me.GroupBoxChipRegister.Size = New System.Drawing.Size(248, 64)
        Me.GroupBoxChipRegister.TabIndex = 205
        Me.GroupBoxChipRegister.TabStop = False
        Me.GroupBoxChipRegister.Text = "Chip Register"
        '
        'ButtonChipRegisterQuery
        '
        Me.ButtonChipRegisterQuery.Location = New System.Drawing.Point(8, 16)
        Me.ButtonChipRegisterQuery.Name = "ButtonChipRegisterQuery"
        Me.ButtonChipRegisterQuery.Size = New System.Drawing.Size(48, 19)
        Me.ButtonChipRegisterQuery.TabIndex = 5
        Me.ButtonChipRegisterQuery.Text = "Query"
        '
        'LabelChipRegisterValue
        '
        Me.LabelChipRegisterValue.Location = New System.Drawing.Point(64, 40)
        Me.LabelChipRegisterValue.Name = "LabelChipRegisterValue"
        Me.LabelChipRegisterValue.Size = New System.Drawing.Size(72, 16)
        Me.LabelChipRegisterValue.TabIndex = 4
        Me.LabelChipRegisterValue.Text = "Value (Hex):"
        Me.LabelChipRegisterValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxChipRegisterValue
        '
        Me.TextBoxChipRegisterValue.Location = New System.Drawing.Point(136, 40)
        Me.TextBoxChipRegisterValue.MaxLength = 8
        Me.TextBoxChipRegisterValue.Name = "TextBoxChipRegisterValue"
        Me.TextBoxChipRegisterValue.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxChipRegisterValue.TabIndex = 3
        Me.TextBoxChipRegisterValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelChipRegisterAddress
        '
        Me.LabelChipRegisterAddress.Location = New System.Drawing.Point(56, 16)
        Me.LabelChipRegisterAddress.Name = "LabelChipRegisterAddress"
        Me.LabelChipRegisterAddress.Size = New System.Drawing.Size(80, 16)
        Me.LabelChipRegisterAddress.TabIndex = 2
        Me.LabelChipRegisterAddress.Text = "Address (Hex):"
        Me.LabelChipRegisterAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxChipRegisterAddress
        '
        Me.TextBoxChipRegisterAddress.Location = New System.Drawing.Point(136, 16)
        Me.TextBoxChipRegisterAddress.MaxLength = 8
        Me.TextBoxChipRegisterAddress.Name = "TextBoxChipRegisterAddress"
        Me.TextBoxChipRegisterAddress.Size = New System.Drawing.Size(104, 20)
        Me.TextBoxChipRegisterAddress.TabIndex = 1
        Me.TextBoxChipRegisterAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonChipRegisterWrite
        '
        Me.ButtonChipRegisterWrite.Location = New System.Drawing.Point(8, 40)
        Me.ButtonChipRegisterWrite.Name = "ButtonChipRegisterWrite"
        Me.ButtonChipRegisterWrite.Size = New System.Drawing.Size(48, 19)
        Me.ButtonChipRegisterWrite.TabIndex = 0
        Me.ButtonChipRegisterWrite.Text = "Write"
        '
        'GroupBoxSaveCalNVS
        '
        Me.GroupBoxSaveCalNVS.Controls.Add(Me.ButtonSaveCalNVS)
        Me.GroupBoxSaveCalNVS.Location = New System.Drawing.Point(112, 443)
        Me.GroupBoxSaveCalNVS.Name = "GroupBoxSaveCalNVS"
        Me.GroupBoxSaveCalNVS.Size = New System.Drawing.Size(138, 45)
        Me.GroupBoxSaveCalNVS.TabIndex = 207
        Me.GroupBoxSaveCalNVS.TabStop = False
        Me.GroupBoxSaveCalNVS.Text = "Save Cal in NVS"
        '
        'ButtonSaveCalNVS
        '
        Me.ButtonSaveCalNVS.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSaveCalNVS.Name = "ButtonSaveCalNVS"
        Me.ButtonSaveCalNVS.Size = New System.Drawing.Size(112, 19)
        Me.ButtonSaveCalNVS.TabIndex = 0
        Me.ButtonSaveCalNVS.Text = "Execute"
        '
        'GroupBoxStartRadioTune
        '
        Me.GroupBoxStartRadioTune.Controls.Add(Me.LabelStartRadioTuneChannel)
        Me.GroupBoxStartRadioTune.Controls.Add(Me.TextBoxStartRadioTuneChannel)
        Me.GroupBoxStartRadioTune.Controls.Add(Me.ButtonStartRadioTune)
        Me.GroupBoxStartRadioTune.Location = New System.Drawing.Point(348, 296)
        Me.GroupBoxStartRadioTune.Name = "GroupBoxStartRadioTune"
        Me.GroupBoxStartRadioTune.Size = New System.Drawing.Size(124, 82)
        Me.GroupBoxStartRadioTune.TabIndex = 208
        Me.GroupBoxStartRadioTune.TabStop = False
        Me.GroupBoxStartRadioTune.Text = "Start Radio Tune"
        '
        'LabelStartRadioTuneChannel
        '
        Me.LabelStartRadioTuneChannel.Location = New System.Drawing.Point(16, 16)
        Me.LabelStartRadioTuneChannel.Name = "LabelStartRadioTuneChannel"
        Me.LabelStartRadioTuneChannel.Size = New System.Drawing.Size(100, 16)
        Me.LabelStartRadioTuneChannel.TabIndex = 2
        Me.LabelStartRadioTuneChannel.Text = "Channel (Hex):"
        '
        'TextBoxStartRadioTuneChannel
        '
        Me.TextBoxStartRadioTuneChannel.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxStartRadioTuneChannel.MaxLength = 0
        Me.TextBoxStartRadioTuneChannel.Name = "TextBoxStartRadioTuneChannel"
        Me.TextBoxStartRadioTuneChannel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxStartRadioTuneChannel.TabIndex = 1
        Me.TextBoxStartRadioTuneChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonStartRadioTune
        '
        Me.ButtonStartRadioTune.Location = New System.Drawing.Point(24, 56)
        Me.ButtonStartRadioTune.Name = "ButtonStartRadioTune"
        Me.ButtonStartRadioTune.Size = New System.Drawing.Size(88, 19)
        Me.ButtonStartRadioTune.TabIndex = 0
        Me.ButtonStartRadioTune.Text = "Execute"
        '
        'GroupBoxTXCalibration
        '
        Me.GroupBoxTXCalibration.Controls.Add(Me.ButtonTXCalibrationStop)
        Me.GroupBoxTXCalibration.Controls.Add(Me.ButtonTXCalibrationStart)
        Me.GroupBoxTXCalibration.Location = New System.Drawing.Point(346, 380)
        Me.GroupBoxTXCalibration.Name = "GroupBoxTXCalibration"
        Me.GroupBoxTXCalibration.Size = New System.Drawing.Size(96, 63)
        Me.GroupBoxTXCalibration.TabIndex = 209
        Me.GroupBoxTXCalibration.TabStop = False
        Me.GroupBoxTXCalibration.Text = "TX Calibration"
        '
        'ButtonTXCalibrationStop
        '
        Me.ButtonTXCalibrationStop.Location = New System.Drawing.Point(9, 37)
        Me.ButtonTXCalibrationStop.Name = "ButtonTXCalibrationStop"
        Me.ButtonTXCalibrationStop.Size = New System.Drawing.Size(72, 19)
        Me.ButtonTXCalibrationStop.TabIndex = 1
        Me.ButtonTXCalibrationStop.Text = "STOP"
        '
        'ButtonTXCalibrationStart
        '
        Me.ButtonTXCalibrationStart.Location = New System.Drawing.Point(9, 19)
        Me.ButtonTXCalibrationStart.Name = "ButtonTXCalibrationStart"
        Me.ButtonTXCalibrationStart.Size = New System.Drawing.Size(72, 19)
        Me.ButtonTXCalibrationStart.TabIndex = 0
        Me.ButtonTXCalibrationStart.Text = "START"
        '
        'GroupBoxGain
        '
        Me.GroupBoxGain.Controls.Add(Me.ButtonGainSet)
        Me.GroupBoxGain.Controls.Add(Me.LabelGainData)
        Me.GroupBoxGain.Controls.Add(Me.TextBoxGainData)
        Me.GroupBoxGain.Controls.Add(Me.ButtonGainGet)
        Me.GroupBoxGain.Location = New System.Drawing.Point(478, 298)
        Me.GroupBoxGain.Name = "GroupBoxGain"
        Me.GroupBoxGain.Size = New System.Drawing.Size(124, 82)
        Me.GroupBoxGain.TabIndex = 210
        Me.GroupBoxGain.TabStop = False
        Me.GroupBoxGain.Text = "Gain"
        '
        'ButtonGainSet
        '
        Me.ButtonGainSet.Location = New System.Drawing.Point(69, 56)
        Me.ButtonGainSet.Name = "ButtonGainSet"
        Me.ButtonGainSet.Size = New System.Drawing.Size(39, 19)
        Me.ButtonGainSet.TabIndex = 3
        Me.ButtonGainSet.Text = "Set"
        '
        'LabelGainData
        '
        Me.LabelGainData.Location = New System.Drawing.Point(16, 16)
        Me.LabelGainData.Name = "LabelGainData"
        Me.LabelGainData.Size = New System.Drawing.Size(100, 16)
        Me.LabelGainData.TabIndex = 2
        Me.LabelGainData.Text = "Data (Hex):"
        '
        'TextBoxGainData
        '
        Me.TextBoxGainData.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxGainData.MaxLength = 0
        Me.TextBoxGainData.Name = "TextBoxGainData"
        Me.TextBoxGainData.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGainData.TabIndex = 1
        Me.TextBoxGainData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGainGet
        '
        Me.ButtonGainGet.Location = New System.Drawing.Point(24, 56)
        Me.ButtonGainGet.Name = "ButtonGainGet"
        Me.ButtonGainGet.Size = New System.Drawing.Size(39, 19)
        Me.ButtonGainGet.TabIndex = 0
        Me.ButtonGainGet.Text = "Get"
        '
        'GroupBoxGetAttributes
        '
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrBand)
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrPreamble)
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrDataRate)
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrOutputPower)
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrChannel)
        Me.GroupBoxGetAttributes.Controls.Add(Me.LabelGetAttrWaveform)
        Me.GroupBoxGetAttributes.Controls.Add(Me.ButtonGetAttributes)
        Me.GroupBoxGetAttributes.Location = New System.Drawing.Point(334, 443)
        Me.GroupBoxGetAttributes.Name = "GroupBoxGetAttributes"
        Me.GroupBoxGetAttributes.Size = New System.Drawing.Size(165, 149)
        Me.GroupBoxGetAttributes.TabIndex = 211
        Me.GroupBoxGetAttributes.TabStop = False
        Me.GroupBoxGetAttributes.Text = "Get Attributes"
        '
        'LabelGetAttrDataRate
        '
        Me.LabelGetAttrDataRate.Location = New System.Drawing.Point(16, 64)
        Me.LabelGetAttrDataRate.Name = "LabelGetAttrDataRate"
        Me.LabelGetAttrDataRate.Size = New System.Drawing.Size(128, 16)
        Me.LabelGetAttrDataRate.TabIndex = 9
        Me.LabelGetAttrDataRate.Text = "Unknown"
        '
        'LabelGetAttrOutputPower
        '
        Me.LabelGetAttrOutputPower.Location = New System.Drawing.Point(16, 48)
        Me.LabelGetAttrOutputPower.Name = "LabelGetAttrOutputPower"
        Me.LabelGetAttrOutputPower.Size = New System.Drawing.Size(136, 16)
        Me.LabelGetAttrOutputPower.TabIndex = 7
        Me.LabelGetAttrOutputPower.Text = "Unknown"
        '
        'LabelGetAttrChannel
        '
        Me.LabelGetAttrChannel.Location = New System.Drawing.Point(16, 32)
        Me.LabelGetAttrChannel.Name = "LabelGetAttrChannel"
        Me.LabelGetAttrChannel.Size = New System.Drawing.Size(136, 16)
        Me.LabelGetAttrChannel.TabIndex = 5
        Me.LabelGetAttrChannel.Text = "Unknown"
        '
        'LabelGetAttrWaveform
        '
        Me.LabelGetAttrWaveform.Location = New System.Drawing.Point(16, 16)
        Me.LabelGetAttrWaveform.Name = "LabelGetAttrWaveform"
        Me.LabelGetAttrWaveform.Size = New System.Drawing.Size(136, 16)
        Me.LabelGetAttrWaveform.TabIndex = 3
        Me.LabelGetAttrWaveform.Text = "Unknown"
        '
        'ButtonGetAttributes
        '
        Me.ButtonGetAttributes.Location = New System.Drawing.Point(42, 124)
        Me.ButtonGetAttributes.Name = "ButtonGetAttributes"
        Me.ButtonGetAttributes.Size = New System.Drawing.Size(88, 19)
        Me.ButtonGetAttributes.TabIndex = 0
        Me.ButtonGetAttributes.Text = "Execute"
        '
        'GroupBoxSetAttributes
        '
        Me.GroupBoxSetAttributes.Controls.Add(Me.ComboBoxSetAttributesBand)
        Me.GroupBoxSetAttributes.Controls.Add(Me.ComboBoxSetAttributesFramePattern)
        Me.GroupBoxSetAttributes.Controls.Add(Me.ComboBoxSetAttributesPreambleType)
        Me.GroupBoxSetAttributes.Controls.Add(Me.LabelSetAttributesDutyCycle)
        Me.GroupBoxSetAttributes.Controls.Add(Me.TextBoxSetAttributesDutyCycle)
        Me.GroupBoxSetAttributes.Controls.Add(Me.LabelSetAttributesOutputPower)
        Me.GroupBoxSetAttributes.Controls.Add(Me.TextBoxSetAttributesOutputPower)
        Me.GroupBoxSetAttributes.Controls.Add(Me.ComboBoxSetAttributesDataRate)
        Me.GroupBoxSetAttributes.Controls.Add(Me.LabelSetAttributesChannel)
        Me.GroupBoxSetAttributes.Controls.Add(Me.TextBoxSetAttributesChannel)
        Me.GroupBoxSetAttributes.Controls.Add(Me.ComboBoxSetAttributesWaveform)
        Me.GroupBoxSetAttributes.Controls.Add(Me.ButtonSetAttributes)
        Me.GroupBoxSetAttributes.Location = New System.Drawing.Point(512, 0)
        Me.GroupBoxSetAttributes.Name = "GroupBoxSetAttributes"
        Me.GroupBoxSetAttributes.Size = New System.Drawing.Size(165, 229)
        Me.GroupBoxSetAttributes.TabIndex = 212
        Me.GroupBoxSetAttributes.TabStop = False
        Me.GroupBoxSetAttributes.Text = "Set Attributes and Start TX"
        '
        'ComboBoxSetAttributesFramePattern
        '
        Me.ComboBoxSetAttributesFramePattern.Items.AddRange(New Object() {"00000001 - Auto Sequence", "00000002 - Random Data", "00000003 - 0,1,0,1"})
        Me.ComboBoxSetAttributesFramePattern.Location = New System.Drawing.Point(8, 135)
        Me.ComboBoxSetAttributesFramePattern.Name = "ComboBoxSetAttributesFramePattern"
        Me.ComboBoxSetAttributesFramePattern.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxSetAttributesFramePattern.TabIndex = 15
        Me.ComboBoxSetAttributesFramePattern.Text = "Select Frame Pattern"
        '
        'ComboBoxSetAttributesPreambleType
        '
        Me.ComboBoxSetAttributesPreambleType.Items.AddRange(New Object() {"00 - Long Preamble", "01 - Short Preamble", "02 - OFDM", "03 - N Mixed Mode", "04 - Greenfield", "FE - Default Mode", "FF - No Preamble"})
        Me.ComboBoxSetAttributesPreambleType.Location = New System.Drawing.Point(8, 158)
        Me.ComboBoxSetAttributesPreambleType.Name = "ComboBoxSetAttributesPreambleType"
        Me.ComboBoxSetAttributesPreambleType.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxSetAttributesPreambleType.TabIndex = 14
        Me.ComboBoxSetAttributesPreambleType.Text = "Select Preamble Type"
        '
        'LabelSetAttributesDutyCycle
        '
        Me.LabelSetAttributesDutyCycle.Enabled = False
        Me.LabelSetAttributesDutyCycle.Location = New System.Drawing.Point(8, 91)
        Me.LabelSetAttributesDutyCycle.Name = "LabelSetAttributesDutyCycle"
        Me.LabelSetAttributesDutyCycle.Size = New System.Drawing.Size(80, 16)
        Me.LabelSetAttributesDutyCycle.TabIndex = 13
        Me.LabelSetAttributesDutyCycle.Text = "Duty Cycle (%):"
        '
        'TextBoxSetAttributesDutyCycle
        '
        Me.TextBoxSetAttributesDutyCycle.Enabled = False
        Me.TextBoxSetAttributesDutyCycle.Location = New System.Drawing.Point(88, 91)
        Me.TextBoxSetAttributesDutyCycle.MaxLength = 0
        Me.TextBoxSetAttributesDutyCycle.Name = "TextBoxSetAttributesDutyCycle"
        Me.TextBoxSetAttributesDutyCycle.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxSetAttributesDutyCycle.TabIndex = 12
        Me.TextBoxSetAttributesDutyCycle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelSetAttributesOutputPower
        '
        Me.LabelSetAttributesOutputPower.Location = New System.Drawing.Point(8, 65)
        Me.LabelSetAttributesOutputPower.Name = "LabelSetAttributesOutputPower"
        Me.LabelSetAttributesOutputPower.Size = New System.Drawing.Size(80, 16)
        Me.LabelSetAttributesOutputPower.TabIndex = 11
        Me.LabelSetAttributesOutputPower.Text = "Power (dBm):"
        '
        'TextBoxSetAttributesOutputPower
        '
        Me.TextBoxSetAttributesOutputPower.Location = New System.Drawing.Point(88, 65)
        Me.TextBoxSetAttributesOutputPower.MaxLength = 0
        Me.TextBoxSetAttributesOutputPower.Name = "TextBoxSetAttributesOutputPower"
        Me.TextBoxSetAttributesOutputPower.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxSetAttributesOutputPower.TabIndex = 10
        Me.TextBoxSetAttributesOutputPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxSetAttributesDataRate
        '
        Me.ComboBoxSetAttributesDataRate.Items.AddRange(New Object() {"0000 - 1M", "0001 - 2M", "0002 - 5.5M", "0003 - 11M", "0004 - 22M", "0005 - 6M", "0006 - 9M", "0007 - 12M", "0008 - 18M", "0009 - 24M", "000A - 36M", "000B - 48M", "000C - 54M", "000D - 72M", "0010 - MCS0 400ns (7.22M)", "0011 - MCS1 400ns (14.44M)", "0012 - MCS2 400ns (21.67M)", "0013 - MCS3 400ns (28.89M)", "0014 - MCS4 400ns (43.33M)", "0015 - MCS5 400ns (57.78M)", "0016 - MCS6 400ns (65M)", "0017 - MCS7 400ns (72.22M)", "0020 - MCS0 800ns (6.5M)", "0021 - MCS1 800ns (13M)", "0022 - MCS2 800ns (19.5M)", "0023 - MCS3 800ns (26M)", "0024 - MCS4 800ns (39M)", "0025 - MCS5 800ns (52M)", "0026 - MCS6 800ns (58.5M)", "0027 - MCS7 800ns (65M)"})
        Me.ComboBoxSetAttributesDataRate.Location = New System.Drawing.Point(8, 113)
        Me.ComboBoxSetAttributesDataRate.Name = "ComboBoxSetAttributesDataRate"
        Me.ComboBoxSetAttributesDataRate.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxSetAttributesDataRate.TabIndex = 9
        Me.ComboBoxSetAttributesDataRate.Text = "Select Data Rate"
        '
        'LabelSetAttributesChannel
        '
        Me.LabelSetAttributesChannel.Location = New System.Drawing.Point(8, 41)
        Me.LabelSetAttributesChannel.Name = "LabelSetAttributesChannel"
        Me.LabelSetAttributesChannel.Size = New System.Drawing.Size(80, 16)
        Me.LabelSetAttributesChannel.TabIndex = 4
        Me.LabelSetAttributesChannel.Text = "Channel (Dec):"
        '
        'TextBoxSetAttributesChannel
        '
        Me.TextBoxSetAttributesChannel.Location = New System.Drawing.Point(88, 41)
        Me.TextBoxSetAttributesChannel.MaxLength = 0
        Me.TextBoxSetAttributesChannel.Name = "TextBoxSetAttributesChannel"
        Me.TextBoxSetAttributesChannel.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxSetAttributesChannel.TabIndex = 3
        Me.TextBoxSetAttributesChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxSetAttributesWaveform
        '
        Me.ComboBoxSetAttributesWaveform.Items.AddRange(New Object() {"00000000 - Stop Waveform", "00000001 - Start Mod Burst B", "00000002 - Start UnMod Carrier", "00000003 - Start Mod Carrier"})
        Me.ComboBoxSetAttributesWaveform.Location = New System.Drawing.Point(8, 14)
        Me.ComboBoxSetAttributesWaveform.Name = "ComboBoxSetAttributesWaveform"
        Me.ComboBoxSetAttributesWaveform.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxSetAttributesWaveform.TabIndex = 1
        Me.ComboBoxSetAttributesWaveform.Text = "Select Waveform"
        '
        'ButtonSetAttributes
        '
        Me.ButtonSetAttributes.Location = New System.Drawing.Point(35, 205)
        Me.ButtonSetAttributes.Name = "ButtonSetAttributes"
        Me.ButtonSetAttributes.Size = New System.Drawing.Size(88, 19)
        Me.ButtonSetAttributes.TabIndex = 0
        Me.ButtonSetAttributes.Text = "Execute"
        '
        'GroupBoxRawData
        '
        Me.GroupBoxRawData.Controls.Add(Me.LabelRawDataFromRadioData)
        Me.GroupBoxRawData.Controls.Add(Me.TextBoxRawDataFromRadioData)
        Me.GroupBoxRawData.Controls.Add(Me.LabelRawDataToRadioData)
        Me.GroupBoxRawData.Controls.Add(Me.TextBoxRawDataToRadioData)
        Me.GroupBoxRawData.Controls.Add(Me.ButtonRawData)
        Me.GroupBoxRawData.Location = New System.Drawing.Point(505, 382)
        Me.GroupBoxRawData.Name = "GroupBoxRawData"
        Me.GroupBoxRawData.Size = New System.Drawing.Size(326, 137)
        Me.GroupBoxRawData.TabIndex = 213
        Me.GroupBoxRawData.TabStop = False
        Me.GroupBoxRawData.Text = "Raw Data"
        '
        'LabelRawDataFromRadioData
        '
        Me.LabelRawDataFromRadioData.Location = New System.Drawing.Point(16, 58)
        Me.LabelRawDataFromRadioData.Name = "LabelRawDataFromRadioData"
        Me.LabelRawDataFromRadioData.Size = New System.Drawing.Size(130, 16)
        Me.LabelRawDataFromRadioData.TabIndex = 4
        Me.LabelRawDataFromRadioData.Text = "From Radio Data (Hex):"
        '
        'TextBoxRawDataFromRadioData
        '
        Me.TextBoxRawDataFromRadioData.Location = New System.Drawing.Point(18, 75)
        Me.TextBoxRawDataFromRadioData.MaxLength = 0
        Me.TextBoxRawDataFromRadioData.Name = "TextBoxRawDataFromRadioData"
        Me.TextBoxRawDataFromRadioData.Size = New System.Drawing.Size(300, 20)
        Me.TextBoxRawDataFromRadioData.TabIndex = 3
        Me.TextBoxRawDataFromRadioData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRawDataToRadioData
        '
        Me.LabelRawDataToRadioData.Location = New System.Drawing.Point(16, 16)
        Me.LabelRawDataToRadioData.Name = "LabelRawDataToRadioData"
        Me.LabelRawDataToRadioData.Size = New System.Drawing.Size(117, 16)
        Me.LabelRawDataToRadioData.TabIndex = 2
        Me.LabelRawDataToRadioData.Text = "To Radio Data (Hex):"
        '
        'TextBoxRawDataToRadioData
        '
        Me.TextBoxRawDataToRadioData.Location = New System.Drawing.Point(18, 33)
        Me.TextBoxRawDataToRadioData.MaxLength = 0
        Me.TextBoxRawDataToRadioData.Name = "TextBoxRawDataToRadioData"
        Me.TextBoxRawDataToRadioData.Size = New System.Drawing.Size(300, 20)
        Me.TextBoxRawDataToRadioData.TabIndex = 1
        Me.TextBoxRawDataToRadioData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRawData
        '
        Me.ButtonRawData.Location = New System.Drawing.Point(18, 107)
        Me.ButtonRawData.Name = "ButtonRawData"
        Me.ButtonRawData.Size = New System.Drawing.Size(88, 19)
        Me.ButtonRawData.TabIndex = 0
        Me.ButtonRawData.Text = "Execute"
        '
        'GroupBoxScan
        '
        Me.GroupBoxScan.Controls.Add(Me.ButtonScanandAssociate)
        Me.GroupBoxScan.Controls.Add(Me.ComboBoxScanBSSType)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanMacAddrorSSID)
        Me.GroupBoxScan.Controls.Add(Me.ButtonScan)
        Me.GroupBoxScan.Controls.Add(Me.RichTextBoxScan)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList14)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList14)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList13)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList13)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList12)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList12)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList11)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList11)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList10)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList10)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList9)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList9)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList8)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList8)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList7)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList7)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList6)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList6)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList5)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList5)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList4)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList4)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList3)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList3)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList2)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList2)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanChanList1)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanChanList1)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanMaxChanTime)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanMaxChanTime)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanMinChanTime)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanMinChanTime)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanProbeDelay)
        Me.GroupBoxScan.Controls.Add(Me.TextBoxScanProbeDelay)
        Me.GroupBoxScan.Controls.Add(Me.LabelScanMacAddress)
        Me.GroupBoxScan.Location = New System.Drawing.Point(683, 0)
        Me.GroupBoxScan.Name = "GroupBoxScan"
        Me.GroupBoxScan.Size = New System.Drawing.Size(248, 373)
        Me.GroupBoxScan.TabIndex = 214
        Me.GroupBoxScan.TabStop = False
        Me.GroupBoxScan.Text = "Scan"
        '
        'ButtonScanandAssociate
        '
        Me.ButtonScanandAssociate.Location = New System.Drawing.Point(103, 257)
        Me.ButtonScanandAssociate.Name = "ButtonScanandAssociate"
        Me.ButtonScanandAssociate.Size = New System.Drawing.Size(133, 19)
        Me.ButtonScanandAssociate.TabIndex = 49
        Me.ButtonScanandAssociate.Text = "Scan and Associate"
        '
        'ComboBoxScanBSSType
        '
        Me.ComboBoxScanBSSType.Items.AddRange(New Object() {"00000001 - independant", "00000002 - infrastructure", "00000003 - either"})
        Me.ComboBoxScanBSSType.Location = New System.Drawing.Point(6, 58)
        Me.ComboBoxScanBSSType.Name = "ComboBoxScanBSSType"
        Me.ComboBoxScanBSSType.Size = New System.Drawing.Size(230, 21)
        Me.ComboBoxScanBSSType.TabIndex = 48
        Me.ComboBoxScanBSSType.Text = "Select BSS Type"
        '
        'TextBoxScanMacAddrorSSID
        '
        Me.TextBoxScanMacAddrorSSID.Location = New System.Drawing.Point(11, 32)
        Me.TextBoxScanMacAddrorSSID.MaxLength = 32
        Me.TextBoxScanMacAddrorSSID.Name = "TextBoxScanMacAddrorSSID"
        Me.TextBoxScanMacAddrorSSID.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxScanMacAddrorSSID.TabIndex = 47
        Me.TextBoxScanMacAddrorSSID.Text = "010203040506"
        '
        'ButtonScan
        '
        Me.ButtonScan.Location = New System.Drawing.Point(12, 257)
        Me.ButtonScan.Name = "ButtonScan"
        Me.ButtonScan.Size = New System.Drawing.Size(80, 19)
        Me.ButtonScan.TabIndex = 41
        Me.ButtonScan.Text = "Scan"
        '
        'RichTextBoxScan
        '
        Me.RichTextBoxScan.Location = New System.Drawing.Point(8, 285)
        Me.RichTextBoxScan.Name = "RichTextBoxScan"
        Me.RichTextBoxScan.Size = New System.Drawing.Size(232, 80)
        Me.RichTextBoxScan.TabIndex = 40
        Me.RichTextBoxScan.Text = ""
        '
        'LabelScanChanList14
        '
        Me.LabelScanChanList14.Location = New System.Drawing.Point(148, 213)
        Me.LabelScanChanList14.Name = "LabelScanChanList14"
        Me.LabelScanChanList14.Size = New System.Drawing.Size(56, 16)
        Me.LabelScanChanList14.TabIndex = 38
        Me.LabelScanChanList14.Text = "Chan 14:"
        '
        'TextBoxScanChanList14
        '
        Me.TextBoxScanChanList14.Location = New System.Drawing.Point(148, 229)
        Me.TextBoxScanChanList14.MaxLength = 0
        Me.TextBoxScanChanList14.Name = "TextBoxScanChanList14"
        Me.TextBoxScanChanList14.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList14.TabIndex = 37
        Me.TextBoxScanChanList14.Text = "0"
        Me.TextBoxScanChanList14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList13
        '
        Me.LabelScanChanList13.Location = New System.Drawing.Point(100, 213)
        Me.LabelScanChanList13.Name = "LabelScanChanList13"
        Me.LabelScanChanList13.Size = New System.Drawing.Size(56, 16)
        Me.LabelScanChanList13.TabIndex = 36
        Me.LabelScanChanList13.Text = "Chan 13:"
        '
        'TextBoxScanChanList13
        '
        Me.TextBoxScanChanList13.Location = New System.Drawing.Point(100, 229)
        Me.TextBoxScanChanList13.MaxLength = 0
        Me.TextBoxScanChanList13.Name = "TextBoxScanChanList13"
        Me.TextBoxScanChanList13.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList13.TabIndex = 35
        Me.TextBoxScanChanList13.Text = "0"
        Me.TextBoxScanChanList13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList12
        '
        Me.LabelScanChanList12.Location = New System.Drawing.Point(52, 213)
        Me.LabelScanChanList12.Name = "LabelScanChanList12"
        Me.LabelScanChanList12.Size = New System.Drawing.Size(56, 16)
        Me.LabelScanChanList12.TabIndex = 34
        Me.LabelScanChanList12.Text = "Chan 12:"
        '
        'TextBoxScanChanList12
        '
        Me.TextBoxScanChanList12.Location = New System.Drawing.Point(52, 229)
        Me.TextBoxScanChanList12.MaxLength = 0
        Me.TextBoxScanChanList12.Name = "TextBoxScanChanList12"
        Me.TextBoxScanChanList12.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList12.TabIndex = 33
        Me.TextBoxScanChanList12.Text = "0"
        Me.TextBoxScanChanList12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList11
        '
        Me.LabelScanChanList11.Location = New System.Drawing.Point(4, 213)
        Me.LabelScanChanList11.Name = "LabelScanChanList11"
        Me.LabelScanChanList11.Size = New System.Drawing.Size(56, 16)
        Me.LabelScanChanList11.TabIndex = 32
        Me.LabelScanChanList11.Text = "Chan 11:"
        '
        'TextBoxScanChanList11
        '
        Me.TextBoxScanChanList11.Location = New System.Drawing.Point(4, 229)
        Me.TextBoxScanChanList11.MaxLength = 0
        Me.TextBoxScanChanList11.Name = "TextBoxScanChanList11"
        Me.TextBoxScanChanList11.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList11.TabIndex = 31
        Me.TextBoxScanChanList11.Text = "0"
        Me.TextBoxScanChanList11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList10
        '
        Me.LabelScanChanList10.Location = New System.Drawing.Point(196, 173)
        Me.LabelScanChanList10.Name = "LabelScanChanList10"
        Me.LabelScanChanList10.Size = New System.Drawing.Size(50, 16)
        Me.LabelScanChanList10.TabIndex = 30
        Me.LabelScanChanList10.Text = "Chan 10:"
        '
        'TextBoxScanChanList10
        '
        Me.TextBoxScanChanList10.Location = New System.Drawing.Point(196, 189)
        Me.TextBoxScanChanList10.MaxLength = 0
        Me.TextBoxScanChanList10.Name = "TextBoxScanChanList10"
        Me.TextBoxScanChanList10.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList10.TabIndex = 29
        Me.TextBoxScanChanList10.Text = "0"
        Me.TextBoxScanChanList10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList9
        '
        Me.LabelScanChanList9.Location = New System.Drawing.Point(148, 173)
        Me.LabelScanChanList9.Name = "LabelScanChanList9"
        Me.LabelScanChanList9.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList9.TabIndex = 28
        Me.LabelScanChanList9.Text = "Chan 9:"
        '
        'TextBoxScanChanList9
        '
        Me.TextBoxScanChanList9.Location = New System.Drawing.Point(148, 189)
        Me.TextBoxScanChanList9.MaxLength = 0
        Me.TextBoxScanChanList9.Name = "TextBoxScanChanList9"
        Me.TextBoxScanChanList9.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList9.TabIndex = 27
        Me.TextBoxScanChanList9.Text = "0"
        Me.TextBoxScanChanList9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList8
        '
        Me.LabelScanChanList8.Location = New System.Drawing.Point(100, 173)
        Me.LabelScanChanList8.Name = "LabelScanChanList8"
        Me.LabelScanChanList8.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList8.TabIndex = 26
        Me.LabelScanChanList8.Text = "Chan 8:"
        '
        'TextBoxScanChanList8
        '
        Me.TextBoxScanChanList8.Location = New System.Drawing.Point(100, 189)
        Me.TextBoxScanChanList8.MaxLength = 0
        Me.TextBoxScanChanList8.Name = "TextBoxScanChanList8"
        Me.TextBoxScanChanList8.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList8.TabIndex = 25
        Me.TextBoxScanChanList8.Text = "0"
        Me.TextBoxScanChanList8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList7
        '
        Me.LabelScanChanList7.Location = New System.Drawing.Point(52, 173)
        Me.LabelScanChanList7.Name = "LabelScanChanList7"
        Me.LabelScanChanList7.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList7.TabIndex = 24
        Me.LabelScanChanList7.Text = "Chan 7:"
        '
        'TextBoxScanChanList7
        '
        Me.TextBoxScanChanList7.Location = New System.Drawing.Point(52, 189)
        Me.TextBoxScanChanList7.MaxLength = 0
        Me.TextBoxScanChanList7.Name = "TextBoxScanChanList7"
        Me.TextBoxScanChanList7.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList7.TabIndex = 23
        Me.TextBoxScanChanList7.Text = "0"
        Me.TextBoxScanChanList7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList6
        '
        Me.LabelScanChanList6.Location = New System.Drawing.Point(4, 173)
        Me.LabelScanChanList6.Name = "LabelScanChanList6"
        Me.LabelScanChanList6.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList6.TabIndex = 22
        Me.LabelScanChanList6.Text = "Chan 6:"
        '
        'TextBoxScanChanList6
        '
        Me.TextBoxScanChanList6.Location = New System.Drawing.Point(4, 189)
        Me.TextBoxScanChanList6.MaxLength = 0
        Me.TextBoxScanChanList6.Name = "TextBoxScanChanList6"
        Me.TextBoxScanChanList6.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList6.TabIndex = 21
        Me.TextBoxScanChanList6.Text = "0"
        Me.TextBoxScanChanList6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList5
        '
        Me.LabelScanChanList5.Location = New System.Drawing.Point(196, 133)
        Me.LabelScanChanList5.Name = "LabelScanChanList5"
        Me.LabelScanChanList5.Size = New System.Drawing.Size(44, 16)
        Me.LabelScanChanList5.TabIndex = 20
        Me.LabelScanChanList5.Text = "Chan 5:"
        '
        'TextBoxScanChanList5
        '
        Me.TextBoxScanChanList5.Location = New System.Drawing.Point(196, 149)
        Me.TextBoxScanChanList5.MaxLength = 0
        Me.TextBoxScanChanList5.Name = "TextBoxScanChanList5"
        Me.TextBoxScanChanList5.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList5.TabIndex = 19
        Me.TextBoxScanChanList5.Text = "0"
        Me.TextBoxScanChanList5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList4
        '
        Me.LabelScanChanList4.Location = New System.Drawing.Point(148, 133)
        Me.LabelScanChanList4.Name = "LabelScanChanList4"
        Me.LabelScanChanList4.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList4.TabIndex = 18
        Me.LabelScanChanList4.Text = "Chan 4:"
        '
        'TextBoxScanChanList4
        '
        Me.TextBoxScanChanList4.Location = New System.Drawing.Point(148, 149)
        Me.TextBoxScanChanList4.MaxLength = 0
        Me.TextBoxScanChanList4.Name = "TextBoxScanChanList4"
        Me.TextBoxScanChanList4.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList4.TabIndex = 17
        Me.TextBoxScanChanList4.Text = "0"
        Me.TextBoxScanChanList4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList3
        '
        Me.LabelScanChanList3.Location = New System.Drawing.Point(100, 133)
        Me.LabelScanChanList3.Name = "LabelScanChanList3"
        Me.LabelScanChanList3.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList3.TabIndex = 16
        Me.LabelScanChanList3.Text = "Chan 3:"
        '
        'TextBoxScanChanList3
        '
        Me.TextBoxScanChanList3.Location = New System.Drawing.Point(100, 149)
        Me.TextBoxScanChanList3.MaxLength = 0
        Me.TextBoxScanChanList3.Name = "TextBoxScanChanList3"
        Me.TextBoxScanChanList3.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList3.TabIndex = 15
        Me.TextBoxScanChanList3.Text = "0"
        Me.TextBoxScanChanList3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList2
        '
        Me.LabelScanChanList2.Location = New System.Drawing.Point(52, 133)
        Me.LabelScanChanList2.Name = "LabelScanChanList2"
        Me.LabelScanChanList2.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList2.TabIndex = 14
        Me.LabelScanChanList2.Text = "Chan 2:"
        '
        'TextBoxScanChanList2
        '
        Me.TextBoxScanChanList2.Location = New System.Drawing.Point(52, 149)
        Me.TextBoxScanChanList2.MaxLength = 0
        Me.TextBoxScanChanList2.Name = "TextBoxScanChanList2"
        Me.TextBoxScanChanList2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList2.TabIndex = 13
        Me.TextBoxScanChanList2.Text = "0"
        Me.TextBoxScanChanList2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanChanList1
        '
        Me.LabelScanChanList1.Location = New System.Drawing.Point(4, 133)
        Me.LabelScanChanList1.Name = "LabelScanChanList1"
        Me.LabelScanChanList1.Size = New System.Drawing.Size(48, 16)
        Me.LabelScanChanList1.TabIndex = 12
        Me.LabelScanChanList1.Text = "Chan 1:"
        '
        'TextBoxScanChanList1
        '
        Me.TextBoxScanChanList1.Location = New System.Drawing.Point(4, 149)
        Me.TextBoxScanChanList1.MaxLength = 0
        Me.TextBoxScanChanList1.Name = "TextBoxScanChanList1"
        Me.TextBoxScanChanList1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxScanChanList1.TabIndex = 11
        Me.TextBoxScanChanList1.Text = "0"
        Me.TextBoxScanChanList1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanMaxChanTime
        '
        Me.LabelScanMaxChanTime.Location = New System.Drawing.Point(176, 85)
        Me.LabelScanMaxChanTime.Name = "LabelScanMaxChanTime"
        Me.LabelScanMaxChanTime.Size = New System.Drawing.Size(64, 16)
        Me.LabelScanMaxChanTime.TabIndex = 10
        Me.LabelScanMaxChanTime.Text = "Max Time:"
        '
        'TextBoxScanMaxChanTime
        '
        Me.TextBoxScanMaxChanTime.Location = New System.Drawing.Point(184, 101)
        Me.TextBoxScanMaxChanTime.MaxLength = 0
        Me.TextBoxScanMaxChanTime.Name = "TextBoxScanMaxChanTime"
        Me.TextBoxScanMaxChanTime.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxScanMaxChanTime.TabIndex = 9
        Me.TextBoxScanMaxChanTime.Text = "150"
        Me.TextBoxScanMaxChanTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanMinChanTime
        '
        Me.LabelScanMinChanTime.Location = New System.Drawing.Point(104, 85)
        Me.LabelScanMinChanTime.Name = "LabelScanMinChanTime"
        Me.LabelScanMinChanTime.Size = New System.Drawing.Size(56, 16)
        Me.LabelScanMinChanTime.TabIndex = 8
        Me.LabelScanMinChanTime.Text = "Min Time:"
        '
        'TextBoxScanMinChanTime
        '
        Me.TextBoxScanMinChanTime.Location = New System.Drawing.Point(104, 101)
        Me.TextBoxScanMinChanTime.MaxLength = 0
        Me.TextBoxScanMinChanTime.Name = "TextBoxScanMinChanTime"
        Me.TextBoxScanMinChanTime.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxScanMinChanTime.TabIndex = 7
        Me.TextBoxScanMinChanTime.Text = "0"
        Me.TextBoxScanMinChanTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanProbeDelay
        '
        Me.LabelScanProbeDelay.Location = New System.Drawing.Point(16, 85)
        Me.LabelScanProbeDelay.Name = "LabelScanProbeDelay"
        Me.LabelScanProbeDelay.Size = New System.Drawing.Size(72, 16)
        Me.LabelScanProbeDelay.TabIndex = 6
        Me.LabelScanProbeDelay.Text = "Probe Delay:"
        '
        'TextBoxScanProbeDelay
        '
        Me.TextBoxScanProbeDelay.Location = New System.Drawing.Point(24, 101)
        Me.TextBoxScanProbeDelay.MaxLength = 0
        Me.TextBoxScanProbeDelay.Name = "TextBoxScanProbeDelay"
        Me.TextBoxScanProbeDelay.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxScanProbeDelay.TabIndex = 5
        Me.TextBoxScanProbeDelay.Text = "0"
        Me.TextBoxScanProbeDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelScanMacAddress
        '
        Me.LabelScanMacAddress.Location = New System.Drawing.Point(8, 16)
        Me.LabelScanMacAddress.Name = "LabelScanMacAddress"
        Me.LabelScanMacAddress.Size = New System.Drawing.Size(196, 16)
        Me.LabelScanMacAddress.TabIndex = 4
        Me.LabelScanMacAddress.Text = "MAC Addr or SSID (Hex):"
        '
        'GroupBoxRXCalibration
        '
        Me.GroupBoxRXCalibration.Controls.Add(Me.LabelRXCalibrationNumSamples)
        Me.GroupBoxRXCalibration.Controls.Add(Me.TextBoxRXCalibrationNumSamples)
        Me.GroupBoxRXCalibration.Controls.Add(Me.LabelRXCalibrationChannel)
        Me.GroupBoxRXCalibration.Controls.Add(Me.TextBoxRXCalibrationChannel)
        Me.GroupBoxRXCalibration.Controls.Add(Me.LabelRXCalibrationInterval)
        Me.GroupBoxRXCalibration.Controls.Add(Me.TextBoxRXCalibrationInterval)
        Me.GroupBoxRXCalibration.Controls.Add(Me.LabelRXCalibrationExpectedRSSI)
        Me.GroupBoxRXCalibration.Controls.Add(Me.TextBoxRXCalibrationExpectedRSSI)
        Me.GroupBoxRXCalibration.Controls.Add(Me.ButtonRXCalibration)
        Me.GroupBoxRXCalibration.Location = New System.Drawing.Point(842, 385)
        Me.GroupBoxRXCalibration.Name = "GroupBoxRXCalibration"
        Me.GroupBoxRXCalibration.Size = New System.Drawing.Size(138, 216)
        Me.GroupBoxRXCalibration.TabIndex = 215
        Me.GroupBoxRXCalibration.TabStop = False
        Me.GroupBoxRXCalibration.Text = "RX Calibration"
        '
        'LabelRXCalibrationNumSamples
        '
        Me.LabelRXCalibrationNumSamples.Location = New System.Drawing.Point(8, 136)
        Me.LabelRXCalibrationNumSamples.Name = "LabelRXCalibrationNumSamples"
        Me.LabelRXCalibrationNumSamples.Size = New System.Drawing.Size(128, 16)
        Me.LabelRXCalibrationNumSamples.TabIndex = 9
        Me.LabelRXCalibrationNumSamples.Text = "# Samples (Dec):"
        '
        'TextBoxRXCalibrationNumSamples
        '
        Me.TextBoxRXCalibrationNumSamples.Location = New System.Drawing.Point(11, 152)
        Me.TextBoxRXCalibrationNumSamples.MaxLength = 0
        Me.TextBoxRXCalibrationNumSamples.Name = "TextBoxRXCalibrationNumSamples"
        Me.TextBoxRXCalibrationNumSamples.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRXCalibrationNumSamples.TabIndex = 8
        Me.TextBoxRXCalibrationNumSamples.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRXCalibrationChannel
        '
        Me.LabelRXCalibrationChannel.Location = New System.Drawing.Point(9, 93)
        Me.LabelRXCalibrationChannel.Name = "LabelRXCalibrationChannel"
        Me.LabelRXCalibrationChannel.Size = New System.Drawing.Size(105, 16)
        Me.LabelRXCalibrationChannel.TabIndex = 7
        Me.LabelRXCalibrationChannel.Text = "Channel (Dec):"
        '
        'TextBoxRXCalibrationChannel
        '
        Me.TextBoxRXCalibrationChannel.Location = New System.Drawing.Point(9, 112)
        Me.TextBoxRXCalibrationChannel.MaxLength = 0
        Me.TextBoxRXCalibrationChannel.Name = "TextBoxRXCalibrationChannel"
        Me.TextBoxRXCalibrationChannel.Size = New System.Drawing.Size(112, 20)
        Me.TextBoxRXCalibrationChannel.TabIndex = 6
        Me.TextBoxRXCalibrationChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRXCalibrationInterval
        '
        Me.LabelRXCalibrationInterval.Location = New System.Drawing.Point(9, 56)
        Me.LabelRXCalibrationInterval.Name = "LabelRXCalibrationInterval"
        Me.LabelRXCalibrationInterval.Size = New System.Drawing.Size(112, 16)
        Me.LabelRXCalibrationInterval.TabIndex = 5
        Me.LabelRXCalibrationInterval.Text = "Interval (uSec):"
        '
        'TextBoxRXCalibrationInterval
        '
        Me.TextBoxRXCalibrationInterval.Location = New System.Drawing.Point(9, 73)
        Me.TextBoxRXCalibrationInterval.MaxLength = 0
        Me.TextBoxRXCalibrationInterval.Name = "TextBoxRXCalibrationInterval"
        Me.TextBoxRXCalibrationInterval.Size = New System.Drawing.Size(112, 20)
        Me.TextBoxRXCalibrationInterval.TabIndex = 4
        Me.TextBoxRXCalibrationInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRXCalibrationExpectedRSSI
        '
        Me.LabelRXCalibrationExpectedRSSI.Location = New System.Drawing.Point(6, 16)
        Me.LabelRXCalibrationExpectedRSSI.Name = "LabelRXCalibrationExpectedRSSI"
        Me.LabelRXCalibrationExpectedRSSI.Size = New System.Drawing.Size(115, 16)
        Me.LabelRXCalibrationExpectedRSSI.TabIndex = 3
        Me.LabelRXCalibrationExpectedRSSI.Text = "Expected RSSI (Dec):"
        '
        'TextBoxRXCalibrationExpectedRSSI
        '
        Me.TextBoxRXCalibrationExpectedRSSI.Location = New System.Drawing.Point(9, 32)
        Me.TextBoxRXCalibrationExpectedRSSI.MaxLength = 0
        Me.TextBoxRXCalibrationExpectedRSSI.Name = "TextBoxRXCalibrationExpectedRSSI"
        Me.TextBoxRXCalibrationExpectedRSSI.Size = New System.Drawing.Size(112, 20)
        Me.TextBoxRXCalibrationExpectedRSSI.TabIndex = 1
        Me.TextBoxRXCalibrationExpectedRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRXCalibration
        '
        Me.ButtonRXCalibration.Location = New System.Drawing.Point(24, 184)
        Me.ButtonRXCalibration.Name = "ButtonRXCalibration"
        Me.ButtonRXCalibration.Size = New System.Drawing.Size(88, 19)
        Me.ButtonRXCalibration.TabIndex = 0
        Me.ButtonRXCalibration.Text = "Execute"
        '
        'ComboBoxSetAttributesBand
        '
        Me.ComboBoxSetAttributesBand.Items.AddRange(New Object() {"00 - 2.4 GHz", "01 - 5 GHz"})
        Me.ComboBoxSetAttributesBand.Location = New System.Drawing.Point(8, 181)
        Me.ComboBoxSetAttributesBand.Name = "ComboBoxSetAttributesBand"
        Me.ComboBoxSetAttributesBand.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxSetAttributesBand.TabIndex = 16
        Me.ComboBoxSetAttributesBand.Text = "Select Band"
        '
        'LabelGetAttrPreamble
        '
        Me.LabelGetAttrPreamble.Location = New System.Drawing.Point(16, 80)
        Me.LabelGetAttrPreamble.Name = "LabelGetAttrPreamble"
        Me.LabelGetAttrPreamble.Size = New System.Drawing.Size(128, 16)
        Me.LabelGetAttrPreamble.TabIndex = 10
        Me.LabelGetAttrPreamble.Text = "Unknown"
        '
        'LabelGetAttrBand
        '
        Me.LabelGetAttrBand.Location = New System.Drawing.Point(16, 96)
        Me.LabelGetAttrBand.Name = "LabelGetAttrBand"
        Me.LabelGetAttrBand.Size = New System.Drawing.Size(128, 16)
        Me.LabelGetAttrBand.TabIndex = 11
        Me.LabelGetAttrBand.Text = "Unknown"
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(992, 613)
        Me.Controls.Add(Me.GroupBoxRXCalibration)
        Me.Controls.Add(Me.GroupBoxScan)
        Me.Controls.Add(Me.GroupBoxRawData)
        Me.Controls.Add(Me.GroupBoxSetAttributes)
        Me.Controls.Add(Me.GroupBoxGetAttributes)
        Me.Controls.Add(Me.GroupBoxGain)
        Me.Controls.Add(Me.GroupBoxTXCalibration)
        Me.Controls.Add(Me.GroupBoxStartRadioTune)
        Me.Controls.Add(Me.GroupBoxSaveCalNVS)
        Me.Controls.Add(Me.GroupBoxChipRegister)
        Me.Controls.Add(Me.GroupBoxELPMode)
        Me.Controls.Add(Me.GroupBoxPowerLevel)
        Me.Controls.Add(Me.GroupBoxNumbrFrames)
        Me.Controls.Add(Me.GroupBoxPowerDown)
        Me.Controls.Add(Me.GroupBoxGetRSSI)
        Me.Controls.Add(Me.GroupBoxStartRSSI)
        Me.Controls.Add(Me.GroupBoxGetPacketCounter)
        Me.Controls.Add(Me.GroupBoxStartPacketCounter)
        Me.Controls.Add(Me.GroupBoxMACAddress)
        Me.Controls.Add(Me.GroupBoxResetIC)
        Me.Controls.Add(Me.GroupBoxFWDL)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 640)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(1000, 640)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WLAN Tester"
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFWDL.ResumeLayout(False)
        Me.GroupBoxFWDL.PerformLayout()
        Me.GroupBoxResetIC.ResumeLayout(False)
        Me.GroupBoxMACAddress.ResumeLayout(False)
        Me.GroupBoxMACAddress.PerformLayout()
        Me.GroupBoxStartPacketCounter.ResumeLayout(False)
        Me.GroupBoxStartPacketCounter.PerformLayout()
        Me.GroupBoxGetPacketCounter.ResumeLayout(False)
        Me.GroupBoxGetPacketCounter.PerformLayout()
        Me.GroupBoxStartRSSI.ResumeLayout(False)
        Me.GroupBoxStartRSSI.PerformLayout()
        Me.GroupBoxGetRSSI.ResumeLayout(False)
        Me.GroupBoxGetRSSI.PerformLayout()
        Me.GroupBoxPowerDown.ResumeLayout(False)
        Me.GroupBoxNumbrFrames.ResumeLayout(False)
        Me.GroupBoxNumbrFrames.PerformLayout()
        Me.GroupBoxPowerLevel.ResumeLayout(False)
        Me.GroupBoxELPMode.ResumeLayout(False)
        Me.GroupBoxChipRegister.ResumeLayout(False)
        Me.GroupBoxChipRegister.PerformLayout()
        Me.GroupBoxSaveCalNVS.ResumeLayout(False)
        Me.GroupBoxStartRadioTune.ResumeLayout(False)
        Me.GroupBoxStartRadioTune.PerformLayout()
        Me.GroupBoxTXCalibration.ResumeLayout(False)
        Me.GroupBoxGain.ResumeLayout(False)
        Me.GroupBoxGain.PerformLayout()
        Me.GroupBoxGetAttributes.ResumeLayout(False)
        Me.GroupBoxSetAttributes.ResumeLayout(False)
        Me.GroupBoxSetAttributes.PerformLayout()
        Me.GroupBoxRawData.ResumeLayout(False)
        Me.GroupBoxRawData.PerformLayout()
        Me.GroupBoxScan.ResumeLayout(False)
        Me.GroupBoxScan.PerformLayout()
        Me.GroupBoxRXCalibration.ResumeLayout(False)
        Me.GroupBoxRXCalibration.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
