Partial Class Form3G_2
	Inherits System.Windows.Forms.Form
    Public WithEvents txtGpioPinMask As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPinValues As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPortData As System.Windows.Forms.TextBox
    Public WithEvents cmdGpioExecute As System.Windows.Forms.Button
    Public WithEvents lblGPIOIOSelection As System.Windows.Forms.Label
    Public WithEvents lblGpioPort As System.Windows.Forms.Label
    Public WithEvents lblGpioPinMask As System.Windows.Forms.Label
    Public WithEvents lblGpioPinValues As System.Windows.Forms.Label
    Public WithEvents lblGpioPortData As System.Windows.Forms.Label
    Public WithEvents lblGpioNote As System.Windows.Forms.Label
    Public WithEvents frmGpioTest As System.Windows.Forms.GroupBox
    Public WithEvents txtRQ As System.Windows.Forms.TextBox
    Public WithEvents cmdRQ As System.Windows.Forms.Button
    Public WithEvents ComboRQ As System.Windows.Forms.ComboBox
    Public WithEvents lblRQ As System.Windows.Forms.Label
    Public WithEvents frmRQ As System.Windows.Forms.GroupBox
    Public WithEvents frmSBSDY_LCK As System.Windows.Forms.GroupBox
    Public WithEvents txtSBSDYStatus As System.Windows.Forms.TextBox
    Public WithEvents cmdSBSDY_LCK As System.Windows.Forms.Button
    Public WithEvents ComboSBSDY_LCK As System.Windows.Forms.ComboBox
    Public WithEvents txtSBSDYData As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblSBSDY_LCK As System.Windows.Forms.Label
    Public WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
    Public WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
    Public WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
    Public WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
    Public WithEvents frmINVM As System.Windows.Forms.GroupBox
    Public WithEvents cmdINVM As System.Windows.Forms.Button
    Public WithEvents ComboINVM As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxFSACUNICODE As System.Windows.Forms.CheckBox
    Public WithEvents GroupBoxTST_MSD As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_MSDDevice As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxTST_MSDData As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_MSD As System.Windows.Forms.Button
    Public WithEvents ComboBoxTST_MSDParameter As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxRDWR_I2C As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRDWR_I2CReadLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CReadLength As System.Windows.Forms.Label
    Public WithEvents RadioButtonRDWR_I2CWriteRead As System.Windows.Forms.RadioButton
    Public WithEvents ComboBoxRDWR_I2CBus As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonRDWR_I2CRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_I2CWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_I2CSlaveAddress As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_I2C As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_I2CData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRDWR_I2CLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CSlaveAddress As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CData As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CLength As System.Windows.Forms.Label
    Public WithEvents LabelTST_MSDData As System.Windows.Forms.Label

    Public WithEvents ComboFSAC As System.Windows.Forms.ComboBox
    Public WithEvents comboGpioPort As System.Windows.Forms.ComboBox
    Public WithEvents txtFSACIn As System.Windows.Forms.TextBox
    Public WithEvents txtFSACOut As System.Windows.Forms.TextBox
    Public WithEvents cmdFSACExecute As System.Windows.Forms.Button
    Public WithEvents cmdMemacsExecute As System.Windows.Forms.Button
    Public WithEvents cmdSPIExecute As System.Windows.Forms.Button
    Public WithEvents optGpioConfigure As System.Windows.Forms.RadioButton
    Public WithEvents optGpioRead As System.Windows.Forms.RadioButton
    Public WithEvents optGpioWrite As System.Windows.Forms.RadioButton
    Public WithEvents cmdDSPSPIExecute As System.Windows.Forms.Button
    Public WithEvents cmdDSP_SPI_TRIG_CONFIG As System.Windows.Forms.Button
    Public WithEvents txtDSPSPIPointer As System.Windows.Forms.TextBox
    Public WithEvents txtDSPSPITrigID As System.Windows.Forms.TextBox
    Public WithEvents txtDSPSPITrigIDMode As System.Windows.Forms.TextBox
    Public WithEvents optDSPSPIChipBB2 As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIRainbow As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIMQSPI1 As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIMQSPI2 As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPISPI1 As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPISPI2 As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIPriorityHigh As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIPriorityLow As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIRead As System.Windows.Forms.RadioButton
    Public WithEvents optDSPSPIWrite As System.Windows.Forms.RadioButton

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PanelELEM0 As New System.Windows.Forms.Panel
        Dim PanelMemacs1 As New System.Windows.Forms.Panel
        Dim PanelMEMACS2 As New System.Windows.Forms.Panel
        Dim PanelCHIP3 As New System.Windows.Forms.Panel
        Dim PanelTMQ4 As New System.Windows.Forms.Panel
        Dim PanelTSPI5 As New System.Windows.Forms.Panel
        Dim PanelTPRI6 As New System.Windows.Forms.Panel
        Dim PanelTRW7 As New System.Windows.Forms.Panel
        Me.txtDataLength = New System.Windows.Forms.TextBox
        Me.cmdRdelemExecute = New System.Windows.Forms.Button
        Me.cmdStelemExecute = New System.Windows.Forms.Button
        Me.txtELEMStatus = New System.Windows.Forms.TextBox
        Me.txtElemData = New System.Windows.Forms.TextBox
        Me.txtElemLength = New System.Windows.Forms.TextBox
        Me.txtElemRecordOffset = New System.Windows.Forms.TextBox
        Me.txtElemRecordNumber = New System.Windows.Forms.TextBox
        Me.txtElemElementID = New System.Windows.Forms.TextBox
        Me.optELEMHex = New System.Windows.Forms.RadioButton
        Me.optELEMDec = New System.Windows.Forms.RadioButton
        Me.txtMemacsData = New System.Windows.Forms.TextBox
        Me.txtMemacsNumberDataBytes = New System.Windows.Forms.TextBox
        Me.comboMemacsDevice = New System.Windows.Forms.ComboBox
        Me.txtMemacsAddress = New System.Windows.Forms.TextBox
        Me.optMemacsRead = New System.Windows.Forms.RadioButton
        Me.optMemacsWrite = New System.Windows.Forms.RadioButton
        Me.optMEMACSBinary = New System.Windows.Forms.RadioButton
        Me.optMEMACSHex = New System.Windows.Forms.RadioButton
        Me.txtMEMACSHexData = New System.Windows.Forms.TextBox
        Me.lblMemacsData = New System.Windows.Forms.Label
        Me.lblMemacsNumberBytes = New System.Windows.Forms.Label
        Me.lblMemacsDevice = New System.Windows.Forms.Label
        Me.lblMemacsAddress = New System.Windows.Forms.Label
        Me.lblMEMACSHexData = New System.Windows.Forms.Label
        Me.optWrite = New System.Windows.Forms.RadioButton
        Me.optRead = New System.Windows.Forms.RadioButton
        Me.frmRW = New System.Windows.Forms.GroupBox
        Me.optMQSPI2 = New System.Windows.Forms.RadioButton
        Me.optMQSPI1 = New System.Windows.Forms.RadioButton
        Me.frmDSPSPIMQSPI = New System.Windows.Forms.GroupBox
        Me.txtDSPSPIDataFromRadio = New System.Windows.Forms.TextBox
        Me.txtDSPSPIDataToRadio = New System.Windows.Forms.TextBox
        Me.ComboDSPSPIDevice = New System.Windows.Forms.ComboBox
        Me.lblDSPSPIDataToRadio = New System.Windows.Forms.Label
        Me.lblDSPSPIDevice = New System.Windows.Forms.Label
        Me.lblDSPSPIDataFromRadio = New System.Windows.Forms.Label
        Me.ComboSPIDevice = New System.Windows.Forms.ComboBox
        Me.txtSPIDataToRadio = New System.Windows.Forms.TextBox
        Me.txtSPIDataFromRadio = New System.Windows.Forms.TextBox
        Me.txtGPIOIOSelection = New System.Windows.Forms.TextBox
        Me.txtGpioPinMask = New System.Windows.Forms.TextBox
        Me.txtGpioPinValues = New System.Windows.Forms.TextBox
        Me.txtGpioPortData = New System.Windows.Forms.TextBox
        Me.cmdGpioExecute = New System.Windows.Forms.Button
        Me.lblGPIOIOSelection = New System.Windows.Forms.Label
        Me.lblGpioPort = New System.Windows.Forms.Label
        Me.lblGpioPinMask = New System.Windows.Forms.Label
        Me.lblGpioPinValues = New System.Windows.Forms.Label
        Me.lblGpioPortData = New System.Windows.Forms.Label
        Me.lblGpioNote = New System.Windows.Forms.Label
        Me.frmGpioTest = New System.Windows.Forms.GroupBox
        Me.txtRQ = New System.Windows.Forms.TextBox
        Me.cmdRQ = New System.Windows.Forms.Button
        Me.ComboRQ = New System.Windows.Forms.ComboBox
        Me.lblRQ = New System.Windows.Forms.Label
        Me.frmRQ = New System.Windows.Forms.GroupBox
        Me.frmSBSDY_LCK = New System.Windows.Forms.GroupBox
        Me.txtSBSDYStatus = New System.Windows.Forms.TextBox
        Me.cmdSBSDY_LCK = New System.Windows.Forms.Button
        Me.ComboSBSDY_LCK = New System.Windows.Forms.ComboBox
        Me.txtSBSDYData = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblSBSDY_LCK = New System.Windows.Forms.Label
        Me.frmFactoryByte = New System.Windows.Forms.GroupBox
        Me.cmdFactoryByteSetOut = New System.Windows.Forms.Button
        Me.cmdFactoryByteSetIn = New System.Windows.Forms.Button
        Me.cmdFactoryByteGet = New System.Windows.Forms.Button
        Me.frmINVM = New System.Windows.Forms.GroupBox
        Me.cmdINVM = New System.Windows.Forms.Button
        Me.ComboINVM = New System.Windows.Forms.ComboBox
        Me.CheckBoxFSACUNICODE = New System.Windows.Forms.CheckBox
        Me.GroupBoxTST_MSD = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_MSDDevice = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_MSDData = New System.Windows.Forms.TextBox
        Me.ButtonTST_MSD = New System.Windows.Forms.Button
        Me.ComboBoxTST_MSDParameter = New System.Windows.Forms.ComboBox
        Me.GroupBoxRDWR_I2C = New System.Windows.Forms.GroupBox
        Me.TextBoxRDWR_I2CReadLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CReadLength = New System.Windows.Forms.Label
        Me.RadioButtonRDWR_I2CWriteRead = New System.Windows.Forms.RadioButton
        Me.ComboBoxRDWR_I2CBus = New System.Windows.Forms.ComboBox
        Me.RadioButtonRDWR_I2CRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_I2CWrite = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_I2CSlaveAddress = New System.Windows.Forms.TextBox
        Me.ButtonRDWR_I2C = New System.Windows.Forms.Button
        Me.TextBoxRDWR_I2CData = New System.Windows.Forms.TextBox
        Me.TextBoxRDWR_I2CLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CSlaveAddress = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CData = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CLength = New System.Windows.Forms.Label
        Me.LabelTST_MSDData = New System.Windows.Forms.Label
        Me.ComboFSAC = New System.Windows.Forms.ComboBox
        Me.comboGpioPort = New System.Windows.Forms.ComboBox
        Me.txtFSACIn = New System.Windows.Forms.TextBox
        Me.txtFSACOut = New System.Windows.Forms.TextBox
        Me.cmdFSACExecute = New System.Windows.Forms.Button
        Me.cmdMemacsExecute = New System.Windows.Forms.Button
        Me.cmdSPIExecute = New System.Windows.Forms.Button
        Me.optGpioConfigure = New System.Windows.Forms.RadioButton
        Me.optGpioRead = New System.Windows.Forms.RadioButton
        Me.optGpioWrite = New System.Windows.Forms.RadioButton
        Me.cmdDSPSPIExecute = New System.Windows.Forms.Button
        Me.cmdDSP_SPI_TRIG_CONFIG = New System.Windows.Forms.Button
        Me.txtDSPSPIPointer = New System.Windows.Forms.TextBox
        Me.txtDSPSPITrigID = New System.Windows.Forms.TextBox
        Me.txtDSPSPITrigIDMode = New System.Windows.Forms.TextBox
        Me.optDSPSPIChipBB2 = New System.Windows.Forms.RadioButton
        Me.optDSPSPIRainbow = New System.Windows.Forms.RadioButton
        Me.optDSPSPIMQSPI1 = New System.Windows.Forms.RadioButton
        Me.optDSPSPIMQSPI2 = New System.Windows.Forms.RadioButton
        Me.optDSPSPISPI1 = New System.Windows.Forms.RadioButton
        Me.optDSPSPISPI2 = New System.Windows.Forms.RadioButton
        Me.optDSPSPIPriorityHigh = New System.Windows.Forms.RadioButton
        Me.optDSPSPIPriorityLow = New System.Windows.Forms.RadioButton
        Me.optDSPSPIRead = New System.Windows.Forms.RadioButton
        Me.optDSPSPIWrite = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        'txtDataLength
        Me.txtDataLength.Location = New System.Drawing.Point(622, 14)
        Me.txtDataLength.Name = "txtDataLength"
        Me.txtDataLength.Size = New System.Drawing.Size(100, 20)
        'cmdRdelemExecute
        Me.cmdRdelemExecute.Location = New System.Drawing.Point(728, 14)
        Me.cmdRdelemExecute.Name = "cmdRdelemExecute"
        Me.cmdRdelemExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdRdelemExecute.Text = "RDELEM"
        'cmdStelemExecute
        Me.cmdStelemExecute.Location = New System.Drawing.Point(622, 41)
        Me.cmdStelemExecute.Name = "cmdStelemExecute"
        Me.cmdStelemExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdStelemExecute.Text = "STELEM"
        'txtELEMStatus
        Me.txtELEMStatus.Location = New System.Drawing.Point(728, 41)
        Me.txtELEMStatus.Name = "txtELEMStatus"
        Me.txtELEMStatus.Size = New System.Drawing.Size(100, 20)
        'txtElemData
        Me.txtElemData.Location = New System.Drawing.Point(622, 68)
        Me.txtElemData.Name = "txtElemData"
        Me.txtElemData.Size = New System.Drawing.Size(100, 20)
        'txtElemLength
        Me.txtElemLength.Location = New System.Drawing.Point(728, 68)
        Me.txtElemLength.Name = "txtElemLength"
        Me.txtElemLength.Size = New System.Drawing.Size(100, 20)
        Me.txtElemLength.Text = "0000"
        'txtElemRecordOffset
        Me.txtElemRecordOffset.Location = New System.Drawing.Point(622, 92)
        Me.txtElemRecordOffset.Name = "txtElemRecordOffset"
        Me.txtElemRecordOffset.Size = New System.Drawing.Size(100, 20)
        Me.txtElemRecordOffset.Text = "0000"
        'txtElemRecordNumber
        Me.txtElemRecordNumber.Location = New System.Drawing.Point(728, 92)
        Me.txtElemRecordNumber.Name = "txtElemRecordNumber"
        Me.txtElemRecordNumber.Size = New System.Drawing.Size(100, 20)
        Me.txtElemRecordNumber.Text = "0000"
        'txtElemElementID
        Me.txtElemElementID.Location = New System.Drawing.Point(622, 116)
        Me.txtElemElementID.Name = "txtElemElementID"
        Me.txtElemElementID.Size = New System.Drawing.Size(100, 20)
        Me.txtElemElementID.Text = "0000"
        'optELEMHex
        Me.optELEMHex.Location = New System.Drawing.Point(618, 0)
        Me.optELEMHex.Name = "optELEMHex"
        Me.optELEMHex.Size = New System.Drawing.Size(130, 17)
        Me.optELEMHex.Checked = True
        Me.optELEMHex.Text = "Hex Entries"
        'optELEMDec
        Me.optELEMDec.Location = New System.Drawing.Point(754, 0)
        Me.optELEMDec.Name = "optELEMDec"
        Me.optELEMDec.Size = New System.Drawing.Size(130, 17)
        Me.optELEMDec.Text = "Dec Entries"
        'txtMemacsData
        Me.txtMemacsData.Location = New System.Drawing.Point(728, 116)
        Me.txtMemacsData.Name = "txtMemacsData"
        Me.txtMemacsData.Size = New System.Drawing.Size(100, 20)
        'txtMemacsNumberDataBytes
        Me.txtMemacsNumberDataBytes.Location = New System.Drawing.Point(622, 140)
        Me.txtMemacsNumberDataBytes.Name = "txtMemacsNumberDataBytes"
        Me.txtMemacsNumberDataBytes.Size = New System.Drawing.Size(100, 20)
        Me.txtMemacsNumberDataBytes.Text = "1"
        'comboMemacsDevice
        Me.comboMemacsDevice.Location = New System.Drawing.Point(728, 140)
        Me.comboMemacsDevice.Name = "comboMemacsDevice"
        Me.comboMemacsDevice.Size = New System.Drawing.Size(120, 21)
        Me.comboMemacsDevice.Items.AddRange(New Object() {"999 - (Manual Entry)", "000 - MCU", "001 - DSP X", "010 - DSP Y"})
        'txtMemacsAddress
        Me.txtMemacsAddress.Location = New System.Drawing.Point(622, 165)
        Me.txtMemacsAddress.Name = "txtMemacsAddress"
        Me.txtMemacsAddress.Size = New System.Drawing.Size(100, 20)
        Me.txtMemacsAddress.Text = "00000000"
        'optMemacsRead
        Me.optMemacsRead.Location = New System.Drawing.Point(618, 0)
        Me.optMemacsRead.Name = "optMemacsRead"
        Me.optMemacsRead.Size = New System.Drawing.Size(130, 17)
        Me.optMemacsRead.Checked = True
        Me.optMemacsRead.Text = "Read"
        'optMemacsWrite
        Me.optMemacsWrite.Location = New System.Drawing.Point(754, 0)
        Me.optMemacsWrite.Name = "optMemacsWrite"
        Me.optMemacsWrite.Size = New System.Drawing.Size(130, 17)
        Me.optMemacsWrite.Text = "Write"
        'optMEMACSBinary
        Me.optMEMACSBinary.Location = New System.Drawing.Point(618, 0)
        Me.optMEMACSBinary.Name = "optMEMACSBinary"
        Me.optMEMACSBinary.Size = New System.Drawing.Size(130, 17)
        Me.optMEMACSBinary.Text = "Binary"
        'optMEMACSHex
        Me.optMEMACSHex.Location = New System.Drawing.Point(754, 0)
        Me.optMEMACSHex.Name = "optMEMACSHex"
        Me.optMEMACSHex.Size = New System.Drawing.Size(130, 17)
        Me.optMEMACSHex.Checked = True
        Me.optMEMACSHex.Text = "Hex"
        'txtMEMACSHexData
        Me.txtMEMACSHexData.Location = New System.Drawing.Point(728, 165)
        Me.txtMEMACSHexData.Name = "txtMEMACSHexData"
        Me.txtMEMACSHexData.Size = New System.Drawing.Size(100, 20)
        'lblMemacsData
        Me.lblMemacsData.Location = New System.Drawing.Point(622, 189)
        Me.lblMemacsData.Name = "lblMemacsData"
        Me.lblMemacsData.Size = New System.Drawing.Size(110, 16)
        Me.lblMemacsData.Text = "Data: "
        'lblMemacsNumberBytes
        Me.lblMemacsNumberBytes.Location = New System.Drawing.Point(738, 189)
        Me.lblMemacsNumberBytes.Name = "lblMemacsNumberBytes"
        Me.lblMemacsNumberBytes.Size = New System.Drawing.Size(110, 16)
        Me.lblMemacsNumberBytes.Text = "Number of Data Bytes:"
        'lblMemacsDevice
        Me.lblMemacsDevice.Location = New System.Drawing.Point(622, 209)
        Me.lblMemacsDevice.Name = "lblMemacsDevice"
        Me.lblMemacsDevice.Size = New System.Drawing.Size(110, 16)
        Me.lblMemacsDevice.Text = "Device:  "
        'lblMemacsAddress
        Me.lblMemacsAddress.Location = New System.Drawing.Point(738, 209)
        Me.lblMemacsAddress.Name = "lblMemacsAddress"
        Me.lblMemacsAddress.Size = New System.Drawing.Size(110, 16)
        Me.lblMemacsAddress.Text = "Address: "
        'lblMEMACSHexData
        Me.lblMEMACSHexData.Location = New System.Drawing.Point(622, 229)
        Me.lblMEMACSHexData.Name = "lblMEMACSHexData"
        Me.lblMEMACSHexData.Size = New System.Drawing.Size(110, 16)
        Me.lblMEMACSHexData.Text = "Hex Data: "
        'optWrite
        Me.optWrite.Location = New System.Drawing.Point(6, 16)
        Me.optWrite.Name = "optWrite"
        Me.optWrite.Size = New System.Drawing.Size(130, 17)
        Me.optWrite.Text = "Write"
        'optRead
        Me.optRead.Location = New System.Drawing.Point(142, 16)
        Me.optRead.Name = "optRead"
        Me.optRead.Size = New System.Drawing.Size(130, 17)
        Me.optRead.Checked = True
        Me.optRead.Text = "Read"
        'frmRW
        Me.frmRW.Location = New System.Drawing.Point(4, 4)
        Me.frmRW.Name = "frmRW"
        Me.frmRW.Size = New System.Drawing.Size(300, 41)
        Me.frmRW.Text = "RW"
        'optMQSPI2
        Me.optMQSPI2.Location = New System.Drawing.Point(6, 16)
        Me.optMQSPI2.Name = "optMQSPI2"
        Me.optMQSPI2.Size = New System.Drawing.Size(130, 17)
        Me.optMQSPI2.Text = "MQSPI2"
        'optMQSPI1
        Me.optMQSPI1.Location = New System.Drawing.Point(142, 16)
        Me.optMQSPI1.Name = "optMQSPI1"
        Me.optMQSPI1.Size = New System.Drawing.Size(130, 17)
        Me.optMQSPI1.Text = "MQSPI1"
        'frmDSPSPIMQSPI
        Me.frmDSPSPIMQSPI.Location = New System.Drawing.Point(4, 49)
        Me.frmDSPSPIMQSPI.Name = "frmDSPSPIMQSPI"
        Me.frmDSPSPIMQSPI.Size = New System.Drawing.Size(300, 41)
        Me.frmDSPSPIMQSPI.Text = "DSPSPIMQSPI"
        'txtDSPSPIDataFromRadio
        Me.txtDSPSPIDataFromRadio.Location = New System.Drawing.Point(738, 229)
        Me.txtDSPSPIDataFromRadio.Name = "txtDSPSPIDataFromRadio"
        Me.txtDSPSPIDataFromRadio.Size = New System.Drawing.Size(100, 20)
        'txtDSPSPIDataToRadio
        Me.txtDSPSPIDataToRadio.Location = New System.Drawing.Point(622, 253)
        Me.txtDSPSPIDataToRadio.Name = "txtDSPSPIDataToRadio"
        Me.txtDSPSPIDataToRadio.Size = New System.Drawing.Size(100, 20)
        'ComboDSPSPIDevice
        Me.ComboDSPSPIDevice.Location = New System.Drawing.Point(728, 253)
        Me.ComboDSPSPIDevice.Name = "ComboDSPSPIDevice"
        Me.ComboDSPSPIDevice.Size = New System.Drawing.Size(120, 21)
        Me.ComboDSPSPIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "07 - SEAWEED", "08 - ALGAE", "09 - NEPTUNE", "0A - PCAP_AP", "0B - PCAP_BP", "0C - Harmony", "0D - FunLights", "0E - Polaris II", "10 - AUL", "11 - TransAAM"})
        'lblDSPSPIDataToRadio
        Me.lblDSPSPIDataToRadio.Location = New System.Drawing.Point(622, 278)
        Me.lblDSPSPIDataToRadio.Name = "lblDSPSPIDataToRadio"
        Me.lblDSPSPIDataToRadio.Size = New System.Drawing.Size(110, 16)
        Me.lblDSPSPIDataToRadio.Text = "DSPSPI Data To Radio"
        'lblDSPSPIDevice
        Me.lblDSPSPIDevice.Location = New System.Drawing.Point(738, 278)
        Me.lblDSPSPIDevice.Name = "lblDSPSPIDevice"
        Me.lblDSPSPIDevice.Size = New System.Drawing.Size(110, 16)
        Me.lblDSPSPIDevice.Text = "DSPSPI Device"
        'lblDSPSPIDataFromRadio
        Me.lblDSPSPIDataFromRadio.Location = New System.Drawing.Point(622, 298)
        Me.lblDSPSPIDataFromRadio.Name = "lblDSPSPIDataFromRadio"
        Me.lblDSPSPIDataFromRadio.Size = New System.Drawing.Size(110, 16)
        Me.lblDSPSPIDataFromRadio.Text = "DSPSPI Data From Radio"
        'ComboSPIDevice
        Me.ComboSPIDevice.Location = New System.Drawing.Point(738, 298)
        Me.ComboSPIDevice.Name = "ComboSPIDevice"
        Me.ComboSPIDevice.Size = New System.Drawing.Size(120, 21)
        Me.ComboSPIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "07 - SEAWEED", "08 - ALGAE", "09 - NEPTUNE", "0A - PCAP_AP", "0B - PCAP_BP", "0C - Harmony", "0D - FunLights", "0E - Polaris II", "10 - AUL", "11 - TransAAM"})
        'txtSPIDataToRadio
        Me.txtSPIDataToRadio.Location = New System.Drawing.Point(622, 323)
        Me.txtSPIDataToRadio.Name = "txtSPIDataToRadio"
        Me.txtSPIDataToRadio.Size = New System.Drawing.Size(100, 20)
        'txtSPIDataFromRadio
        Me.txtSPIDataFromRadio.Location = New System.Drawing.Point(728, 323)
        Me.txtSPIDataFromRadio.Name = "txtSPIDataFromRadio"
        Me.txtSPIDataFromRadio.Size = New System.Drawing.Size(100, 20)
        'txtGPIOIOSelection
        Me.txtGPIOIOSelection.Location = New System.Drawing.Point(622, 347)
        Me.txtGPIOIOSelection.Name = "txtGPIOIOSelection"
        Me.txtGPIOIOSelection.Size = New System.Drawing.Size(100, 20)
        'txtGpioPinMask
        Me.txtGpioPinMask.Location = New System.Drawing.Point(6, 16)
        Me.txtGpioPinMask.Name = "txtGpioPinMask"
        Me.txtGpioPinMask.Size = New System.Drawing.Size(100, 20)
        Me.txtGpioPinMask.Text = "0000000000000000"
        'txtGpioPinValues
        Me.txtGpioPinValues.Location = New System.Drawing.Point(112, 16)
        Me.txtGpioPinValues.Name = "txtGpioPinValues"
        Me.txtGpioPinValues.Size = New System.Drawing.Size(100, 20)
        Me.txtGpioPinValues.Text = "0000000000000000"
        'txtGpioPortData
        Me.txtGpioPortData.Location = New System.Drawing.Point(6, 40)
        Me.txtGpioPortData.Name = "txtGpioPortData"
        Me.txtGpioPortData.Size = New System.Drawing.Size(100, 20)
        'cmdGpioExecute
        Me.cmdGpioExecute.Location = New System.Drawing.Point(112, 40)
        Me.cmdGpioExecute.Name = "cmdGpioExecute"
        Me.cmdGpioExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdGpioExecute.Text = "Execute"
        'lblGPIOIOSelection
        Me.lblGPIOIOSelection.Location = New System.Drawing.Point(728, 347)
        Me.lblGPIOIOSelection.Name = "lblGPIOIOSelection"
        Me.lblGPIOIOSelection.Size = New System.Drawing.Size(110, 16)
        Me.lblGPIOIOSelection.Text = "GPIOIO Selection"
        'lblGpioPort
        Me.lblGpioPort.Location = New System.Drawing.Point(6, 67)
        Me.lblGpioPort.Name = "lblGpioPort"
        Me.lblGpioPort.Size = New System.Drawing.Size(110, 16)
        Me.lblGpioPort.Text = "Port: "
        'lblGpioPinMask
        Me.lblGpioPinMask.Location = New System.Drawing.Point(122, 67)
        Me.lblGpioPinMask.Name = "lblGpioPinMask"
        Me.lblGpioPinMask.Size = New System.Drawing.Size(110, 16)
        Me.lblGpioPinMask.Text = "Pin Mask: "
        'lblGpioPinValues
        Me.lblGpioPinValues.Location = New System.Drawing.Point(6, 87)
        Me.lblGpioPinValues.Name = "lblGpioPinValues"
        Me.lblGpioPinValues.Size = New System.Drawing.Size(110, 16)
        Me.lblGpioPinValues.Text = "Pin Values: "
        'lblGpioPortData
        Me.lblGpioPortData.Location = New System.Drawing.Point(122, 87)
        Me.lblGpioPortData.Name = "lblGpioPortData"
        Me.lblGpioPortData.Size = New System.Drawing.Size(110, 16)
        Me.lblGpioPortData.Text = "Port Data: "
        'lblGpioNote
        Me.lblGpioNote.Location = New System.Drawing.Point(622, 371)
        Me.lblGpioNote.Name = "lblGpioNote"
        Me.lblGpioNote.Size = New System.Drawing.Size(110, 16)
        Me.lblGpioNote.Text = "Gpio Note"
        'frmGpioTest
        Me.frmGpioTest.Location = New System.Drawing.Point(4, 94)
        Me.frmGpioTest.Name = "frmGpioTest"
        Me.frmGpioTest.Size = New System.Drawing.Size(300, 157)
        Me.frmGpioTest.Text = "GPIO_TEST"
        'txtRQ
        Me.txtRQ.Location = New System.Drawing.Point(6, 16)
        Me.txtRQ.Name = "txtRQ"
        Me.txtRQ.Size = New System.Drawing.Size(100, 20)
        'cmdRQ
        Me.cmdRQ.Location = New System.Drawing.Point(112, 16)
        Me.cmdRQ.Name = "cmdRQ"
        Me.cmdRQ.Size = New System.Drawing.Size(100, 23)
        Me.cmdRQ.Text = "Execute"
        'ComboRQ
        Me.ComboRQ.Location = New System.Drawing.Point(6, 43)
        Me.ComboRQ.Name = "ComboRQ"
        Me.ComboRQ.Size = New System.Drawing.Size(120, 21)
        Me.ComboRQ.Items.AddRange(New Object() {"00 - (Manual Entry)", "00 - Camp Status", "02 - Smart Battery Data", "03 - Request System Info", "0D - Alert Status", "0E - Hardware Band Capability", "0F - RQIQ", "10 - RQEP", "11 - RQPI", "12 - WCDMA Camp Status", "13 - WCDMA AFC DAC Cnt"})
        'lblRQ
        Me.lblRQ.Location = New System.Drawing.Point(132, 43)
        Me.lblRQ.Name = "lblRQ"
        Me.lblRQ.Size = New System.Drawing.Size(110, 16)
        Me.lblRQ.Text = "Data:"
        'frmRQ
        Me.frmRQ.Location = New System.Drawing.Point(4, 255)
        Me.frmRQ.Name = "frmRQ"
        Me.frmRQ.Size = New System.Drawing.Size(300, 72)
        Me.frmRQ.Text = "RQ"
        'frmSBSDY_LCK
        Me.frmSBSDY_LCK.Location = New System.Drawing.Point(4, 331)
        Me.frmSBSDY_LCK.Name = "frmSBSDY_LCK"
        Me.frmSBSDY_LCK.Size = New System.Drawing.Size(300, 92)
        Me.frmSBSDY_LCK.Text = "SBSDY_LCK"
        'txtSBSDYStatus
        Me.txtSBSDYStatus.Location = New System.Drawing.Point(6, 16)
        Me.txtSBSDYStatus.Name = "txtSBSDYStatus"
        Me.txtSBSDYStatus.Size = New System.Drawing.Size(100, 20)
        'cmdSBSDY_LCK
        Me.cmdSBSDY_LCK.Location = New System.Drawing.Point(112, 16)
        Me.cmdSBSDY_LCK.Name = "cmdSBSDY_LCK"
        Me.cmdSBSDY_LCK.Size = New System.Drawing.Size(100, 23)
        Me.cmdSBSDY_LCK.Text = "Execute"
        'ComboSBSDY_LCK
        Me.ComboSBSDY_LCK.Location = New System.Drawing.Point(6, 43)
        Me.ComboSBSDY_LCK.Name = "ComboSBSDY_LCK"
        Me.ComboSBSDY_LCK.Size = New System.Drawing.Size(120, 21)
        Me.ComboSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Check if Valid", "02 - Change Subsidiy Lock", "04 - Service Password"})
        'txtSBSDYData
        Me.txtSBSDYData.Location = New System.Drawing.Point(132, 43)
        Me.txtSBSDYData.Name = "txtSBSDYData"
        Me.txtSBSDYData.Size = New System.Drawing.Size(100, 20)
        'Label6
        Me.Label6.Location = New System.Drawing.Point(6, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 16)
        Me.Label6.Text = "Status:"
        'lblSBSDY_LCK
        Me.lblSBSDY_LCK.Location = New System.Drawing.Point(122, 68)
        Me.lblSBSDY_LCK.Name = "lblSBSDY_LCK"
        Me.lblSBSDY_LCK.Size = New System.Drawing.Size(110, 16)
        Me.lblSBSDY_LCK.Text = "Code (Dec)"
        'frmFactoryByte
        Me.frmFactoryByte.Location = New System.Drawing.Point(4, 427)
        Me.frmFactoryByte.Name = "frmFactoryByte"
        Me.frmFactoryByte.Size = New System.Drawing.Size(300, 74)
        Me.frmFactoryByte.Text = "Factory Byte"
        'cmdFactoryByteSetOut
        Me.cmdFactoryByteSetOut.Location = New System.Drawing.Point(6, 16)
        Me.cmdFactoryByteSetOut.Name = "cmdFactoryByteSetOut"
        Me.cmdFactoryByteSetOut.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteSetOut.Text = "Out"
        'cmdFactoryByteSetIn
        Me.cmdFactoryByteSetIn.Location = New System.Drawing.Point(112, 16)
        Me.cmdFactoryByteSetIn.Name = "cmdFactoryByteSetIn"
        Me.cmdFactoryByteSetIn.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteSetIn.Text = "In"
        'cmdFactoryByteGet
        Me.cmdFactoryByteGet.Location = New System.Drawing.Point(6, 43)
        Me.cmdFactoryByteGet.Name = "cmdFactoryByteGet"
        Me.cmdFactoryByteGet.Size = New System.Drawing.Size(100, 23)
        Me.cmdFactoryByteGet.Text = "Get"
        'frmINVM
        Me.frmINVM.Location = New System.Drawing.Point(310, 4)
        Me.frmINVM.Name = "frmINVM"
        Me.frmINVM.Size = New System.Drawing.Size(300, 47)
        Me.frmINVM.Text = "INVM"
        'cmdINVM
        Me.cmdINVM.Location = New System.Drawing.Point(6, 16)
        Me.cmdINVM.Name = "cmdINVM"
        Me.cmdINVM.Size = New System.Drawing.Size(100, 23)
        Me.cmdINVM.Text = "Execute"
        'ComboINVM
        Me.ComboINVM.Location = New System.Drawing.Point(112, 16)
        Me.ComboINVM.Name = "ComboINVM"
        Me.ComboINVM.Size = New System.Drawing.Size(120, 21)
        Me.ComboINVM.Items.AddRange(New Object() {"00 - Mstr Rst", "01 - Mstr Clr w/ LT (Old Mstr Clr)", "02 - Mstr Clr w/ LT & brew/kjava", "03 - Mstr Clr", "04 - Mstr Clr w/ brew/kjava", "05 - Mstr Clr w/ LT & brew/kjava & codes", "06 - Clr User Lock Code only", "07 - Clr Security Code only", "08 - Clr User Lock Code & Security Code"})
        'CheckBoxFSACUNICODE
        Me.CheckBoxFSACUNICODE.Location = New System.Drawing.Point(738, 371)
        Me.CheckBoxFSACUNICODE.Name = "CheckBoxFSACUNICODE"
        Me.CheckBoxFSACUNICODE.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxFSACUNICODE.Text = "Use UNICODE"
        'GroupBoxTST_MSD
        Me.GroupBoxTST_MSD.Location = New System.Drawing.Point(310, 55)
        Me.GroupBoxTST_MSD.Name = "GroupBoxTST_MSD"
        Me.GroupBoxTST_MSD.Size = New System.Drawing.Size(300, 92)
        Me.GroupBoxTST_MSD.Text = "TST_MSD"
        'ComboBoxTST_MSDDevice
        Me.ComboBoxTST_MSDDevice.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxTST_MSDDevice.Name = "ComboBoxTST_MSDDevice"
        Me.ComboBoxTST_MSDDevice.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_MSDDevice.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - External Device", "0001 - RAM", "0002 - Disk on Chip", "0003 - NAND"})
        'TextBoxTST_MSDData
        Me.TextBoxTST_MSDData.Location = New System.Drawing.Point(132, 16)
        Me.TextBoxTST_MSDData.Name = "TextBoxTST_MSDData"
        Me.TextBoxTST_MSDData.Size = New System.Drawing.Size(100, 20)
        'ButtonTST_MSD
        Me.ButtonTST_MSD.Location = New System.Drawing.Point(6, 41)
        Me.ButtonTST_MSD.Name = "ButtonTST_MSD"
        Me.ButtonTST_MSD.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTST_MSD.Text = "Execute"
        'ComboBoxTST_MSDParameter
        Me.ComboBoxTST_MSDParameter.Location = New System.Drawing.Point(112, 41)
        Me.ComboBoxTST_MSDParameter.Name = "ComboBoxTST_MSDParameter"
        Me.ComboBoxTST_MSDParameter.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_MSDParameter.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - Read conn MSD IDs", "0001 - Read MMC/TRF Reg", "0002 - Read MSD Data", "0003 - Detect MSD Status", "0004 - Read write protect Stat", "0100 - Write MSD Data"})
        'GroupBoxRDWR_I2C
        Me.GroupBoxRDWR_I2C.Location = New System.Drawing.Point(310, 151)
        Me.GroupBoxRDWR_I2C.Name = "GroupBoxRDWR_I2C"
        Me.GroupBoxRDWR_I2C.Size = New System.Drawing.Size(300, 181)
        Me.GroupBoxRDWR_I2C.Text = "RDWR_I2C"
        'TextBoxRDWR_I2CReadLength
        Me.TextBoxRDWR_I2CReadLength.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxRDWR_I2CReadLength.Name = "TextBoxRDWR_I2CReadLength"
        Me.TextBoxRDWR_I2CReadLength.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CReadLength.Text = "0"
        'LabelRDWR_I2CReadLength
        Me.LabelRDWR_I2CReadLength.Location = New System.Drawing.Point(112, 16)
        Me.LabelRDWR_I2CReadLength.Name = "LabelRDWR_I2CReadLength"
        Me.LabelRDWR_I2CReadLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CReadLength.Text = "Read Length (Dec)"
        'RadioButtonRDWR_I2CWriteRead
        Me.RadioButtonRDWR_I2CWriteRead.Location = New System.Drawing.Point(6, 40)
        Me.RadioButtonRDWR_I2CWriteRead.Name = "RadioButtonRDWR_I2CWriteRead"
        Me.RadioButtonRDWR_I2CWriteRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CWriteRead.Text = "Write then Read"
        'ComboBoxRDWR_I2CBus
        Me.ComboBoxRDWR_I2CBus.Location = New System.Drawing.Point(142, 40)
        Me.ComboBoxRDWR_I2CBus.Name = "ComboBoxRDWR_I2CBus"
        Me.ComboBoxRDWR_I2CBus.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRDWR_I2CBus.Items.AddRange(New Object() {"00 - MCU", "01 - GPU"})
        'RadioButtonRDWR_I2CRead
        Me.RadioButtonRDWR_I2CRead.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonRDWR_I2CRead.Name = "RadioButtonRDWR_I2CRead"
        Me.RadioButtonRDWR_I2CRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CRead.Checked = True
        Me.RadioButtonRDWR_I2CRead.Text = "Read"
        'RadioButtonRDWR_I2CWrite
        Me.RadioButtonRDWR_I2CWrite.Location = New System.Drawing.Point(142, 65)
        Me.RadioButtonRDWR_I2CWrite.Name = "RadioButtonRDWR_I2CWrite"
        Me.RadioButtonRDWR_I2CWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CWrite.Text = "Write"
        'TextBoxRDWR_I2CSlaveAddress
        Me.TextBoxRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(6, 86)
        Me.TextBoxRDWR_I2CSlaveAddress.Name = "TextBoxRDWR_I2CSlaveAddress"
        Me.TextBoxRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CSlaveAddress.Text = "0"
        'ButtonRDWR_I2C
        Me.ButtonRDWR_I2C.Location = New System.Drawing.Point(112, 86)
        Me.ButtonRDWR_I2C.Name = "ButtonRDWR_I2C"
        Me.ButtonRDWR_I2C.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_I2C.Text = "Execute"
        'TextBoxRDWR_I2CData
        Me.TextBoxRDWR_I2CData.Location = New System.Drawing.Point(6, 113)
        Me.TextBoxRDWR_I2CData.Name = "TextBoxRDWR_I2CData"
        Me.TextBoxRDWR_I2CData.Size = New System.Drawing.Size(100, 20)
        'TextBoxRDWR_I2CLength
        Me.TextBoxRDWR_I2CLength.Location = New System.Drawing.Point(112, 113)
        Me.TextBoxRDWR_I2CLength.Name = "TextBoxRDWR_I2CLength"
        Me.TextBoxRDWR_I2CLength.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CLength.Text = "0"
        'LabelRDWR_I2CSlaveAddress
        Me.LabelRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(6, 137)
        Me.LabelRDWR_I2CSlaveAddress.Name = "LabelRDWR_I2CSlaveAddress"
        Me.LabelRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CSlaveAddress.Text = "Slave Address (Dec)"
        'LabelRDWR_I2CData
        Me.LabelRDWR_I2CData.Location = New System.Drawing.Point(122, 137)
        Me.LabelRDWR_I2CData.Name = "LabelRDWR_I2CData"
        Me.LabelRDWR_I2CData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CData.Text = "Data:"
        'LabelRDWR_I2CLength
        Me.LabelRDWR_I2CLength.Location = New System.Drawing.Point(6, 157)
        Me.LabelRDWR_I2CLength.Name = "LabelRDWR_I2CLength"
        Me.LabelRDWR_I2CLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CLength.Text = "Length (Dec)"
        'LabelTST_MSDData
        Me.LabelTST_MSDData.Location = New System.Drawing.Point(6, 68)
        Me.LabelTST_MSDData.Name = "LabelTST_MSDData"
        Me.LabelTST_MSDData.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_MSDData.Text = "Data:"
        'ComboFSAC
        Me.ComboFSAC.Location = New System.Drawing.Point(622, 392)
        Me.ComboFSAC.Name = "ComboFSAC"
        Me.ComboFSAC.Size = New System.Drawing.Size(120, 21)
        Me.ComboFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space", "FDI Reclaim"})
        'comboGpioPort
        Me.comboGpioPort.Location = New System.Drawing.Point(6, 107)
        Me.comboGpioPort.Name = "comboGpioPort"
        Me.comboGpioPort.Size = New System.Drawing.Size(120, 21)
        Me.comboGpioPort.Items.AddRange(New Object() {"99 - (Manual Entry)", "00 - Port A", "01 - Port B", "02 - Port C", "03 - Port D", "04 - Port E", "05 - Port F", "08 - DOC Card Test", "09 - 32kHz Clock Test"})
        'txtFSACIn
        Me.txtFSACIn.Location = New System.Drawing.Point(748, 392)
        Me.txtFSACIn.Name = "txtFSACIn"
        Me.txtFSACIn.Size = New System.Drawing.Size(100, 20)
        'txtFSACOut
        Me.txtFSACOut.Location = New System.Drawing.Point(622, 417)
        Me.txtFSACOut.Name = "txtFSACOut"
        Me.txtFSACOut.Size = New System.Drawing.Size(100, 20)
        'cmdFSACExecute
        Me.cmdFSACExecute.Location = New System.Drawing.Point(728, 417)
        Me.cmdFSACExecute.Name = "cmdFSACExecute"
        Me.cmdFSACExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdFSACExecute.Text = "Execute"
        'cmdMemacsExecute
        Me.cmdMemacsExecute.Location = New System.Drawing.Point(622, 444)
        Me.cmdMemacsExecute.Name = "cmdMemacsExecute"
        Me.cmdMemacsExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdMemacsExecute.Text = "Execute"
        'cmdSPIExecute
        Me.cmdSPIExecute.Location = New System.Drawing.Point(728, 444)
        Me.cmdSPIExecute.Name = "cmdSPIExecute"
        Me.cmdSPIExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdSPIExecute.Text = "Execute"
        'optGpioConfigure
        Me.optGpioConfigure.Location = New System.Drawing.Point(132, 107)
        Me.optGpioConfigure.Name = "optGpioConfigure"
        Me.optGpioConfigure.Size = New System.Drawing.Size(130, 17)
        Me.optGpioConfigure.Text = "Configure"
        'optGpioRead
        Me.optGpioRead.Location = New System.Drawing.Point(6, 132)
        Me.optGpioRead.Name = "optGpioRead"
        Me.optGpioRead.Size = New System.Drawing.Size(130, 17)
        Me.optGpioRead.Checked = True
        Me.optGpioRead.Text = "Read"
        'optGpioWrite
        Me.optGpioWrite.Location = New System.Drawing.Point(142, 132)
        Me.optGpioWrite.Name = "optGpioWrite"
        Me.optGpioWrite.Size = New System.Drawing.Size(130, 17)
        Me.optGpioWrite.Text = "Write"
        'cmdDSPSPIExecute
        Me.cmdDSPSPIExecute.Location = New System.Drawing.Point(622, 471)
        Me.cmdDSPSPIExecute.Name = "cmdDSPSPIExecute"
        Me.cmdDSPSPIExecute.Size = New System.Drawing.Size(100, 23)
        Me.cmdDSPSPIExecute.Text = "DSPSPI Execute"
        'cmdDSP_SPI_TRIG_CONFIG
        Me.cmdDSP_SPI_TRIG_CONFIG.Location = New System.Drawing.Point(728, 471)
        Me.cmdDSP_SPI_TRIG_CONFIG.Name = "cmdDSP_SPI_TRIG_CONFIG"
        Me.cmdDSP_SPI_TRIG_CONFIG.Size = New System.Drawing.Size(100, 23)
        Me.cmdDSP_SPI_TRIG_CONFIG.Text = "DSP_SPI_TRIG_CONFIG"
        'txtDSPSPIPointer
        Me.txtDSPSPIPointer.Location = New System.Drawing.Point(622, 498)
        Me.txtDSPSPIPointer.Name = "txtDSPSPIPointer"
        Me.txtDSPSPIPointer.Size = New System.Drawing.Size(100, 20)
        'txtDSPSPITrigID
        Me.txtDSPSPITrigID.Location = New System.Drawing.Point(728, 498)
        Me.txtDSPSPITrigID.Name = "txtDSPSPITrigID"
        Me.txtDSPSPITrigID.Size = New System.Drawing.Size(100, 20)
        'txtDSPSPITrigIDMode
        Me.txtDSPSPITrigIDMode.Location = New System.Drawing.Point(622, 522)
        Me.txtDSPSPITrigIDMode.Name = "txtDSPSPITrigIDMode"
        Me.txtDSPSPITrigIDMode.Size = New System.Drawing.Size(100, 20)
        'optDSPSPIChipBB2
        Me.optDSPSPIChipBB2.Location = New System.Drawing.Point(618, 0)
        Me.optDSPSPIChipBB2.Name = "optDSPSPIChipBB2"
        Me.optDSPSPIChipBB2.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIChipBB2.Text = "DSPSPI Chip BB2"
        'optDSPSPIRainbow
        Me.optDSPSPIRainbow.Location = New System.Drawing.Point(754, 0)
        Me.optDSPSPIRainbow.Name = "optDSPSPIRainbow"
        Me.optDSPSPIRainbow.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIRainbow.Text = "DSPSPI Rainbow"
        'optDSPSPIMQSPI1
        Me.optDSPSPIMQSPI1.Location = New System.Drawing.Point(618, 0)
        Me.optDSPSPIMQSPI1.Name = "optDSPSPIMQSPI1"
        Me.optDSPSPIMQSPI1.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIMQSPI1.Text = "DSPSPIMQSPI1"
        'optDSPSPIMQSPI2
        Me.optDSPSPIMQSPI2.Location = New System.Drawing.Point(754, 0)
        Me.optDSPSPIMQSPI2.Name = "optDSPSPIMQSPI2"
        Me.optDSPSPIMQSPI2.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIMQSPI2.Text = "DSPSPIMQSPI2"
        'optDSPSPISPI1
        Me.optDSPSPISPI1.Location = New System.Drawing.Point(618, 0)
        Me.optDSPSPISPI1.Name = "optDSPSPISPI1"
        Me.optDSPSPISPI1.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPISPI1.Text = "DSPSPISPI1"
        'optDSPSPISPI2
        Me.optDSPSPISPI2.Location = New System.Drawing.Point(754, 0)
        Me.optDSPSPISPI2.Name = "optDSPSPISPI2"
        Me.optDSPSPISPI2.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPISPI2.Text = "DSPSPISPI2"
        'optDSPSPIPriorityHigh
        Me.optDSPSPIPriorityHigh.Location = New System.Drawing.Point(618, 0)
        Me.optDSPSPIPriorityHigh.Name = "optDSPSPIPriorityHigh"
        Me.optDSPSPIPriorityHigh.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIPriorityHigh.Text = "DSPSPI Priority High"
        'optDSPSPIPriorityLow
        Me.optDSPSPIPriorityLow.Location = New System.Drawing.Point(754, 0)
        Me.optDSPSPIPriorityLow.Name = "optDSPSPIPriorityLow"
        Me.optDSPSPIPriorityLow.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIPriorityLow.Text = "DSPSPI Priority Low"
        'optDSPSPIRead
        Me.optDSPSPIRead.Location = New System.Drawing.Point(618, 0)
        Me.optDSPSPIRead.Name = "optDSPSPIRead"
        Me.optDSPSPIRead.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIRead.Text = "DSPSPI Read"
        'optDSPSPIWrite
        Me.optDSPSPIWrite.Location = New System.Drawing.Point(754, 0)
        Me.optDSPSPIWrite.Name = "optDSPSPIWrite"
        Me.optDSPSPIWrite.Size = New System.Drawing.Size(130, 17)
        Me.optDSPSPIWrite.Text = "DSPSPI Write"
        PanelELEM0.Location = New System.Drawing.Point(622, 546)
        PanelELEM0.Size = New System.Drawing.Size(276, 21)
        PanelELEM0.Controls.Add(Me.optELEMHex)
        PanelELEM0.Controls.Add(Me.optELEMDec)
        PanelMemacs1.Location = New System.Drawing.Point(622, 571)
        PanelMemacs1.Size = New System.Drawing.Size(276, 21)
        PanelMemacs1.Controls.Add(Me.optMemacsRead)
        PanelMemacs1.Controls.Add(Me.optMemacsWrite)
        PanelMEMACS2.Location = New System.Drawing.Point(622, 596)
        PanelMEMACS2.Size = New System.Drawing.Size(276, 21)
        PanelMEMACS2.Controls.Add(Me.optMEMACSBinary)
        PanelMEMACS2.Controls.Add(Me.optMEMACSHex)
        PanelCHIP3.Location = New System.Drawing.Point(622, 621)
        PanelCHIP3.Size = New System.Drawing.Size(276, 21)
        PanelCHIP3.Controls.Add(Me.optDSPSPIChipBB2)
        PanelCHIP3.Controls.Add(Me.optDSPSPIRainbow)
        PanelTMQ4.Location = New System.Drawing.Point(622, 646)
        PanelTMQ4.Size = New System.Drawing.Size(276, 21)
        PanelTMQ4.Controls.Add(Me.optDSPSPIMQSPI1)
        PanelTMQ4.Controls.Add(Me.optDSPSPIMQSPI2)
        PanelTSPI5.Location = New System.Drawing.Point(622, 671)
        PanelTSPI5.Size = New System.Drawing.Size(276, 21)
        PanelTSPI5.Controls.Add(Me.optDSPSPISPI1)
        PanelTSPI5.Controls.Add(Me.optDSPSPISPI2)
        PanelTPRI6.Location = New System.Drawing.Point(622, 696)
        PanelTPRI6.Size = New System.Drawing.Size(276, 21)
        PanelTPRI6.Controls.Add(Me.optDSPSPIPriorityHigh)
        PanelTPRI6.Controls.Add(Me.optDSPSPIPriorityLow)
        PanelTRW7.Location = New System.Drawing.Point(622, 721)
        PanelTRW7.Size = New System.Drawing.Size(276, 21)
        PanelTRW7.Controls.Add(Me.optDSPSPIRead)
        PanelTRW7.Controls.Add(Me.optDSPSPIWrite)
        Me.frmRW.Controls.Add(Me.optWrite)
        Me.frmRW.Controls.Add(Me.optRead)
        Me.frmDSPSPIMQSPI.Controls.Add(Me.optMQSPI2)
        Me.frmDSPSPIMQSPI.Controls.Add(Me.optMQSPI1)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.txtGpioPortData)
        Me.frmGpioTest.Controls.Add(Me.cmdGpioExecute)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPort)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinMask)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPinValues)
        Me.frmGpioTest.Controls.Add(Me.lblGpioPortData)
        Me.frmRQ.Controls.Add(Me.txtRQ)
        Me.frmRQ.Controls.Add(Me.cmdRQ)
        Me.frmRQ.Controls.Add(Me.ComboRQ)
        Me.frmRQ.Controls.Add(Me.lblRQ)
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYStatus)
        Me.frmSBSDY_LCK.Controls.Add(Me.cmdSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.ComboSBSDY_LCK)
        Me.frmSBSDY_LCK.Controls.Add(Me.txtSBSDYData)
        Me.frmSBSDY_LCK.Controls.Add(Me.Label6)
        Me.frmSBSDY_LCK.Controls.Add(Me.lblSBSDY_LCK)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetOut)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteSetIn)
        Me.frmFactoryByte.Controls.Add(Me.cmdFactoryByteGet)
        Me.frmINVM.Controls.Add(Me.cmdINVM)
        Me.frmINVM.Controls.Add(Me.ComboINVM)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDDevice)
        Me.GroupBoxTST_MSD.Controls.Add(Me.TextBoxTST_MSDData)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ButtonTST_MSD)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDParameter)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CReadLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CReadLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWriteRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ComboBoxRDWR_I2CBus)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWrite)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ButtonRDWR_I2C)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CLength)
        Me.GroupBoxTST_MSD.Controls.Add(Me.LabelTST_MSDData)
        Me.frmGpioTest.Controls.Add(Me.comboGpioPort)
        Me.frmGpioTest.Controls.Add(Me.optGpioConfigure)
        Me.frmGpioTest.Controls.Add(Me.optGpioRead)
        Me.frmGpioTest.Controls.Add(Me.optGpioWrite)
        Me.Controls.Add(PanelELEM0)
        Me.Controls.Add(PanelMemacs1)
        Me.Controls.Add(PanelMEMACS2)
        Me.Controls.Add(PanelCHIP3)
        Me.Controls.Add(PanelTMQ4)
        Me.Controls.Add(PanelTSPI5)
        Me.Controls.Add(PanelTPRI6)
        Me.Controls.Add(PanelTRW7)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.txtDataLength)
        Me.Controls.Add(Me.cmdRdelemExecute)
        Me.Controls.Add(Me.cmdStelemExecute)
        Me.Controls.Add(Me.txtELEMStatus)
        Me.Controls.Add(Me.txtElemData)
        Me.Controls.Add(Me.txtElemLength)
        Me.Controls.Add(Me.txtElemRecordOffset)
        Me.Controls.Add(Me.txtElemRecordNumber)
        Me.Controls.Add(Me.txtElemElementID)
        Me.Controls.Add(Me.txtMemacsData)
        Me.Controls.Add(Me.txtMemacsNumberDataBytes)
        Me.Controls.Add(Me.comboMemacsDevice)
        Me.Controls.Add(Me.txtMemacsAddress)
        Me.Controls.Add(Me.txtMEMACSHexData)
        Me.Controls.Add(Me.lblMemacsData)
        Me.Controls.Add(Me.lblMemacsNumberBytes)
        Me.Controls.Add(Me.lblMemacsDevice)
        Me.Controls.Add(Me.lblMemacsAddress)
        Me.Controls.Add(Me.lblMEMACSHexData)
        Me.Controls.Add(Me.frmRW)
        Me.Controls.Add(Me.frmDSPSPIMQSPI)
        Me.Controls.Add(Me.txtDSPSPIDataFromRadio)
        Me.Controls.Add(Me.txtDSPSPIDataToRadio)
        Me.Controls.Add(Me.ComboDSPSPIDevice)
        Me.Controls.Add(Me.lblDSPSPIDataToRadio)
        Me.Controls.Add(Me.lblDSPSPIDevice)
        Me.Controls.Add(Me.lblDSPSPIDataFromRadio)
        Me.Controls.Add(Me.ComboSPIDevice)
        Me.Controls.Add(Me.txtSPIDataToRadio)
        Me.Controls.Add(Me.txtSPIDataFromRadio)
        Me.Controls.Add(Me.txtGPIOIOSelection)
        Me.Controls.Add(Me.lblGPIOIOSelection)
        Me.Controls.Add(Me.lblGpioNote)
        Me.Controls.Add(Me.frmGpioTest)
        Me.Controls.Add(Me.frmRQ)
        Me.Controls.Add(Me.frmSBSDY_LCK)
        Me.Controls.Add(Me.frmFactoryByte)
        Me.Controls.Add(Me.frmINVM)
        Me.Controls.Add(Me.CheckBoxFSACUNICODE)
        Me.Controls.Add(Me.GroupBoxTST_MSD)
        Me.Controls.Add(Me.GroupBoxRDWR_I2C)
        Me.Controls.Add(Me.ComboFSAC)
        Me.Controls.Add(Me.txtFSACIn)
        Me.Controls.Add(Me.txtFSACOut)
        Me.Controls.Add(Me.cmdFSACExecute)
        Me.Controls.Add(Me.cmdMemacsExecute)
        Me.Controls.Add(Me.cmdSPIExecute)
        Me.Controls.Add(Me.cmdDSPSPIExecute)
        Me.Controls.Add(Me.cmdDSP_SPI_TRIG_CONFIG)
        Me.Controls.Add(Me.txtDSPSPIPointer)
        Me.Controls.Add(Me.txtDSPSPITrigID)
        Me.Controls.Add(Me.txtDSPSPITrigIDMode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3G_2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
