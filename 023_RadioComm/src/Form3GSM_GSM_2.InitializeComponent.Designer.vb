Partial Class Form3GSM_GSM_2
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxSTELEMRDELEM = New System.Windows.Forms.GroupBox
        Me.ButtonRDELEM = New System.Windows.Forms.Button
        Me.ButtonSTELEM = New System.Windows.Forms.Button
        Me.RadioButtonSTELEMRDELEMDecEntries = New System.Windows.Forms.RadioButton
        Me.RadioButtonSTELEMRDELEMHexEntries = New System.Windows.Forms.RadioButton
        Me.TextBoxSTELEMRDELEMElementID = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMRecordNumber = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMOffset = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMLength = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMData = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMStatus = New System.Windows.Forms.TextBox
        Me.TextBoxSTELEMRDELEMDataLength = New System.Windows.Forms.TextBox
        Me.LabelSTELEMRDELEMDataLength = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMElementID = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMRecordNumber = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMOffset = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMLength = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMData = New System.Windows.Forms.Label
        Me.LabelSTELEMRDELEMStatus = New System.Windows.Forms.Label
        Me.GroupBoxFSAC = New System.Windows.Forms.GroupBox
        Me.ComboBoxFSAC = New System.Windows.Forms.ComboBox
        Me.ButtonFSAC = New System.Windows.Forms.Button
        Me.TextBoxFSACDataFromRadio = New System.Windows.Forms.TextBox
        Me.TextBoxFSACDataToRadio = New System.Windows.Forms.TextBox
        Me.LabelFSACDataToRadio = New System.Windows.Forms.Label
        Me.LabelFSACDataFromRadio = New System.Windows.Forms.Label
        Me.GroupBoxRDWR_SPI = New System.Windows.Forms.GroupBox
        Me.TextBoxRDWR_SPIDatafromRadio = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIDatafromRadio = New System.Windows.Forms.Label
        Me.TextBoxRDWR_SPIDatatoRadio = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIDatatoRadio = New System.Windows.Forms.Label
        Me.TextBoxRDWR_SPINumberBits = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPINumberBits = New System.Windows.Forms.Label
        Me.TextBoxRDWR_SPIStartBit = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIStartBit = New System.Windows.Forms.Label
        Me.RadioButtonRDWR_SPIRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_SPIWrite = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_SPIRegisterNumber = New System.Windows.Forms.TextBox
        Me.ButtonRDWR_SPI = New System.Windows.Forms.Button
        Me.LabelRDWR_SPIRegisterNumber = New System.Windows.Forms.Label
        Me.GroupBoxSMARTCARD = New System.Windows.Forms.GroupBox
        Me.TextBoxSMARTCARDReaderID = New System.Windows.Forms.TextBox
        Me.TextBoxSMARTCARDFile = New System.Windows.Forms.TextBox
        Me.TextBoxSMARTCARDLength = New System.Windows.Forms.TextBox
        Me.TextBoxSMARTCARDData = New System.Windows.Forms.TextBox
        Me.ButtonSMARTCARD = New System.Windows.Forms.Button
        Me.TextBoxSMARTCARDRecordOffset = New System.Windows.Forms.TextBox
        Me.LabelSMARTCARDReaderID = New System.Windows.Forms.Label
        Me.LabelSMARTCARDFile = New System.Windows.Forms.Label
        Me.LabelSMARTCARDRecordNunber = New System.Windows.Forms.Label
        Me.LabelSMARTCARDLength = New System.Windows.Forms.Label
        Me.LabelSMARTCARDData = New System.Windows.Forms.Label
        Me.LabelSMARTCARDRecordOffset = New System.Windows.Forms.Label
        Me.TextBoxSMARTCARDRecordNumber = New System.Windows.Forms.TextBox
        Me.ComboBoxSMARTCARD = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxRDWR_IO = New System.Windows.Forms.GroupBox
        Me.ComboBoxRDWR_IOAction = New System.Windows.Forms.ComboBox
        Me.ComboBoxRDWR_IOSignal = New System.Windows.Forms.ComboBox
        Me.ButtonRDWR_IO = New System.Windows.Forms.Button
        Me.TextBoxRDWR_IOWriteData = New System.Windows.Forms.TextBox
        Me.TextBoxRDWR_IOResponseData = New System.Windows.Forms.TextBox
        Me.LabelRDWR_IOAction = New System.Windows.Forms.Label
        Me.LabelRDWR_IOSignal = New System.Windows.Forms.Label
        Me.LabelRDWR_IOWriteData = New System.Windows.Forms.Label
        Me.LabelRDWR_IOResponseData = New System.Windows.Forms.Label
        Me.GroupBoxRDWR_I2C = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_I2CRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_I2CWrite = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_I2CSlaveAddress = New System.Windows.Forms.TextBox
        Me.ButtonRDWR_I2C = New System.Windows.Forms.Button
        Me.TextBoxRDWR_I2CData = New System.Windows.Forms.TextBox
        Me.TextBoxRDWR_I2CLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CSlaveAddress = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CData = New System.Windows.Forms.Label
        Me.LabelRDWR_I2CLength = New System.Windows.Forms.Label
        Me.GroupBoxTST_MSD = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_MSDDevice = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_MSDData = New System.Windows.Forms.TextBox
        Me.ButtonTST_MSD = New System.Windows.Forms.Button
        Me.LabelTST_MSDData = New System.Windows.Forms.Label
        Me.ComboBoxTST_MSDParameter = New System.Windows.Forms.ComboBox
        Me.GroupBoxGPIO_MUX_CTRL = New System.Windows.Forms.GroupBox
        Me.TextBoxLabelGPIO_MUX_CTRLResponseData = New System.Windows.Forms.TextBox
        Me.TextBoxGPIO_MUX_CTRLGPIOPinNumber = New System.Windows.Forms.TextBox
        Me.LabelGPIO_MUX_CTRLResponseData = New System.Windows.Forms.Label
        Me.LabelGPIO_MUX_CTRLGPIOPinNumber = New System.Windows.Forms.Label
        Me.ComboBoxGPIO_MUX_CTRLGPIOPort = New System.Windows.Forms.ComboBox
        Me.TextBoxGPIO_MUX_CTRLGPIOData = New System.Windows.Forms.TextBox
        Me.LabelGPIO_MUX_CTRLGPIOData = New System.Windows.Forms.Label
        Me.ButtonGPIO_MUX_CTRL = New System.Windows.Forms.Button
        Me.RadioButtonGPIO_MUX_CTRLRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPIO_MUX_CTRLWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPIO_MUX_CTRLConfigure = New System.Windows.Forms.RadioButton
        Me.GroupBoxGPIO_MUX_CTRLPinDirection = New System.Windows.Forms.GroupBox
        Me.TextBoxGPIO_MUX_CTRLIOMUXRegister = New System.Windows.Forms.TextBox
        Me.LabelGPIO_MUX_CTRLIOMUXRegister = New System.Windows.Forms.Label
        Me.TextBoxGPIO_MUX_CTRLIOMUXInputCfg = New System.Windows.Forms.TextBox
        Me.LabelGPIO_MUX_CTRLIOMUXInputCfg = New System.Windows.Forms.Label
        Me.TextBoxGPIO_MUX_CTRLIOMUXOutputCfg = New System.Windows.Forms.TextBox
        Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg = New System.Windows.Forms.Label
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput = New System.Windows.Forms.RadioButton
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput = New System.Windows.Forms.RadioButton
        Me.ComboBoxGPIO_MUX_CTRLProcessor = New System.Windows.Forms.ComboBox
        Me.GroupBoxRDWR_STATIC_RAM = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_STATIC_RAMRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_STATIC_RAMWrite = New System.Windows.Forms.RadioButton
        Me.ButtonRDWR_STATIC_RAM = New System.Windows.Forms.Button
        Me.TextBoxRDWR_STATIC_RAMData = New System.Windows.Forms.TextBox
        Me.LabelRDWR_STATIC_RAMData = New System.Windows.Forms.Label
        Me.ComboBoxRDWR_STATIC_RAM = New System.Windows.Forms.ComboBox
        Me.LabelFSACOther = New System.Windows.Forms.Label
        Me.ComboBoxFSACOther = New System.Windows.Forms.ComboBox
        Me.LabelFSACGroup = New System.Windows.Forms.Label
        Me.ComboBoxFSACGroup = New System.Windows.Forms.ComboBox
        Me.LabelFSACOwner = New System.Windows.Forms.Label
        Me.ComboBoxFSACOwner = New System.Windows.Forms.ComboBox
        Me.RadioButtonRDWR_I2CWriteRead = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_I2CReadLength = New System.Windows.Forms.TextBox
        Me.LabelRDWR_I2CReadLength = New System.Windows.Forms.Label
        Me.LabelFSACReserved = New System.Windows.Forms.Label
        Me.ComboBoxFSACReserved = New System.Windows.Forms.ComboBox
        Me.ComboBoxRDWR_I2CBus = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        'GroupBoxSTELEMRDELEM
        Me.GroupBoxSTELEMRDELEM.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxSTELEMRDELEM.Name = "GroupBoxSTELEMRDELEM"
        Me.GroupBoxSTELEMRDELEM.Size = New System.Drawing.Size(300, 197)
        Me.GroupBoxSTELEMRDELEM.Text = "STELEMRDELEM"
        'ButtonRDELEM
        Me.ButtonRDELEM.Location = New System.Drawing.Point(928, 156)
        Me.ButtonRDELEM.Name = "ButtonRDELEM"
        Me.ButtonRDELEM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDELEM.Text = "RDELEM"
        'ButtonSTELEM
        Me.ButtonSTELEM.Location = New System.Drawing.Point(1034, 156)
        Me.ButtonSTELEM.Name = "ButtonSTELEM"
        Me.ButtonSTELEM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSTELEM.Text = "STELEM"
        'RadioButtonSTELEMRDELEMDecEntries
        Me.RadioButtonSTELEMRDELEMDecEntries.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonSTELEMRDELEMDecEntries.Name = "RadioButtonSTELEMRDELEMDecEntries"
        Me.RadioButtonSTELEMRDELEMDecEntries.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonSTELEMRDELEMDecEntries.Text = "STELEMRDELEM Dec Entries"
        'RadioButtonSTELEMRDELEMHexEntries
        Me.RadioButtonSTELEMRDELEMHexEntries.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonSTELEMRDELEMHexEntries.Name = "RadioButtonSTELEMRDELEMHexEntries"
        Me.RadioButtonSTELEMRDELEMHexEntries.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonSTELEMRDELEMHexEntries.Text = "STELEMRDELEM Hex Entries"
        'TextBoxSTELEMRDELEMElementID
        Me.TextBoxSTELEMRDELEMElementID.Location = New System.Drawing.Point(6, 37)
        Me.TextBoxSTELEMRDELEMElementID.Name = "TextBoxSTELEMRDELEMElementID"
        Me.TextBoxSTELEMRDELEMElementID.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMRecordNumber
        Me.TextBoxSTELEMRDELEMRecordNumber.Location = New System.Drawing.Point(112, 37)
        Me.TextBoxSTELEMRDELEMRecordNumber.Name = "TextBoxSTELEMRDELEMRecordNumber"
        Me.TextBoxSTELEMRDELEMRecordNumber.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMOffset
        Me.TextBoxSTELEMRDELEMOffset.Location = New System.Drawing.Point(6, 61)
        Me.TextBoxSTELEMRDELEMOffset.Name = "TextBoxSTELEMRDELEMOffset"
        Me.TextBoxSTELEMRDELEMOffset.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMLength
        Me.TextBoxSTELEMRDELEMLength.Location = New System.Drawing.Point(112, 61)
        Me.TextBoxSTELEMRDELEMLength.Name = "TextBoxSTELEMRDELEMLength"
        Me.TextBoxSTELEMRDELEMLength.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMData
        Me.TextBoxSTELEMRDELEMData.Location = New System.Drawing.Point(6, 85)
        Me.TextBoxSTELEMRDELEMData.Name = "TextBoxSTELEMRDELEMData"
        Me.TextBoxSTELEMRDELEMData.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMStatus
        Me.TextBoxSTELEMRDELEMStatus.Location = New System.Drawing.Point(112, 85)
        Me.TextBoxSTELEMRDELEMStatus.Name = "TextBoxSTELEMRDELEMStatus"
        Me.TextBoxSTELEMRDELEMStatus.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTELEMRDELEMDataLength
        Me.TextBoxSTELEMRDELEMDataLength.Location = New System.Drawing.Point(6, 109)
        Me.TextBoxSTELEMRDELEMDataLength.Name = "TextBoxSTELEMRDELEMDataLength"
        Me.TextBoxSTELEMRDELEMDataLength.Size = New System.Drawing.Size(100, 20)
        'LabelSTELEMRDELEMDataLength
        Me.LabelSTELEMRDELEMDataLength.Location = New System.Drawing.Point(112, 109)
        Me.LabelSTELEMRDELEMDataLength.Name = "LabelSTELEMRDELEMDataLength"
        Me.LabelSTELEMRDELEMDataLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMDataLength.Text = "STELEMRDELEM Data Length"
        'LabelSTELEMRDELEMElementID
        Me.LabelSTELEMRDELEMElementID.Location = New System.Drawing.Point(6, 133)
        Me.LabelSTELEMRDELEMElementID.Name = "LabelSTELEMRDELEMElementID"
        Me.LabelSTELEMRDELEMElementID.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMElementID.Text = "STELEMRDELEM Element ID"
        'LabelSTELEMRDELEMRecordNumber
        Me.LabelSTELEMRDELEMRecordNumber.Location = New System.Drawing.Point(122, 133)
        Me.LabelSTELEMRDELEMRecordNumber.Name = "LabelSTELEMRDELEMRecordNumber"
        Me.LabelSTELEMRDELEMRecordNumber.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMRecordNumber.Text = "STELEMRDELEM Record Number"
        'LabelSTELEMRDELEMOffset
        Me.LabelSTELEMRDELEMOffset.Location = New System.Drawing.Point(6, 153)
        Me.LabelSTELEMRDELEMOffset.Name = "LabelSTELEMRDELEMOffset"
        Me.LabelSTELEMRDELEMOffset.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMOffset.Text = "STELEMRDELEM Offset"
        'LabelSTELEMRDELEMLength
        Me.LabelSTELEMRDELEMLength.Location = New System.Drawing.Point(122, 153)
        Me.LabelSTELEMRDELEMLength.Name = "LabelSTELEMRDELEMLength"
        Me.LabelSTELEMRDELEMLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMLength.Text = "STELEMRDELEM Length"
        'LabelSTELEMRDELEMData
        Me.LabelSTELEMRDELEMData.Location = New System.Drawing.Point(6, 173)
        Me.LabelSTELEMRDELEMData.Name = "LabelSTELEMRDELEMData"
        Me.LabelSTELEMRDELEMData.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMData.Text = "STELEMRDELEM Data"
        'LabelSTELEMRDELEMStatus
        Me.LabelSTELEMRDELEMStatus.Location = New System.Drawing.Point(122, 173)
        Me.LabelSTELEMRDELEMStatus.Name = "LabelSTELEMRDELEMStatus"
        Me.LabelSTELEMRDELEMStatus.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTELEMRDELEMStatus.Text = "STELEMRDELEM Status"
        'GroupBoxFSAC
        Me.GroupBoxFSAC.Location = New System.Drawing.Point(4, 205)
        Me.GroupBoxFSAC.Name = "GroupBoxFSAC"
        Me.GroupBoxFSAC.Size = New System.Drawing.Size(300, 191)
        Me.GroupBoxFSAC.Text = "FSAC"
        'ComboBoxFSAC
        Me.ComboBoxFSAC.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxFSAC.Name = "ComboBoxFSAC"
        Me.ComboBoxFSAC.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space", "FDI Reclaim"})
        'ButtonFSAC
        Me.ButtonFSAC.Location = New System.Drawing.Point(132, 16)
        Me.ButtonFSAC.Name = "ButtonFSAC"
        Me.ButtonFSAC.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFSAC.Text = "FSAC"
        'TextBoxFSACDataFromRadio
        Me.TextBoxFSACDataFromRadio.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxFSACDataFromRadio.Name = "TextBoxFSACDataFromRadio"
        Me.TextBoxFSACDataFromRadio.Size = New System.Drawing.Size(100, 20)
        'TextBoxFSACDataToRadio
        Me.TextBoxFSACDataToRadio.Location = New System.Drawing.Point(112, 43)
        Me.TextBoxFSACDataToRadio.Name = "TextBoxFSACDataToRadio"
        Me.TextBoxFSACDataToRadio.Size = New System.Drawing.Size(100, 20)
        'LabelFSACDataToRadio
        Me.LabelFSACDataToRadio.Location = New System.Drawing.Point(6, 67)
        Me.LabelFSACDataToRadio.Name = "LabelFSACDataToRadio"
        Me.LabelFSACDataToRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACDataToRadio.Text = "FSAC Data To Radio"
        'LabelFSACDataFromRadio
        Me.LabelFSACDataFromRadio.Location = New System.Drawing.Point(122, 67)
        Me.LabelFSACDataFromRadio.Name = "LabelFSACDataFromRadio"
        Me.LabelFSACDataFromRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACDataFromRadio.Text = "FSAC Data From Radio"
        'GroupBoxRDWR_SPI
        Me.GroupBoxRDWR_SPI.Location = New System.Drawing.Point(310, 4)
        Me.GroupBoxRDWR_SPI.Name = "GroupBoxRDWR_SPI"
        Me.GroupBoxRDWR_SPI.Size = New System.Drawing.Size(300, 184)
        Me.GroupBoxRDWR_SPI.Text = "RDWR_SPI"
        'TextBoxRDWR_SPIDatafromRadio
        Me.TextBoxRDWR_SPIDatafromRadio.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxRDWR_SPIDatafromRadio.Name = "TextBoxRDWR_SPIDatafromRadio"
        Me.TextBoxRDWR_SPIDatafromRadio.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIDatafromRadio
        Me.LabelRDWR_SPIDatafromRadio.Location = New System.Drawing.Point(112, 16)
        Me.LabelRDWR_SPIDatafromRadio.Name = "LabelRDWR_SPIDatafromRadio"
        Me.LabelRDWR_SPIDatafromRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIDatafromRadio.Text = "RDWR_SPI Datafrom Radio"
        'TextBoxRDWR_SPIDatatoRadio
        Me.TextBoxRDWR_SPIDatatoRadio.Location = New System.Drawing.Point(6, 40)
        Me.TextBoxRDWR_SPIDatatoRadio.Name = "TextBoxRDWR_SPIDatatoRadio"
        Me.TextBoxRDWR_SPIDatatoRadio.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIDatatoRadio
        Me.LabelRDWR_SPIDatatoRadio.Location = New System.Drawing.Point(112, 40)
        Me.LabelRDWR_SPIDatatoRadio.Name = "LabelRDWR_SPIDatatoRadio"
        Me.LabelRDWR_SPIDatatoRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIDatatoRadio.Text = "RDWR_SPI Datato Radio"
        'TextBoxRDWR_SPINumberBits
        Me.TextBoxRDWR_SPINumberBits.Location = New System.Drawing.Point(6, 64)
        Me.TextBoxRDWR_SPINumberBits.Name = "TextBoxRDWR_SPINumberBits"
        Me.TextBoxRDWR_SPINumberBits.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPINumberBits
        Me.LabelRDWR_SPINumberBits.Location = New System.Drawing.Point(112, 64)
        Me.LabelRDWR_SPINumberBits.Name = "LabelRDWR_SPINumberBits"
        Me.LabelRDWR_SPINumberBits.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPINumberBits.Text = "RDWR_SPI Number Bits"
        'TextBoxRDWR_SPIStartBit
        Me.TextBoxRDWR_SPIStartBit.Location = New System.Drawing.Point(6, 88)
        Me.TextBoxRDWR_SPIStartBit.Name = "TextBoxRDWR_SPIStartBit"
        Me.TextBoxRDWR_SPIStartBit.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIStartBit
        Me.LabelRDWR_SPIStartBit.Location = New System.Drawing.Point(112, 88)
        Me.LabelRDWR_SPIStartBit.Name = "LabelRDWR_SPIStartBit"
        Me.LabelRDWR_SPIStartBit.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIStartBit.Text = "RDWR_SPI Start Bit"
        'RadioButtonRDWR_SPIRead
        Me.RadioButtonRDWR_SPIRead.Location = New System.Drawing.Point(6, 112)
        Me.RadioButtonRDWR_SPIRead.Name = "RadioButtonRDWR_SPIRead"
        Me.RadioButtonRDWR_SPIRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_SPIRead.Text = "RDWR_SPI Read"
        'RadioButtonRDWR_SPIWrite
        Me.RadioButtonRDWR_SPIWrite.Location = New System.Drawing.Point(142, 112)
        Me.RadioButtonRDWR_SPIWrite.Name = "RadioButtonRDWR_SPIWrite"
        Me.RadioButtonRDWR_SPIWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_SPIWrite.Text = "RDWR_SPI Write"
        'TextBoxRDWR_SPIRegisterNumber
        Me.TextBoxRDWR_SPIRegisterNumber.Location = New System.Drawing.Point(6, 133)
        Me.TextBoxRDWR_SPIRegisterNumber.Name = "TextBoxRDWR_SPIRegisterNumber"
        Me.TextBoxRDWR_SPIRegisterNumber.Size = New System.Drawing.Size(100, 20)
        'ButtonRDWR_SPI
        Me.ButtonRDWR_SPI.Location = New System.Drawing.Point(112, 133)
        Me.ButtonRDWR_SPI.Name = "ButtonRDWR_SPI"
        Me.ButtonRDWR_SPI.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_SPI.Text = "Execute"
        'LabelRDWR_SPIRegisterNumber
        Me.LabelRDWR_SPIRegisterNumber.Location = New System.Drawing.Point(6, 160)
        Me.LabelRDWR_SPIRegisterNumber.Name = "LabelRDWR_SPIRegisterNumber"
        Me.LabelRDWR_SPIRegisterNumber.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIRegisterNumber.Text = "RDWR_SPI Register Number"
        'GroupBoxSMARTCARD
        Me.GroupBoxSMARTCARD.Location = New System.Drawing.Point(310, 192)
        Me.GroupBoxSMARTCARD.Name = "GroupBoxSMARTCARD"
        Me.GroupBoxSMARTCARD.Size = New System.Drawing.Size(300, 180)
        Me.GroupBoxSMARTCARD.Text = "SMARTCARD"
        'TextBoxSMARTCARDReaderID
        Me.TextBoxSMARTCARDReaderID.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxSMARTCARDReaderID.Name = "TextBoxSMARTCARDReaderID"
        Me.TextBoxSMARTCARDReaderID.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDFile
        Me.TextBoxSMARTCARDFile.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxSMARTCARDFile.Name = "TextBoxSMARTCARDFile"
        Me.TextBoxSMARTCARDFile.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDLength
        Me.TextBoxSMARTCARDLength.Location = New System.Drawing.Point(6, 40)
        Me.TextBoxSMARTCARDLength.Name = "TextBoxSMARTCARDLength"
        Me.TextBoxSMARTCARDLength.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDData
        Me.TextBoxSMARTCARDData.Location = New System.Drawing.Point(112, 40)
        Me.TextBoxSMARTCARDData.Name = "TextBoxSMARTCARDData"
        Me.TextBoxSMARTCARDData.Size = New System.Drawing.Size(100, 20)
        'ButtonSMARTCARD
        Me.ButtonSMARTCARD.Location = New System.Drawing.Point(6, 64)
        Me.ButtonSMARTCARD.Name = "ButtonSMARTCARD"
        Me.ButtonSMARTCARD.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSMARTCARD.Text = "SMARTCARD"
        'TextBoxSMARTCARDRecordOffset
        Me.TextBoxSMARTCARDRecordOffset.Location = New System.Drawing.Point(112, 64)
        Me.TextBoxSMARTCARDRecordOffset.Name = "TextBoxSMARTCARDRecordOffset"
        Me.TextBoxSMARTCARDRecordOffset.Size = New System.Drawing.Size(100, 20)
        'LabelSMARTCARDReaderID
        Me.LabelSMARTCARDReaderID.Location = New System.Drawing.Point(6, 91)
        Me.LabelSMARTCARDReaderID.Name = "LabelSMARTCARDReaderID"
        Me.LabelSMARTCARDReaderID.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDReaderID.Text = "SMARTCARD Reader ID"
        'LabelSMARTCARDFile
        Me.LabelSMARTCARDFile.Location = New System.Drawing.Point(122, 91)
        Me.LabelSMARTCARDFile.Name = "LabelSMARTCARDFile"
        Me.LabelSMARTCARDFile.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDFile.Text = "SMARTCARD File"
        'LabelSMARTCARDRecordNunber
        Me.LabelSMARTCARDRecordNunber.Location = New System.Drawing.Point(6, 111)
        Me.LabelSMARTCARDRecordNunber.Name = "LabelSMARTCARDRecordNunber"
        Me.LabelSMARTCARDRecordNunber.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDRecordNunber.Text = "SMARTCARD Record Nunber"
        'LabelSMARTCARDLength
        Me.LabelSMARTCARDLength.Location = New System.Drawing.Point(122, 111)
        Me.LabelSMARTCARDLength.Name = "LabelSMARTCARDLength"
        Me.LabelSMARTCARDLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDLength.Text = "SMARTCARD Length"
        'LabelSMARTCARDData
        Me.LabelSMARTCARDData.Location = New System.Drawing.Point(6, 131)
        Me.LabelSMARTCARDData.Name = "LabelSMARTCARDData"
        Me.LabelSMARTCARDData.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDData.Text = "SMARTCARD Data"
        'LabelSMARTCARDRecordOffset
        Me.LabelSMARTCARDRecordOffset.Location = New System.Drawing.Point(122, 131)
        Me.LabelSMARTCARDRecordOffset.Name = "LabelSMARTCARDRecordOffset"
        Me.LabelSMARTCARDRecordOffset.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDRecordOffset.Text = "SMARTCARD Record Offset"
        'TextBoxSMARTCARDRecordNumber
        Me.TextBoxSMARTCARDRecordNumber.Location = New System.Drawing.Point(6, 151)
        Me.TextBoxSMARTCARDRecordNumber.Name = "TextBoxSMARTCARDRecordNumber"
        Me.TextBoxSMARTCARDRecordNumber.Size = New System.Drawing.Size(100, 20)
        'ComboBoxSMARTCARD
        Me.ComboBoxSMARTCARD.Location = New System.Drawing.Point(112, 151)
        Me.ComboBoxSMARTCARD.Name = "ComboBoxSMARTCARD"
        Me.ComboBoxSMARTCARD.Size = New System.Drawing.Size(120, 21)
        'Label1
        Me.Label1.Location = New System.Drawing.Point(928, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "Data TO Radio: "
        'GroupBoxRDWR_IO
        Me.GroupBoxRDWR_IO.Location = New System.Drawing.Point(310, 376)
        Me.GroupBoxRDWR_IO.Name = "GroupBoxRDWR_IO"
        Me.GroupBoxRDWR_IO.Size = New System.Drawing.Size(300, 136)
        Me.GroupBoxRDWR_IO.Text = "RDWR_IO"
        'ComboBoxRDWR_IOAction
        Me.ComboBoxRDWR_IOAction.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRDWR_IOAction.Name = "ComboBoxRDWR_IOAction"
        Me.ComboBoxRDWR_IOAction.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRDWR_IOAction.Items.AddRange(New Object() {"00 - Read", "01 - Write", "02 - Enable Alt Sig", "03 - Disable Alt Sig"})
        'ComboBoxRDWR_IOSignal
        Me.ComboBoxRDWR_IOSignal.Location = New System.Drawing.Point(132, 16)
        Me.ComboBoxRDWR_IOSignal.Name = "ComboBoxRDWR_IOSignal"
        Me.ComboBoxRDWR_IOSignal.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRDWR_IOSignal.Items.AddRange(New Object() {"99 - Manual Entry", "00 - CTS2_B", "01 - RI2_B", "02 - DSR2_B", "03 - DCD2_B", "04 - DTR2_B", "05 - OPT1", "06 - OPT2", "07 - BLUE_HOST_WAKE", "08 - BLUE_WAKE", "09 - LOGIC_SENSE", "0A - SWB+_EN", "0B - Midrate 1", "0C - Midrate 2", "0D - VID_RESET", "0E - VID_MODE_SEL", "0F - VID_PD", "10 - VID_CTS", "11 - VID_RTS", "12 - VID_RX", "13 - VID_TX", "14 - VID_SWB+_EN", "15 - MUX CTS", "16 - MUX RI/DSR", "21 - Set_Charger_Cur", "22 - SWB+ FET", "23 - PPD_INTB", "24 - SNP_INT_CTL", "25 - SNP_INTB", "60 - Alt CTS", "61 - Alt RI", "62 - Alt DSR"})
        'ButtonRDWR_IO
        Me.ButtonRDWR_IO.Location = New System.Drawing.Point(6, 41)
        Me.ButtonRDWR_IO.Name = "ButtonRDWR_IO"
        Me.ButtonRDWR_IO.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_IO.Text = "RDWR_IO"
        'TextBoxRDWR_IOWriteData
        Me.TextBoxRDWR_IOWriteData.Location = New System.Drawing.Point(112, 41)
        Me.TextBoxRDWR_IOWriteData.Name = "TextBoxRDWR_IOWriteData"
        Me.TextBoxRDWR_IOWriteData.Size = New System.Drawing.Size(100, 20)
        'TextBoxRDWR_IOResponseData
        Me.TextBoxRDWR_IOResponseData.Location = New System.Drawing.Point(6, 68)
        Me.TextBoxRDWR_IOResponseData.Name = "TextBoxRDWR_IOResponseData"
        Me.TextBoxRDWR_IOResponseData.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_IOAction
        Me.LabelRDWR_IOAction.Location = New System.Drawing.Point(112, 68)
        Me.LabelRDWR_IOAction.Name = "LabelRDWR_IOAction"
        Me.LabelRDWR_IOAction.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_IOAction.Text = "RDWR_IO Action"
        'LabelRDWR_IOSignal
        Me.LabelRDWR_IOSignal.Location = New System.Drawing.Point(6, 92)
        Me.LabelRDWR_IOSignal.Name = "LabelRDWR_IOSignal"
        Me.LabelRDWR_IOSignal.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_IOSignal.Text = "RDWR_IO Signal"
        'LabelRDWR_IOWriteData
        Me.LabelRDWR_IOWriteData.Location = New System.Drawing.Point(122, 92)
        Me.LabelRDWR_IOWriteData.Name = "LabelRDWR_IOWriteData"
        Me.LabelRDWR_IOWriteData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_IOWriteData.Text = "RDWR_IO Write Data"
        'LabelRDWR_IOResponseData
        Me.LabelRDWR_IOResponseData.Location = New System.Drawing.Point(6, 112)
        Me.LabelRDWR_IOResponseData.Name = "LabelRDWR_IOResponseData"
        Me.LabelRDWR_IOResponseData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_IOResponseData.Text = "RDWR_IO Response Data"
        'GroupBoxRDWR_I2C
        Me.GroupBoxRDWR_I2C.Location = New System.Drawing.Point(616, 4)
        Me.GroupBoxRDWR_I2C.Name = "GroupBoxRDWR_I2C"
        Me.GroupBoxRDWR_I2C.Size = New System.Drawing.Size(300, 182)
        Me.GroupBoxRDWR_I2C.Text = "RDWR_I2C"
        'RadioButtonRDWR_I2CRead
        Me.RadioButtonRDWR_I2CRead.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonRDWR_I2CRead.Name = "RadioButtonRDWR_I2CRead"
        Me.RadioButtonRDWR_I2CRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CRead.Checked = True
        Me.RadioButtonRDWR_I2CRead.Text = "Read"
        'RadioButtonRDWR_I2CWrite
        Me.RadioButtonRDWR_I2CWrite.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonRDWR_I2CWrite.Name = "RadioButtonRDWR_I2CWrite"
        Me.RadioButtonRDWR_I2CWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CWrite.Text = "Write"
        'TextBoxRDWR_I2CSlaveAddress
        Me.TextBoxRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(6, 37)
        Me.TextBoxRDWR_I2CSlaveAddress.Name = "TextBoxRDWR_I2CSlaveAddress"
        Me.TextBoxRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CSlaveAddress.Text = "0"
        'ButtonRDWR_I2C
        Me.ButtonRDWR_I2C.Location = New System.Drawing.Point(112, 37)
        Me.ButtonRDWR_I2C.Name = "ButtonRDWR_I2C"
        Me.ButtonRDWR_I2C.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_I2C.Text = "Execute"
        'TextBoxRDWR_I2CData
        Me.TextBoxRDWR_I2CData.Location = New System.Drawing.Point(6, 64)
        Me.TextBoxRDWR_I2CData.Name = "TextBoxRDWR_I2CData"
        Me.TextBoxRDWR_I2CData.Size = New System.Drawing.Size(100, 20)
        'TextBoxRDWR_I2CLength
        Me.TextBoxRDWR_I2CLength.Location = New System.Drawing.Point(112, 64)
        Me.TextBoxRDWR_I2CLength.Name = "TextBoxRDWR_I2CLength"
        Me.TextBoxRDWR_I2CLength.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CLength.Text = "0"
        'LabelRDWR_I2CSlaveAddress
        Me.LabelRDWR_I2CSlaveAddress.Location = New System.Drawing.Point(6, 88)
        Me.LabelRDWR_I2CSlaveAddress.Name = "LabelRDWR_I2CSlaveAddress"
        Me.LabelRDWR_I2CSlaveAddress.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CSlaveAddress.Text = "Slave Address (Dec)"
        'LabelRDWR_I2CData
        Me.LabelRDWR_I2CData.Location = New System.Drawing.Point(122, 88)
        Me.LabelRDWR_I2CData.Name = "LabelRDWR_I2CData"
        Me.LabelRDWR_I2CData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CData.Text = "Data:"
        'LabelRDWR_I2CLength
        Me.LabelRDWR_I2CLength.Location = New System.Drawing.Point(6, 108)
        Me.LabelRDWR_I2CLength.Name = "LabelRDWR_I2CLength"
        Me.LabelRDWR_I2CLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CLength.Text = "Length (Dec)"
        'GroupBoxTST_MSD
        Me.GroupBoxTST_MSD.Location = New System.Drawing.Point(616, 190)
        Me.GroupBoxTST_MSD.Name = "GroupBoxTST_MSD"
        Me.GroupBoxTST_MSD.Size = New System.Drawing.Size(300, 97)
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
        'LabelTST_MSDData
        Me.LabelTST_MSDData.Location = New System.Drawing.Point(112, 41)
        Me.LabelTST_MSDData.Name = "LabelTST_MSDData"
        Me.LabelTST_MSDData.Size = New System.Drawing.Size(110, 16)
        Me.LabelTST_MSDData.Text = "Data:"
        'ComboBoxTST_MSDParameter
        Me.ComboBoxTST_MSDParameter.Location = New System.Drawing.Point(6, 68)
        Me.ComboBoxTST_MSDParameter.Name = "ComboBoxTST_MSDParameter"
        Me.ComboBoxTST_MSDParameter.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTST_MSDParameter.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0000 - Read conn MSD IDs", "0001 - Read MMC/TRF Reg", "0002 - Read MSD Data", "0003 - Detect MSD Status", "0004 - Read write protect Stat", "0100 - Write MSD Data"})
        'GroupBoxGPIO_MUX_CTRL
        Me.GroupBoxGPIO_MUX_CTRL.Location = New System.Drawing.Point(616, 291)
        Me.GroupBoxGPIO_MUX_CTRL.Name = "GroupBoxGPIO_MUX_CTRL"
        Me.GroupBoxGPIO_MUX_CTRL.Size = New System.Drawing.Size(300, 238)
        Me.GroupBoxGPIO_MUX_CTRL.Text = "GPIO_MUX_CTRL"
        'TextBoxLabelGPIO_MUX_CTRLResponseData
        Me.TextBoxLabelGPIO_MUX_CTRLResponseData.Location = New System.Drawing.Point(1044, 183)
        Me.TextBoxLabelGPIO_MUX_CTRLResponseData.Name = "TextBoxLabelGPIO_MUX_CTRLResponseData"
        Me.TextBoxLabelGPIO_MUX_CTRLResponseData.Size = New System.Drawing.Size(100, 20)
        'TextBoxGPIO_MUX_CTRLGPIOPinNumber
        Me.TextBoxGPIO_MUX_CTRLGPIOPinNumber.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxGPIO_MUX_CTRLGPIOPinNumber.Name = "TextBoxGPIO_MUX_CTRLGPIOPinNumber"
        Me.TextBoxGPIO_MUX_CTRLGPIOPinNumber.Size = New System.Drawing.Size(100, 20)
        'LabelGPIO_MUX_CTRLResponseData
        Me.LabelGPIO_MUX_CTRLResponseData.Location = New System.Drawing.Point(112, 16)
        Me.LabelGPIO_MUX_CTRLResponseData.Name = "LabelGPIO_MUX_CTRLResponseData"
        Me.LabelGPIO_MUX_CTRLResponseData.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLResponseData.Text = "GPIO_MUX_CTRL Response Data"
        'LabelGPIO_MUX_CTRLGPIOPinNumber
        Me.LabelGPIO_MUX_CTRLGPIOPinNumber.Location = New System.Drawing.Point(6, 40)
        Me.LabelGPIO_MUX_CTRLGPIOPinNumber.Name = "LabelGPIO_MUX_CTRLGPIOPinNumber"
        Me.LabelGPIO_MUX_CTRLGPIOPinNumber.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLGPIOPinNumber.Text = "GPIO_MUX_CTRLGPIO Pin Number"
        'ComboBoxGPIO_MUX_CTRLGPIOPort
        Me.ComboBoxGPIO_MUX_CTRLGPIOPort.Location = New System.Drawing.Point(122, 40)
        Me.ComboBoxGPIO_MUX_CTRLGPIOPort.Name = "ComboBoxGPIO_MUX_CTRLGPIOPort"
        Me.ComboBoxGPIO_MUX_CTRLGPIOPort.Size = New System.Drawing.Size(120, 21)
        'TextBoxGPIO_MUX_CTRLGPIOData
        Me.TextBoxGPIO_MUX_CTRLGPIOData.Location = New System.Drawing.Point(6, 65)
        Me.TextBoxGPIO_MUX_CTRLGPIOData.Name = "TextBoxGPIO_MUX_CTRLGPIOData"
        Me.TextBoxGPIO_MUX_CTRLGPIOData.Size = New System.Drawing.Size(100, 20)
        'LabelGPIO_MUX_CTRLGPIOData
        Me.LabelGPIO_MUX_CTRLGPIOData.Location = New System.Drawing.Point(112, 65)
        Me.LabelGPIO_MUX_CTRLGPIOData.Name = "LabelGPIO_MUX_CTRLGPIOData"
        Me.LabelGPIO_MUX_CTRLGPIOData.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLGPIOData.Text = "GPIO_MUX_CTRLGPIO Data"
        'ButtonGPIO_MUX_CTRL
        Me.ButtonGPIO_MUX_CTRL.Location = New System.Drawing.Point(6, 89)
        Me.ButtonGPIO_MUX_CTRL.Name = "ButtonGPIO_MUX_CTRL"
        Me.ButtonGPIO_MUX_CTRL.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGPIO_MUX_CTRL.Text = "GPIO_MUX_CTRL"
        'RadioButtonGPIO_MUX_CTRLRead
        Me.RadioButtonGPIO_MUX_CTRLRead.Location = New System.Drawing.Point(112, 89)
        Me.RadioButtonGPIO_MUX_CTRLRead.Name = "RadioButtonGPIO_MUX_CTRLRead"
        Me.RadioButtonGPIO_MUX_CTRLRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPIO_MUX_CTRLRead.Text = "GPIO_MUX_CTRL Read"
        'RadioButtonGPIO_MUX_CTRLWrite
        Me.RadioButtonGPIO_MUX_CTRLWrite.Location = New System.Drawing.Point(6, 116)
        Me.RadioButtonGPIO_MUX_CTRLWrite.Name = "RadioButtonGPIO_MUX_CTRLWrite"
        Me.RadioButtonGPIO_MUX_CTRLWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPIO_MUX_CTRLWrite.Text = "GPIO_MUX_CTRL Write"
        'RadioButtonGPIO_MUX_CTRLConfigure
        Me.RadioButtonGPIO_MUX_CTRLConfigure.Location = New System.Drawing.Point(142, 116)
        Me.RadioButtonGPIO_MUX_CTRLConfigure.Name = "RadioButtonGPIO_MUX_CTRLConfigure"
        Me.RadioButtonGPIO_MUX_CTRLConfigure.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPIO_MUX_CTRLConfigure.Text = "GPIO_MUX_CTRL Configure"
        'GroupBoxGPIO_MUX_CTRLPinDirection
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Location = New System.Drawing.Point(922, 4)
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Name = "GroupBoxGPIO_MUX_CTRLPinDirection"
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Size = New System.Drawing.Size(300, 41)
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Text = "GPIO_MUX_CTRL Pin Direction"
        'TextBoxGPIO_MUX_CTRLIOMUXRegister
        Me.TextBoxGPIO_MUX_CTRLIOMUXRegister.Location = New System.Drawing.Point(6, 137)
        Me.TextBoxGPIO_MUX_CTRLIOMUXRegister.Name = "TextBoxGPIO_MUX_CTRLIOMUXRegister"
        Me.TextBoxGPIO_MUX_CTRLIOMUXRegister.Size = New System.Drawing.Size(100, 20)
        'LabelGPIO_MUX_CTRLIOMUXRegister
        Me.LabelGPIO_MUX_CTRLIOMUXRegister.Location = New System.Drawing.Point(112, 137)
        Me.LabelGPIO_MUX_CTRLIOMUXRegister.Name = "LabelGPIO_MUX_CTRLIOMUXRegister"
        Me.LabelGPIO_MUX_CTRLIOMUXRegister.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLIOMUXRegister.Text = "GPIO_MUX_CTRLIOMUX Register"
        'TextBoxGPIO_MUX_CTRLIOMUXInputCfg
        Me.TextBoxGPIO_MUX_CTRLIOMUXInputCfg.Location = New System.Drawing.Point(6, 161)
        Me.TextBoxGPIO_MUX_CTRLIOMUXInputCfg.Name = "TextBoxGPIO_MUX_CTRLIOMUXInputCfg"
        Me.TextBoxGPIO_MUX_CTRLIOMUXInputCfg.Size = New System.Drawing.Size(100, 20)
        'LabelGPIO_MUX_CTRLIOMUXInputCfg
        Me.LabelGPIO_MUX_CTRLIOMUXInputCfg.Location = New System.Drawing.Point(112, 161)
        Me.LabelGPIO_MUX_CTRLIOMUXInputCfg.Name = "LabelGPIO_MUX_CTRLIOMUXInputCfg"
        Me.LabelGPIO_MUX_CTRLIOMUXInputCfg.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLIOMUXInputCfg.Text = "GPIO_MUX_CTRLIOMUX Input Cfg"
        'TextBoxGPIO_MUX_CTRLIOMUXOutputCfg
        Me.TextBoxGPIO_MUX_CTRLIOMUXOutputCfg.Location = New System.Drawing.Point(6, 185)
        Me.TextBoxGPIO_MUX_CTRLIOMUXOutputCfg.Name = "TextBoxGPIO_MUX_CTRLIOMUXOutputCfg"
        Me.TextBoxGPIO_MUX_CTRLIOMUXOutputCfg.Size = New System.Drawing.Size(100, 20)
        'LabelGPIO_MUX_CTRLIOMUXOutputCfg
        Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg.Location = New System.Drawing.Point(112, 185)
        Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg.Name = "LabelGPIO_MUX_CTRLIOMUXOutputCfg"
        Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg.Size = New System.Drawing.Size(110, 16)
        Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg.Text = "GPIO_MUX_CTRLIOMUX Output Cfg"
        'RadioButtonGPIO_MUX_CTRLPinDirectionOutput
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput.Name = "RadioButtonGPIO_MUX_CTRLPinDirectionOutput"
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput.Text = "GPIO_MUX_CTRL Pin Direction Output"
        'RadioButtonGPIO_MUX_CTRLPinDirectionInput
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput.Name = "RadioButtonGPIO_MUX_CTRLPinDirectionInput"
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput.Text = "GPIO_MUX_CTRL Pin Direction Input"
        'ComboBoxGPIO_MUX_CTRLProcessor
        Me.ComboBoxGPIO_MUX_CTRLProcessor.Location = New System.Drawing.Point(6, 209)
        Me.ComboBoxGPIO_MUX_CTRLProcessor.Name = "ComboBoxGPIO_MUX_CTRLProcessor"
        Me.ComboBoxGPIO_MUX_CTRLProcessor.Size = New System.Drawing.Size(120, 21)
        'GroupBoxRDWR_STATIC_RAM
        Me.GroupBoxRDWR_STATIC_RAM.Location = New System.Drawing.Point(922, 49)
        Me.GroupBoxRDWR_STATIC_RAM.Name = "GroupBoxRDWR_STATIC_RAM"
        Me.GroupBoxRDWR_STATIC_RAM.Size = New System.Drawing.Size(300, 93)
        Me.GroupBoxRDWR_STATIC_RAM.Text = "RDWR_STATIC_RAM"
        'RadioButtonRDWR_STATIC_RAMRead
        Me.RadioButtonRDWR_STATIC_RAMRead.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonRDWR_STATIC_RAMRead.Name = "RadioButtonRDWR_STATIC_RAMRead"
        Me.RadioButtonRDWR_STATIC_RAMRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_STATIC_RAMRead.Text = "RDWR_STATIC_RAM Read"
        'RadioButtonRDWR_STATIC_RAMWrite
        Me.RadioButtonRDWR_STATIC_RAMWrite.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonRDWR_STATIC_RAMWrite.Name = "RadioButtonRDWR_STATIC_RAMWrite"
        Me.RadioButtonRDWR_STATIC_RAMWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_STATIC_RAMWrite.Text = "RDWR_STATIC_RAM Write"
        'ButtonRDWR_STATIC_RAM
        Me.ButtonRDWR_STATIC_RAM.Location = New System.Drawing.Point(6, 37)
        Me.ButtonRDWR_STATIC_RAM.Name = "ButtonRDWR_STATIC_RAM"
        Me.ButtonRDWR_STATIC_RAM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_STATIC_RAM.Text = "RDWR_STATIC_RAM"
        'TextBoxRDWR_STATIC_RAMData
        Me.TextBoxRDWR_STATIC_RAMData.Location = New System.Drawing.Point(112, 37)
        Me.TextBoxRDWR_STATIC_RAMData.Name = "TextBoxRDWR_STATIC_RAMData"
        Me.TextBoxRDWR_STATIC_RAMData.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_STATIC_RAMData
        Me.LabelRDWR_STATIC_RAMData.Location = New System.Drawing.Point(6, 64)
        Me.LabelRDWR_STATIC_RAMData.Name = "LabelRDWR_STATIC_RAMData"
        Me.LabelRDWR_STATIC_RAMData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_STATIC_RAMData.Text = "RDWR_STATIC_RAM Data"
        'ComboBoxRDWR_STATIC_RAM
        Me.ComboBoxRDWR_STATIC_RAM.Location = New System.Drawing.Point(122, 64)
        Me.ComboBoxRDWR_STATIC_RAM.Name = "ComboBoxRDWR_STATIC_RAM"
        Me.ComboBoxRDWR_STATIC_RAM.Size = New System.Drawing.Size(120, 21)
        'LabelFSACOther
        Me.LabelFSACOther.Location = New System.Drawing.Point(6, 87)
        Me.LabelFSACOther.Name = "LabelFSACOther"
        Me.LabelFSACOther.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACOther.Text = "FSAC Other"
        'ComboBoxFSACOther
        Me.ComboBoxFSACOther.Location = New System.Drawing.Point(122, 87)
        Me.ComboBoxFSACOther.Name = "ComboBoxFSACOther"
        Me.ComboBoxFSACOther.Size = New System.Drawing.Size(120, 21)
        'LabelFSACGroup
        Me.LabelFSACGroup.Location = New System.Drawing.Point(6, 112)
        Me.LabelFSACGroup.Name = "LabelFSACGroup"
        Me.LabelFSACGroup.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACGroup.Text = "FSAC Group"
        'ComboBoxFSACGroup
        Me.ComboBoxFSACGroup.Location = New System.Drawing.Point(122, 112)
        Me.ComboBoxFSACGroup.Name = "ComboBoxFSACGroup"
        Me.ComboBoxFSACGroup.Size = New System.Drawing.Size(120, 21)
        'LabelFSACOwner
        Me.LabelFSACOwner.Location = New System.Drawing.Point(6, 137)
        Me.LabelFSACOwner.Name = "LabelFSACOwner"
        Me.LabelFSACOwner.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACOwner.Text = "FSAC Owner"
        'ComboBoxFSACOwner
        Me.ComboBoxFSACOwner.Location = New System.Drawing.Point(122, 137)
        Me.ComboBoxFSACOwner.Name = "ComboBoxFSACOwner"
        Me.ComboBoxFSACOwner.Size = New System.Drawing.Size(120, 21)
        'RadioButtonRDWR_I2CWriteRead
        Me.RadioButtonRDWR_I2CWriteRead.Location = New System.Drawing.Point(122, 108)
        Me.RadioButtonRDWR_I2CWriteRead.Name = "RadioButtonRDWR_I2CWriteRead"
        Me.RadioButtonRDWR_I2CWriteRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_I2CWriteRead.Text = "Write then Read"
        'TextBoxRDWR_I2CReadLength
        Me.TextBoxRDWR_I2CReadLength.Location = New System.Drawing.Point(6, 129)
        Me.TextBoxRDWR_I2CReadLength.Name = "TextBoxRDWR_I2CReadLength"
        Me.TextBoxRDWR_I2CReadLength.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRDWR_I2CReadLength.Text = "0"
        'LabelRDWR_I2CReadLength
        Me.LabelRDWR_I2CReadLength.Location = New System.Drawing.Point(112, 129)
        Me.LabelRDWR_I2CReadLength.Name = "LabelRDWR_I2CReadLength"
        Me.LabelRDWR_I2CReadLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_I2CReadLength.Text = "Read Length (Dec)"
        'LabelFSACReserved
        Me.LabelFSACReserved.Location = New System.Drawing.Point(6, 162)
        Me.LabelFSACReserved.Name = "LabelFSACReserved"
        Me.LabelFSACReserved.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACReserved.Text = "FSAC Reserved"
        'ComboBoxFSACReserved
        Me.ComboBoxFSACReserved.Location = New System.Drawing.Point(122, 162)
        Me.ComboBoxFSACReserved.Name = "ComboBoxFSACReserved"
        Me.ComboBoxFSACReserved.Size = New System.Drawing.Size(120, 21)
        'ComboBoxRDWR_I2CBus
        Me.ComboBoxRDWR_I2CBus.Location = New System.Drawing.Point(6, 153)
        Me.ComboBoxRDWR_I2CBus.Name = "ComboBoxRDWR_I2CBus"
        Me.ComboBoxRDWR_I2CBus.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRDWR_I2CBus.Items.AddRange(New Object() {"00 - MCU", "01 - GPU"})
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.RadioButtonSTELEMRDELEMDecEntries)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.RadioButtonSTELEMRDELEMHexEntries)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMElementID)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMRecordNumber)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMOffset)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMLength)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMData)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMStatus)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.TextBoxSTELEMRDELEMDataLength)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMDataLength)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMElementID)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMRecordNumber)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMOffset)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMLength)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMData)
        Me.GroupBoxSTELEMRDELEM.Controls.Add(Me.LabelSTELEMRDELEMStatus)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSAC)
        Me.GroupBoxFSAC.Controls.Add(Me.ButtonFSAC)
        Me.GroupBoxFSAC.Controls.Add(Me.TextBoxFSACDataFromRadio)
        Me.GroupBoxFSAC.Controls.Add(Me.TextBoxFSACDataToRadio)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACDataToRadio)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACDataFromRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIDatafromRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIDatafromRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIDatatoRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIDatatoRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPINumberBits)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPINumberBits)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIStartBit)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIStartBit)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.RadioButtonRDWR_SPIRead)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.RadioButtonRDWR_SPIWrite)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIRegisterNumber)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.ButtonRDWR_SPI)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIRegisterNumber)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDReaderID)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDFile)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDLength)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDData)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.ButtonSMARTCARD)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDRecordOffset)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDReaderID)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDFile)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDRecordNunber)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDLength)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDData)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.LabelSMARTCARDRecordOffset)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDRecordNumber)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.ComboBoxSMARTCARD)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.ComboBoxRDWR_IOAction)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.ComboBoxRDWR_IOSignal)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.ButtonRDWR_IO)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.TextBoxRDWR_IOWriteData)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.TextBoxRDWR_IOResponseData)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.LabelRDWR_IOAction)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.LabelRDWR_IOSignal)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.LabelRDWR_IOWriteData)
        Me.GroupBoxRDWR_IO.Controls.Add(Me.LabelRDWR_IOResponseData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWrite)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ButtonRDWR_I2C)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CSlaveAddress)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CData)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CLength)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDDevice)
        Me.GroupBoxTST_MSD.Controls.Add(Me.TextBoxTST_MSDData)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ButtonTST_MSD)
        Me.GroupBoxTST_MSD.Controls.Add(Me.LabelTST_MSDData)
        Me.GroupBoxTST_MSD.Controls.Add(Me.ComboBoxTST_MSDParameter)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.TextBoxGPIO_MUX_CTRLGPIOPinNumber)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLResponseData)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLGPIOPinNumber)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.ComboBoxGPIO_MUX_CTRLGPIOPort)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.TextBoxGPIO_MUX_CTRLGPIOData)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLGPIOData)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.ButtonGPIO_MUX_CTRL)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.RadioButtonGPIO_MUX_CTRLRead)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.RadioButtonGPIO_MUX_CTRLWrite)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.RadioButtonGPIO_MUX_CTRLConfigure)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.TextBoxGPIO_MUX_CTRLIOMUXRegister)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLIOMUXRegister)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.TextBoxGPIO_MUX_CTRLIOMUXInputCfg)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLIOMUXInputCfg)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.TextBoxGPIO_MUX_CTRLIOMUXOutputCfg)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.LabelGPIO_MUX_CTRLIOMUXOutputCfg)
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Controls.Add(Me.RadioButtonGPIO_MUX_CTRLPinDirectionOutput)
        Me.GroupBoxGPIO_MUX_CTRLPinDirection.Controls.Add(Me.RadioButtonGPIO_MUX_CTRLPinDirectionInput)
        Me.GroupBoxGPIO_MUX_CTRL.Controls.Add(Me.ComboBoxGPIO_MUX_CTRLProcessor)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.RadioButtonRDWR_STATIC_RAMRead)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.RadioButtonRDWR_STATIC_RAMWrite)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.ButtonRDWR_STATIC_RAM)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.TextBoxRDWR_STATIC_RAMData)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.LabelRDWR_STATIC_RAMData)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.ComboBoxRDWR_STATIC_RAM)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACOther)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACOther)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACGroup)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACGroup)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACOwner)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACOwner)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.RadioButtonRDWR_I2CWriteRead)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.TextBoxRDWR_I2CReadLength)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.LabelRDWR_I2CReadLength)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACReserved)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACReserved)
        Me.GroupBoxRDWR_I2C.Controls.Add(Me.ComboBoxRDWR_I2CBus)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxSTELEMRDELEM)
        Me.Controls.Add(Me.ButtonRDELEM)
        Me.Controls.Add(Me.ButtonSTELEM)
        Me.Controls.Add(Me.GroupBoxFSAC)
        Me.Controls.Add(Me.GroupBoxRDWR_SPI)
        Me.Controls.Add(Me.GroupBoxSMARTCARD)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBoxRDWR_IO)
        Me.Controls.Add(Me.GroupBoxRDWR_I2C)
        Me.Controls.Add(Me.GroupBoxTST_MSD)
        Me.Controls.Add(Me.GroupBoxGPIO_MUX_CTRL)
        Me.Controls.Add(Me.TextBoxLabelGPIO_MUX_CTRLResponseData)
        Me.Controls.Add(Me.GroupBoxGPIO_MUX_CTRLPinDirection)
        Me.Controls.Add(Me.GroupBoxRDWR_STATIC_RAM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3GSM_GSM_2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
