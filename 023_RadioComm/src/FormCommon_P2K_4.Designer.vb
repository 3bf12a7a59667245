Partial Class FormCommon_P2K_4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonBATTCalChargeCurr As System.Windows.Forms.Button
    Public WithEvents ButtonBATTCalBattCurr As System.Windows.Forms.Button
    Public WithEvents TextBoxBATTOutput As System.Windows.Forms.TextBox
    Public WithEvents TextBoxBATTInput As System.Windows.Forms.TextBox
    Public WithEvents ButtonBATTTTAChargerDet As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ButtonBATTWriteData As System.Windows.Forms.Button
    Public WithEvents ButtonBATTReadData As System.Windows.Forms.Button
    Public WithEvents GroupBoxFLIP As System.Windows.Forms.GroupBox
    Public WithEvents LineFLIP As System.Windows.Forms.Label
    Public WithEvents LabelFLIPState As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSBSDY_LCK As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSBSDY_LCKCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSBSDY_LCKStatus As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSBSDY_LCK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSBSDY_LCK As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSBSDY_LCKCode As System.Windows.Forms.Label
    Friend WithEvents LabelSBSDY_LCKStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSMARTCARD As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSMARTCARD As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSMARTCARDReaderID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDFile As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDRecordNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDLength As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSMARTCARD As System.Windows.Forms.Button
    Friend WithEvents TextBoxSMARTCARDRecordOffset As System.Windows.Forms.TextBox
    Friend WithEvents LabelSMARTCARDReaderID As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDFile As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDRecordNunber As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDLength As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDData As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDRecordOffset As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSTACK_DEBUG As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSTACK_DEBUGOutput As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSTACK_DEBUGInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelSTACK_DEBUGOutput As System.Windows.Forms.Label
    Friend WithEvents LabelSTACK_DEBUGInput As System.Windows.Forms.Label
    Friend WithEvents ButtonSTACK_DEBUG As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSWT_RF As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSWT_RFOn As System.Windows.Forms.Button
    Friend WithEvents ButtonSWT_RFOff As System.Windows.Forms.Button
    Friend WithEvents GroupBoxVERSION As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVERSION As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVERSION As System.Windows.Forms.Button
    Friend WithEvents TextBoxVERSION As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxVibrator As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVibratorOff As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorSecFull As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorPrimaryFull As System.Windows.Forms.Button
    Friend WithEvents ComboBoxRDWR_SPIDevice As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxFSAC As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFSACReserved As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACReserved As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACOther As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACOther As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACGroup As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACGroup As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACOwner As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACOwner As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFSAC As System.Windows.Forms.Button
    Friend WithEvents LabelFSACDataToRadio As System.Windows.Forms.Label
    Friend WithEvents LabelFSACDataFromRadio As System.Windows.Forms.Label
    Friend WithEvents GroupBoxINVM As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonINVM As System.Windows.Forms.Button


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBoxFSAC = New System.Windows.Forms.ComboBox
        Me.TextBoxFSACDataFromRadio = New System.Windows.Forms.TextBox
        Me.TextBoxFSACDataToRadio = New System.Windows.Forms.TextBox
        Me.ComboBoxINVM = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ButtonBATTCalChargeCurr = New System.Windows.Forms.Button
        Me.ButtonBATTCalBattCurr = New System.Windows.Forms.Button
        Me.TextBoxBATTOutput = New System.Windows.Forms.TextBox
        Me.TextBoxBATTInput = New System.Windows.Forms.TextBox
        Me.ButtonBATTTTAChargerDet = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonBATTWriteData = New System.Windows.Forms.Button
        Me.ButtonBATTReadData = New System.Windows.Forms.Button
        Me.GroupBoxFLIP = New System.Windows.Forms.GroupBox
        Me.LineFLIP = New System.Windows.Forms.Label
        Me.LabelFLIPState = New System.Windows.Forms.Label
        Me.GroupBoxSBSDY_LCK = New System.Windows.Forms.GroupBox
        Me.TextBoxSBSDY_LCKCode = New System.Windows.Forms.TextBox
        Me.TextBoxSBSDY_LCKStatus = New System.Windows.Forms.TextBox
        Me.ButtonSBSDY_LCK = New System.Windows.Forms.Button
        Me.ComboBoxSBSDY_LCK = New System.Windows.Forms.ComboBox
        Me.LabelSBSDY_LCKCode = New System.Windows.Forms.Label
        Me.LabelSBSDY_LCKStatus = New System.Windows.Forms.Label
        Me.GroupBoxSMARTCARD = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxSMARTCARD = New System.Windows.Forms.ComboBox
        Me.TextBoxSMARTCARDReaderID = New System.Windows.Forms.TextBox
        Me.TextBoxSMARTCARDFile = New System.Windows.Forms.TextBox
        Me.TextBoxSMARTCARDRecordNumber = New System.Windows.Forms.TextBox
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
        Me.GroupBoxSTACK_DEBUG = New System.Windows.Forms.GroupBox
        Me.TextBoxSTACK_DEBUGOutput = New System.Windows.Forms.TextBox
        Me.TextBoxSTACK_DEBUGInput = New System.Windows.Forms.TextBox
        Me.LabelSTACK_DEBUGOutput = New System.Windows.Forms.Label
        Me.LabelSTACK_DEBUGInput = New System.Windows.Forms.Label
        Me.ButtonSTACK_DEBUG = New System.Windows.Forms.Button
        Me.GroupBoxSWT_RF = New System.Windows.Forms.GroupBox
        Me.ButtonSWT_RFOn = New System.Windows.Forms.Button
        Me.ButtonSWT_RFOff = New System.Windows.Forms.Button
        Me.GroupBoxVERSION = New System.Windows.Forms.GroupBox
        Me.ComboBoxVERSION = New System.Windows.Forms.ComboBox
        Me.ButtonVERSION = New System.Windows.Forms.Button
        Me.TextBoxVERSION = New System.Windows.Forms.TextBox
        Me.GroupBoxVibrator = New System.Windows.Forms.GroupBox
        Me.ButtonVibratorOff = New System.Windows.Forms.Button
        Me.ButtonVibratorSecFull = New System.Windows.Forms.Button
        Me.ButtonVibratorPrimaryFull = New System.Windows.Forms.Button
        Me.ComboBoxRDWR_SPIDevice = New System.Windows.Forms.ComboBox
        Me.GroupBoxFSAC = New System.Windows.Forms.GroupBox
        Me.LabelFSACReserved = New System.Windows.Forms.Label
        Me.ComboBoxFSACReserved = New System.Windows.Forms.ComboBox
        Me.LabelFSACOther = New System.Windows.Forms.Label
        Me.ComboBoxFSACOther = New System.Windows.Forms.ComboBox
        Me.LabelFSACGroup = New System.Windows.Forms.Label
        Me.ComboBoxFSACGroup = New System.Windows.Forms.ComboBox
        Me.LabelFSACOwner = New System.Windows.Forms.Label
        Me.ComboBoxFSACOwner = New System.Windows.Forms.ComboBox
        Me.ButtonFSAC = New System.Windows.Forms.Button
        Me.LabelFSACDataToRadio = New System.Windows.Forms.Label
        Me.LabelFSACDataFromRadio = New System.Windows.Forms.Label
        Me.GroupBoxINVM = New System.Windows.Forms.GroupBox
        Me.ButtonINVM = New System.Windows.Forms.Button
        Me.ButtonFLIPClosed = New System.Windows.Forms.Button
        Me.ButtonFLIPOpen = New System.Windows.Forms.Button
        Me.ButtonFLIPGet = New System.Windows.Forms.Button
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
        Me.GroupBoxRDWR_SPI = New System.Windows.Forms.GroupBox
        Me.TextBoxRDWR_SPIDatafromRadio = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIDatafromRadio = New System.Windows.Forms.Label
        Me.TextBoxRDWR_SPIDatatoRadio = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIDatatoRadio = New System.Windows.Forms.Label
        Me.TextBoxRDWR_SPIMask = New System.Windows.Forms.TextBox
        Me.LabelRDWR_SPIMask = New System.Windows.Forms.Label
        Me.RadioButtonRDWR_SPIRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_SPIWrite = New System.Windows.Forms.RadioButton
        Me.TextBoxRDWR_SPIRegisterNumber = New System.Windows.Forms.TextBox
        Me.ButtonRDWR_SPI = New System.Windows.Forms.Button
        Me.LabelRDWR_SPIRegisterNumber = New System.Windows.Forms.Label
        Me.GroupBoxRDWR_STATIC_RAM = New System.Windows.Forms.GroupBox
        Me.ComboBoxRDWR_STATIC_RAM = New System.Windows.Forms.ComboBox
        Me.RadioButtonRDWR_STATIC_RAMRead = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_STATIC_RAMWrite = New System.Windows.Forms.RadioButton
        Me.ButtonRDWR_STATIC_RAM = New System.Windows.Forms.Button
        Me.TextBoxRDWR_STATIC_RAMData = New System.Windows.Forms.TextBox
        Me.LabelRDWR_STATIC_RAMData = New System.Windows.Forms.Label
        Me.GroupBoxRTCC = New System.Windows.Forms.GroupBox
        Me.RadioButtonRTCCSet = New System.Windows.Forms.RadioButton
        Me.RadioButtonRTCCGet = New System.Windows.Forms.RadioButton
        Me.TextBoxRTCCDay = New System.Windows.Forms.TextBox
        Me.TextBoxRTCCTime = New System.Windows.Forms.TextBox
        Me.ButtonRTCC = New System.Windows.Forms.Button
        Me.LabelRTCCTime = New System.Windows.Forms.Label
        Me.LabelRTCCDay = New System.Windows.Forms.Label
        Me.SuspendLayout()
        'ComboBoxFSAC
        Me.ComboBoxFSAC.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxFSAC.Name = "ComboBoxFSAC"
        Me.ComboBoxFSAC.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFSAC.Items.AddRange(New Object() {"Open File - Default", "Open File - Read Only", "Open File - Hidden", "Open File - Preload/System", "Open File - Volume", "Open File - Directory", "Open File - Archive", "Open File - NDIS (No Distribute)", "Read File", "Write File", "Seek File", "Close File", "Delete File", "Clear File - All Files - 00", "Clear File - Read Only Files - 01", "Clear File - Hidden Files - 02", "Clear File - Preload/System Files - 04", "Search File Request", "Search File Response", "File System AUF Version Support", "Get File Volumes", "Get Empty Volume Space", "FDI Reclaim"})
        'TextBoxFSACDataFromRadio
        Me.TextBoxFSACDataFromRadio.Location = New System.Drawing.Point(132, 16)
        Me.TextBoxFSACDataFromRadio.Name = "TextBoxFSACDataFromRadio"
        Me.TextBoxFSACDataFromRadio.Size = New System.Drawing.Size(100, 20)
        'TextBoxFSACDataToRadio
        Me.TextBoxFSACDataToRadio.Location = New System.Drawing.Point(6, 41)
        Me.TextBoxFSACDataToRadio.Name = "TextBoxFSACDataToRadio"
        Me.TextBoxFSACDataToRadio.Size = New System.Drawing.Size(100, 20)
        'ComboBoxINVM
        Me.ComboBoxINVM.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxINVM.Name = "ComboBoxINVM"
        Me.ComboBoxINVM.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxINVM.Items.AddRange(New Object() {"00 - Mstr Rst", "01 - Mstr Clr w/ LT (Old Mstr Clr)", "02 - Mstr Clr w/ LT & brew/kjava", "03 - Mstr Clr", "04 - Mstr Clr w/ brew/kjava", "05 - Mstr Clr w/ LT & brew/kjava & codes", "06 - Clr User Lock Code only", "07 - Clr Security Code only", "08 - Clr User Lock Code & Security Code"})
        'GroupBox6
        Me.GroupBox6.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 24)
        Me.GroupBox6.Text = "PROX"
        'ButtonBATTCalChargeCurr
        Me.ButtonBATTCalChargeCurr.Location = New System.Drawing.Point(1234, 14)
        Me.ButtonBATTCalChargeCurr.Name = "ButtonBATTCalChargeCurr"
        Me.ButtonBATTCalChargeCurr.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBATTCalChargeCurr.Text = "BATT Cal Charge Curr"
        'ButtonBATTCalBattCurr
        Me.ButtonBATTCalBattCurr.Location = New System.Drawing.Point(1340, 14)
        Me.ButtonBATTCalBattCurr.Name = "ButtonBATTCalBattCurr"
        Me.ButtonBATTCalBattCurr.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBATTCalBattCurr.Text = "BATT Cal Batt Curr"
        'TextBoxBATTOutput
        Me.TextBoxBATTOutput.Location = New System.Drawing.Point(1234, 41)
        Me.TextBoxBATTOutput.Name = "TextBoxBATTOutput"
        Me.TextBoxBATTOutput.Size = New System.Drawing.Size(100, 20)
        'TextBoxBATTInput
        Me.TextBoxBATTInput.Location = New System.Drawing.Point(1340, 41)
        Me.TextBoxBATTInput.Name = "TextBoxBATTInput"
        Me.TextBoxBATTInput.Size = New System.Drawing.Size(100, 20)
        'ButtonBATTTTAChargerDet
        Me.ButtonBATTTTAChargerDet.Location = New System.Drawing.Point(1234, 65)
        Me.ButtonBATTTTAChargerDet.Name = "ButtonBATTTTAChargerDet"
        Me.ButtonBATTTTAChargerDet.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBATTTTAChargerDet.Text = "BATTTTA Charger Det"
        'Label2
        Me.Label2.Location = New System.Drawing.Point(1340, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 16)
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command select" & "ion below or USB test commands will not function."
        'Label1
        Me.Label1.Location = New System.Drawing.Point(1234, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "Output:"
        'ButtonBATTWriteData
        Me.ButtonBATTWriteData.Location = New System.Drawing.Point(1350, 92)
        Me.ButtonBATTWriteData.Name = "ButtonBATTWriteData"
        Me.ButtonBATTWriteData.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBATTWriteData.Text = "BATT Write Data"
        'ButtonBATTReadData
        Me.ButtonBATTReadData.Location = New System.Drawing.Point(1234, 119)
        Me.ButtonBATTReadData.Name = "ButtonBATTReadData"
        Me.ButtonBATTReadData.Size = New System.Drawing.Size(100, 23)
        Me.ButtonBATTReadData.Text = "BATT Read Data"
        'GroupBoxFLIP
        Me.GroupBoxFLIP.Location = New System.Drawing.Point(4, 32)
        Me.GroupBoxFLIP.Name = "GroupBoxFLIP"
        Me.GroupBoxFLIP.Size = New System.Drawing.Size(300, 94)
        Me.GroupBoxFLIP.Text = "FLIP"
        'LineFLIP
        Me.LineFLIP.Location = New System.Drawing.Point(6, 16)
        Me.LineFLIP.Name = "LineFLIP"
        Me.LineFLIP.Size = New System.Drawing.Size(110, 16)
        Me.LineFLIP.Text = "FLIP"
        'LabelFLIPState
        Me.LabelFLIPState.Location = New System.Drawing.Point(122, 16)
        Me.LabelFLIPState.Name = "LabelFLIPState"
        Me.LabelFLIPState.Size = New System.Drawing.Size(110, 16)
        Me.LabelFLIPState.Text = "FLIP State"
        'GroupBoxSBSDY_LCK
        Me.GroupBoxSBSDY_LCK.Location = New System.Drawing.Point(4, 130)
        Me.GroupBoxSBSDY_LCK.Name = "GroupBoxSBSDY_LCK"
        Me.GroupBoxSBSDY_LCK.Size = New System.Drawing.Size(300, 91)
        Me.GroupBoxSBSDY_LCK.Text = "SBSDY_LCK"
        'TextBoxSBSDY_LCKCode
        Me.TextBoxSBSDY_LCKCode.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxSBSDY_LCKCode.Name = "TextBoxSBSDY_LCKCode"
        Me.TextBoxSBSDY_LCKCode.Size = New System.Drawing.Size(100, 20)
        'TextBoxSBSDY_LCKStatus
        Me.TextBoxSBSDY_LCKStatus.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxSBSDY_LCKStatus.Name = "TextBoxSBSDY_LCKStatus"
        Me.TextBoxSBSDY_LCKStatus.Size = New System.Drawing.Size(100, 20)
        'ButtonSBSDY_LCK
        Me.ButtonSBSDY_LCK.Location = New System.Drawing.Point(6, 40)
        Me.ButtonSBSDY_LCK.Name = "ButtonSBSDY_LCK"
        Me.ButtonSBSDY_LCK.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSBSDY_LCK.Text = "Execute"
        'ComboBoxSBSDY_LCK
        Me.ComboBoxSBSDY_LCK.Location = New System.Drawing.Point(112, 40)
        Me.ComboBoxSBSDY_LCK.Name = "ComboBoxSBSDY_LCK"
        Me.ComboBoxSBSDY_LCK.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Unlock Phone", "04 - Service Password", "05 - Verify SIM code", "06 - Verify Service Password", "07 - Reflash Enabled"})
        'LabelSBSDY_LCKCode
        Me.LabelSBSDY_LCKCode.Location = New System.Drawing.Point(6, 67)
        Me.LabelSBSDY_LCKCode.Name = "LabelSBSDY_LCKCode"
        Me.LabelSBSDY_LCKCode.Size = New System.Drawing.Size(110, 16)
        Me.LabelSBSDY_LCKCode.Text = "Code (Dec)"
        'LabelSBSDY_LCKStatus
        Me.LabelSBSDY_LCKStatus.Location = New System.Drawing.Point(122, 67)
        Me.LabelSBSDY_LCKStatus.Name = "LabelSBSDY_LCKStatus"
        Me.LabelSBSDY_LCKStatus.Size = New System.Drawing.Size(110, 16)
        Me.LabelSBSDY_LCKStatus.Text = "Status:"
        'GroupBoxSMARTCARD
        Me.GroupBoxSMARTCARD.Location = New System.Drawing.Point(4, 225)
        Me.GroupBoxSMARTCARD.Name = "GroupBoxSMARTCARD"
        Me.GroupBoxSMARTCARD.Size = New System.Drawing.Size(300, 180)
        Me.GroupBoxSMARTCARD.Text = "SMARTCARD"
        'Label3
        Me.Label3.Location = New System.Drawing.Point(1340, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "Input:"
        'ComboBoxSMARTCARD
        Me.ComboBoxSMARTCARD.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxSMARTCARD.Name = "ComboBoxSMARTCARD"
        Me.ComboBoxSMARTCARD.Size = New System.Drawing.Size(120, 21)
        'TextBoxSMARTCARDReaderID
        Me.TextBoxSMARTCARDReaderID.Location = New System.Drawing.Point(132, 16)
        Me.TextBoxSMARTCARDReaderID.Name = "TextBoxSMARTCARDReaderID"
        Me.TextBoxSMARTCARDReaderID.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDFile
        Me.TextBoxSMARTCARDFile.Location = New System.Drawing.Point(6, 41)
        Me.TextBoxSMARTCARDFile.Name = "TextBoxSMARTCARDFile"
        Me.TextBoxSMARTCARDFile.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDRecordNumber
        Me.TextBoxSMARTCARDRecordNumber.Location = New System.Drawing.Point(112, 41)
        Me.TextBoxSMARTCARDRecordNumber.Name = "TextBoxSMARTCARDRecordNumber"
        Me.TextBoxSMARTCARDRecordNumber.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDLength
        Me.TextBoxSMARTCARDLength.Location = New System.Drawing.Point(6, 65)
        Me.TextBoxSMARTCARDLength.Name = "TextBoxSMARTCARDLength"
        Me.TextBoxSMARTCARDLength.Size = New System.Drawing.Size(100, 20)
        'TextBoxSMARTCARDData
        Me.TextBoxSMARTCARDData.Location = New System.Drawing.Point(112, 65)
        Me.TextBoxSMARTCARDData.Name = "TextBoxSMARTCARDData"
        Me.TextBoxSMARTCARDData.Size = New System.Drawing.Size(100, 20)
        'ButtonSMARTCARD
        Me.ButtonSMARTCARD.Location = New System.Drawing.Point(6, 89)
        Me.ButtonSMARTCARD.Name = "ButtonSMARTCARD"
        Me.ButtonSMARTCARD.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSMARTCARD.Text = "SMARTCARD"
        'TextBoxSMARTCARDRecordOffset
        Me.TextBoxSMARTCARDRecordOffset.Location = New System.Drawing.Point(112, 89)
        Me.TextBoxSMARTCARDRecordOffset.Name = "TextBoxSMARTCARDRecordOffset"
        Me.TextBoxSMARTCARDRecordOffset.Size = New System.Drawing.Size(100, 20)
        'LabelSMARTCARDReaderID
        Me.LabelSMARTCARDReaderID.Location = New System.Drawing.Point(6, 116)
        Me.LabelSMARTCARDReaderID.Name = "LabelSMARTCARDReaderID"
        Me.LabelSMARTCARDReaderID.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDReaderID.Text = "SMARTCARD Reader ID"
        'LabelSMARTCARDFile
        Me.LabelSMARTCARDFile.Location = New System.Drawing.Point(122, 116)
        Me.LabelSMARTCARDFile.Name = "LabelSMARTCARDFile"
        Me.LabelSMARTCARDFile.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDFile.Text = "SMARTCARD File"
        'LabelSMARTCARDRecordNunber
        Me.LabelSMARTCARDRecordNunber.Location = New System.Drawing.Point(6, 136)
        Me.LabelSMARTCARDRecordNunber.Name = "LabelSMARTCARDRecordNunber"
        Me.LabelSMARTCARDRecordNunber.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDRecordNunber.Text = "SMARTCARD Record Nunber"
        'LabelSMARTCARDLength
        Me.LabelSMARTCARDLength.Location = New System.Drawing.Point(122, 136)
        Me.LabelSMARTCARDLength.Name = "LabelSMARTCARDLength"
        Me.LabelSMARTCARDLength.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDLength.Text = "SMARTCARD Length"
        'LabelSMARTCARDData
        Me.LabelSMARTCARDData.Location = New System.Drawing.Point(6, 156)
        Me.LabelSMARTCARDData.Name = "LabelSMARTCARDData"
        Me.LabelSMARTCARDData.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDData.Text = "SMARTCARD Data"
        'LabelSMARTCARDRecordOffset
        Me.LabelSMARTCARDRecordOffset.Location = New System.Drawing.Point(122, 156)
        Me.LabelSMARTCARDRecordOffset.Name = "LabelSMARTCARDRecordOffset"
        Me.LabelSMARTCARDRecordOffset.Size = New System.Drawing.Size(110, 16)
        Me.LabelSMARTCARDRecordOffset.Text = "SMARTCARD Record Offset"
        'GroupBoxSTACK_DEBUG
        Me.GroupBoxSTACK_DEBUG.Location = New System.Drawing.Point(4, 409)
        Me.GroupBoxSTACK_DEBUG.Name = "GroupBoxSTACK_DEBUG"
        Me.GroupBoxSTACK_DEBUG.Size = New System.Drawing.Size(300, 91)
        Me.GroupBoxSTACK_DEBUG.Text = "STACK_DEBUG"
        'TextBoxSTACK_DEBUGOutput
        Me.TextBoxSTACK_DEBUGOutput.Location = New System.Drawing.Point(6, 16)
        Me.TextBoxSTACK_DEBUGOutput.Name = "TextBoxSTACK_DEBUGOutput"
        Me.TextBoxSTACK_DEBUGOutput.Size = New System.Drawing.Size(100, 20)
        'TextBoxSTACK_DEBUGInput
        Me.TextBoxSTACK_DEBUGInput.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxSTACK_DEBUGInput.Name = "TextBoxSTACK_DEBUGInput"
        Me.TextBoxSTACK_DEBUGInput.Size = New System.Drawing.Size(100, 20)
        'LabelSTACK_DEBUGOutput
        Me.LabelSTACK_DEBUGOutput.Location = New System.Drawing.Point(6, 40)
        Me.LabelSTACK_DEBUGOutput.Name = "LabelSTACK_DEBUGOutput"
        Me.LabelSTACK_DEBUGOutput.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTACK_DEBUGOutput.Text = "Output:"
        'LabelSTACK_DEBUGInput
        Me.LabelSTACK_DEBUGInput.Location = New System.Drawing.Point(122, 40)
        Me.LabelSTACK_DEBUGInput.Name = "LabelSTACK_DEBUGInput"
        Me.LabelSTACK_DEBUGInput.Size = New System.Drawing.Size(110, 16)
        Me.LabelSTACK_DEBUGInput.Text = "Input:"
        'ButtonSTACK_DEBUG
        Me.ButtonSTACK_DEBUG.Location = New System.Drawing.Point(6, 60)
        Me.ButtonSTACK_DEBUG.Name = "ButtonSTACK_DEBUG"
        Me.ButtonSTACK_DEBUG.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSTACK_DEBUG.Text = "Execute"
        'GroupBoxSWT_RF
        Me.GroupBoxSWT_RF.Location = New System.Drawing.Point(310, 4)
        Me.GroupBoxSWT_RF.Name = "GroupBoxSWT_RF"
        Me.GroupBoxSWT_RF.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxSWT_RF.Text = "SWT_RF"
        'ButtonSWT_RFOn
        Me.ButtonSWT_RFOn.Location = New System.Drawing.Point(6, 16)
        Me.ButtonSWT_RFOn.Name = "ButtonSWT_RFOn"
        Me.ButtonSWT_RFOn.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSWT_RFOn.Text = "RF On"
        'ButtonSWT_RFOff
        Me.ButtonSWT_RFOff.Location = New System.Drawing.Point(112, 16)
        Me.ButtonSWT_RFOff.Name = "ButtonSWT_RFOff"
        Me.ButtonSWT_RFOff.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSWT_RFOff.Text = "RF Off"
        'GroupBoxVERSION
        Me.GroupBoxVERSION.Location = New System.Drawing.Point(310, 55)
        Me.GroupBoxVERSION.Name = "GroupBoxVERSION"
        Me.GroupBoxVERSION.Size = New System.Drawing.Size(300, 71)
        Me.GroupBoxVERSION.Text = "VERSION"
        'ComboBoxVERSION
        Me.ComboBoxVERSION.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxVERSION.Name = "ComboBoxVERSION"
        Me.ComboBoxVERSION.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxVERSION.Items.AddRange(New Object() {"9999 - (Manual Entry)", "0001 - Platform", "0002 - DSP", "0003 - Hardware", "0004 - Language Pack ID", "FFFF - Release Label", "1001 - GPS Chipset", "0006 - DRM Label", "2000 - AP Platform", "0007 - Preloaded Content", "0008 - AP Language Pack", "0009 - AP Setup", "110C - VST Language String", "110F - RF Chipset Version", "1200 - Bootloader", "110D - SPL/Stack Information"})
        'ButtonVERSION
        Me.ButtonVERSION.Location = New System.Drawing.Point(132, 16)
        Me.ButtonVERSION.Name = "ButtonVERSION"
        Me.ButtonVERSION.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVERSION.Text = "VERSION"
        'TextBoxVERSION
        Me.TextBoxVERSION.Location = New System.Drawing.Point(6, 43)
        Me.TextBoxVERSION.Name = "TextBoxVERSION"
        Me.TextBoxVERSION.Size = New System.Drawing.Size(100, 20)
        'GroupBoxVibrator
        Me.GroupBoxVibrator.Location = New System.Drawing.Point(310, 130)
        Me.GroupBoxVibrator.Name = "GroupBoxVibrator"
        Me.GroupBoxVibrator.Size = New System.Drawing.Size(300, 74)
        Me.GroupBoxVibrator.Text = "VIBRATOR"
        'ButtonVibratorOff
        Me.ButtonVibratorOff.Location = New System.Drawing.Point(6, 16)
        Me.ButtonVibratorOff.Name = "ButtonVibratorOff"
        Me.ButtonVibratorOff.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVibratorOff.Text = "Off"
        'ButtonVibratorSecFull
        Me.ButtonVibratorSecFull.Location = New System.Drawing.Point(112, 16)
        Me.ButtonVibratorSecFull.Name = "ButtonVibratorSecFull"
        Me.ButtonVibratorSecFull.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVibratorSecFull.Text = "Vibrator Sec Full"
        'ButtonVibratorPrimaryFull
        Me.ButtonVibratorPrimaryFull.Location = New System.Drawing.Point(6, 43)
        Me.ButtonVibratorPrimaryFull.Name = "ButtonVibratorPrimaryFull"
        Me.ButtonVibratorPrimaryFull.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVibratorPrimaryFull.Text = "Vibrator Primary Full"
        'ComboBoxRDWR_SPIDevice
        Me.ComboBoxRDWR_SPIDevice.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRDWR_SPIDevice.Name = "ComboBoxRDWR_SPIDevice"
        Me.ComboBoxRDWR_SPIDevice.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxRDWR_SPIDevice.Items.AddRange(New Object() {"99 - (Manual Entry)", "07 - SEAWEED", "08 - ALGAE", "09 - NEPTUNE", "0A - PCAP_AP", "0B - PCAP_BP", "0C - Harmony", "0D - FunLights", "0E - Polaris II", "10 - AUL", "11 - TransAAM"})
        'GroupBoxFSAC
        Me.GroupBoxFSAC.Location = New System.Drawing.Point(310, 208)
        Me.GroupBoxFSAC.Name = "GroupBoxFSAC"
        Me.GroupBoxFSAC.Size = New System.Drawing.Size(300, 191)
        Me.GroupBoxFSAC.Text = "FSAC"
        'LabelFSACReserved
        Me.LabelFSACReserved.Location = New System.Drawing.Point(112, 41)
        Me.LabelFSACReserved.Name = "LabelFSACReserved"
        Me.LabelFSACReserved.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACReserved.Text = "FSAC Reserved"
        'ComboBoxFSACReserved
        Me.ComboBoxFSACReserved.Location = New System.Drawing.Point(6, 65)
        Me.ComboBoxFSACReserved.Name = "ComboBoxFSACReserved"
        Me.ComboBoxFSACReserved.Size = New System.Drawing.Size(120, 21)
        'LabelFSACOther
        Me.LabelFSACOther.Location = New System.Drawing.Point(132, 65)
        Me.LabelFSACOther.Name = "LabelFSACOther"
        Me.LabelFSACOther.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACOther.Text = "FSAC Other"
        'ComboBoxFSACOther
        Me.ComboBoxFSACOther.Location = New System.Drawing.Point(6, 90)
        Me.ComboBoxFSACOther.Name = "ComboBoxFSACOther"
        Me.ComboBoxFSACOther.Size = New System.Drawing.Size(120, 21)
        'LabelFSACGroup
        Me.LabelFSACGroup.Location = New System.Drawing.Point(132, 90)
        Me.LabelFSACGroup.Name = "LabelFSACGroup"
        Me.LabelFSACGroup.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACGroup.Text = "FSAC Group"
        'ComboBoxFSACGroup
        Me.ComboBoxFSACGroup.Location = New System.Drawing.Point(6, 115)
        Me.ComboBoxFSACGroup.Name = "ComboBoxFSACGroup"
        Me.ComboBoxFSACGroup.Size = New System.Drawing.Size(120, 21)
        'LabelFSACOwner
        Me.LabelFSACOwner.Location = New System.Drawing.Point(132, 115)
        Me.LabelFSACOwner.Name = "LabelFSACOwner"
        Me.LabelFSACOwner.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACOwner.Text = "FSAC Owner"
        'ComboBoxFSACOwner
        Me.ComboBoxFSACOwner.Location = New System.Drawing.Point(6, 140)
        Me.ComboBoxFSACOwner.Name = "ComboBoxFSACOwner"
        Me.ComboBoxFSACOwner.Size = New System.Drawing.Size(120, 21)
        'ButtonFSAC
        Me.ButtonFSAC.Location = New System.Drawing.Point(132, 140)
        Me.ButtonFSAC.Name = "ButtonFSAC"
        Me.ButtonFSAC.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFSAC.Text = "FSAC"
        'LabelFSACDataToRadio
        Me.LabelFSACDataToRadio.Location = New System.Drawing.Point(6, 167)
        Me.LabelFSACDataToRadio.Name = "LabelFSACDataToRadio"
        Me.LabelFSACDataToRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACDataToRadio.Text = "FSAC Data To Radio"
        'LabelFSACDataFromRadio
        Me.LabelFSACDataFromRadio.Location = New System.Drawing.Point(122, 167)
        Me.LabelFSACDataFromRadio.Name = "LabelFSACDataFromRadio"
        Me.LabelFSACDataFromRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelFSACDataFromRadio.Text = "FSAC Data From Radio"
        'GroupBoxINVM
        Me.GroupBoxINVM.Location = New System.Drawing.Point(310, 403)
        Me.GroupBoxINVM.Name = "GroupBoxINVM"
        Me.GroupBoxINVM.Size = New System.Drawing.Size(300, 47)
        Me.GroupBoxINVM.Text = "INVM"
        'ButtonINVM
        Me.ButtonINVM.Location = New System.Drawing.Point(132, 16)
        Me.ButtonINVM.Name = "ButtonINVM"
        Me.ButtonINVM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonINVM.Text = "INVM"
        'ButtonFLIPClosed
        Me.ButtonFLIPClosed.Location = New System.Drawing.Point(6, 36)
        Me.ButtonFLIPClosed.Name = "ButtonFLIPClosed"
        Me.ButtonFLIPClosed.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPClosed.Text = "FLIP Closed"
        'ButtonFLIPOpen
        Me.ButtonFLIPOpen.Location = New System.Drawing.Point(112, 36)
        Me.ButtonFLIPOpen.Name = "ButtonFLIPOpen"
        Me.ButtonFLIPOpen.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPOpen.Text = "FLIP Open"
        'ButtonFLIPGet
        Me.ButtonFLIPGet.Location = New System.Drawing.Point(6, 63)
        Me.ButtonFLIPGet.Name = "ButtonFLIPGet"
        Me.ButtonFLIPGet.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFLIPGet.Text = "GET"
        'GroupBoxSTELEMRDELEM
        Me.GroupBoxSTELEMRDELEM.Location = New System.Drawing.Point(616, 4)
        Me.GroupBoxSTELEMRDELEM.Name = "GroupBoxSTELEMRDELEM"
        Me.GroupBoxSTELEMRDELEM.Size = New System.Drawing.Size(300, 197)
        Me.GroupBoxSTELEMRDELEM.Text = "STELEMRDELEM"
        'ButtonRDELEM
        Me.ButtonRDELEM.Location = New System.Drawing.Point(1234, 146)
        Me.ButtonRDELEM.Name = "ButtonRDELEM"
        Me.ButtonRDELEM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDELEM.Text = "RDELEM"
        'ButtonSTELEM
        Me.ButtonSTELEM.Location = New System.Drawing.Point(1340, 146)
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
        'GroupBoxRDWR_I2C
        Me.GroupBoxRDWR_I2C.Location = New System.Drawing.Point(616, 205)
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
        'GroupBoxRDWR_SPI
        Me.GroupBoxRDWR_SPI.Location = New System.Drawing.Point(922, 4)
        Me.GroupBoxRDWR_SPI.Name = "GroupBoxRDWR_SPI"
        Me.GroupBoxRDWR_SPI.Size = New System.Drawing.Size(300, 165)
        Me.GroupBoxRDWR_SPI.Text = "RDWR_SPI"
        'TextBoxRDWR_SPIDatafromRadio
        Me.TextBoxRDWR_SPIDatafromRadio.Location = New System.Drawing.Point(132, 16)
        Me.TextBoxRDWR_SPIDatafromRadio.Name = "TextBoxRDWR_SPIDatafromRadio"
        Me.TextBoxRDWR_SPIDatafromRadio.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIDatafromRadio
        Me.LabelRDWR_SPIDatafromRadio.Location = New System.Drawing.Point(6, 41)
        Me.LabelRDWR_SPIDatafromRadio.Name = "LabelRDWR_SPIDatafromRadio"
        Me.LabelRDWR_SPIDatafromRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIDatafromRadio.Text = "RDWR_SPI Datafrom Radio"
        'TextBoxRDWR_SPIDatatoRadio
        Me.TextBoxRDWR_SPIDatatoRadio.Location = New System.Drawing.Point(122, 41)
        Me.TextBoxRDWR_SPIDatatoRadio.Name = "TextBoxRDWR_SPIDatatoRadio"
        Me.TextBoxRDWR_SPIDatatoRadio.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIDatatoRadio
        Me.LabelRDWR_SPIDatatoRadio.Location = New System.Drawing.Point(6, 65)
        Me.LabelRDWR_SPIDatatoRadio.Name = "LabelRDWR_SPIDatatoRadio"
        Me.LabelRDWR_SPIDatatoRadio.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIDatatoRadio.Text = "RDWR_SPI Datato Radio"
        'TextBoxRDWR_SPIMask
        Me.TextBoxRDWR_SPIMask.Location = New System.Drawing.Point(122, 65)
        Me.TextBoxRDWR_SPIMask.Name = "TextBoxRDWR_SPIMask"
        Me.TextBoxRDWR_SPIMask.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_SPIMask
        Me.LabelRDWR_SPIMask.Location = New System.Drawing.Point(6, 89)
        Me.LabelRDWR_SPIMask.Name = "LabelRDWR_SPIMask"
        Me.LabelRDWR_SPIMask.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIMask.Text = "RDWR_SPI Mask"
        'RadioButtonRDWR_SPIRead
        Me.RadioButtonRDWR_SPIRead.Location = New System.Drawing.Point(122, 89)
        Me.RadioButtonRDWR_SPIRead.Name = "RadioButtonRDWR_SPIRead"
        Me.RadioButtonRDWR_SPIRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_SPIRead.Text = "RDWR_SPI Read"
        'RadioButtonRDWR_SPIWrite
        Me.RadioButtonRDWR_SPIWrite.Location = New System.Drawing.Point(6, 110)
        Me.RadioButtonRDWR_SPIWrite.Name = "RadioButtonRDWR_SPIWrite"
        Me.RadioButtonRDWR_SPIWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_SPIWrite.Text = "RDWR_SPI Write"
        'TextBoxRDWR_SPIRegisterNumber
        Me.TextBoxRDWR_SPIRegisterNumber.Location = New System.Drawing.Point(142, 110)
        Me.TextBoxRDWR_SPIRegisterNumber.Name = "TextBoxRDWR_SPIRegisterNumber"
        Me.TextBoxRDWR_SPIRegisterNumber.Size = New System.Drawing.Size(100, 20)
        'ButtonRDWR_SPI
        Me.ButtonRDWR_SPI.Location = New System.Drawing.Point(6, 134)
        Me.ButtonRDWR_SPI.Name = "ButtonRDWR_SPI"
        Me.ButtonRDWR_SPI.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_SPI.Text = "Execute"
        'LabelRDWR_SPIRegisterNumber
        Me.LabelRDWR_SPIRegisterNumber.Location = New System.Drawing.Point(112, 134)
        Me.LabelRDWR_SPIRegisterNumber.Name = "LabelRDWR_SPIRegisterNumber"
        Me.LabelRDWR_SPIRegisterNumber.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_SPIRegisterNumber.Text = "RDWR_SPI Register Number"
        'GroupBoxRDWR_STATIC_RAM
        Me.GroupBoxRDWR_STATIC_RAM.Location = New System.Drawing.Point(922, 173)
        Me.GroupBoxRDWR_STATIC_RAM.Name = "GroupBoxRDWR_STATIC_RAM"
        Me.GroupBoxRDWR_STATIC_RAM.Size = New System.Drawing.Size(300, 96)
        Me.GroupBoxRDWR_STATIC_RAM.Text = "RDWR_STATIC_RAM"
        'ComboBoxRDWR_STATIC_RAM
        Me.ComboBoxRDWR_STATIC_RAM.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxRDWR_STATIC_RAM.Name = "ComboBoxRDWR_STATIC_RAM"
        Me.ComboBoxRDWR_STATIC_RAM.Size = New System.Drawing.Size(120, 21)
        'RadioButtonRDWR_STATIC_RAMRead
        Me.RadioButtonRDWR_STATIC_RAMRead.Location = New System.Drawing.Point(132, 16)
        Me.RadioButtonRDWR_STATIC_RAMRead.Name = "RadioButtonRDWR_STATIC_RAMRead"
        Me.RadioButtonRDWR_STATIC_RAMRead.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_STATIC_RAMRead.Text = "RDWR_STATIC_RAM Read"
        'RadioButtonRDWR_STATIC_RAMWrite
        Me.RadioButtonRDWR_STATIC_RAMWrite.Location = New System.Drawing.Point(6, 41)
        Me.RadioButtonRDWR_STATIC_RAMWrite.Name = "RadioButtonRDWR_STATIC_RAMWrite"
        Me.RadioButtonRDWR_STATIC_RAMWrite.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRDWR_STATIC_RAMWrite.Text = "RDWR_STATIC_RAM Write"
        'ButtonRDWR_STATIC_RAM
        Me.ButtonRDWR_STATIC_RAM.Location = New System.Drawing.Point(142, 41)
        Me.ButtonRDWR_STATIC_RAM.Name = "ButtonRDWR_STATIC_RAM"
        Me.ButtonRDWR_STATIC_RAM.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRDWR_STATIC_RAM.Text = "RDWR_STATIC_RAM"
        'TextBoxRDWR_STATIC_RAMData
        Me.TextBoxRDWR_STATIC_RAMData.Location = New System.Drawing.Point(6, 68)
        Me.TextBoxRDWR_STATIC_RAMData.Name = "TextBoxRDWR_STATIC_RAMData"
        Me.TextBoxRDWR_STATIC_RAMData.Size = New System.Drawing.Size(100, 20)
        'LabelRDWR_STATIC_RAMData
        Me.LabelRDWR_STATIC_RAMData.Location = New System.Drawing.Point(112, 68)
        Me.LabelRDWR_STATIC_RAMData.Name = "LabelRDWR_STATIC_RAMData"
        Me.LabelRDWR_STATIC_RAMData.Size = New System.Drawing.Size(110, 16)
        Me.LabelRDWR_STATIC_RAMData.Text = "RDWR_STATIC_RAM Data"
        'GroupBoxRTCC
        Me.GroupBoxRTCC.Location = New System.Drawing.Point(922, 273)
        Me.GroupBoxRTCC.Name = "GroupBoxRTCC"
        Me.GroupBoxRTCC.Size = New System.Drawing.Size(300, 112)
        Me.GroupBoxRTCC.Text = "RTCC"
        'RadioButtonRTCCSet
        Me.RadioButtonRTCCSet.Location = New System.Drawing.Point(6, 16)
        Me.RadioButtonRTCCSet.Name = "RadioButtonRTCCSet"
        Me.RadioButtonRTCCSet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRTCCSet.Text = "RTCC Set"
        'RadioButtonRTCCGet
        Me.RadioButtonRTCCGet.Location = New System.Drawing.Point(142, 16)
        Me.RadioButtonRTCCGet.Name = "RadioButtonRTCCGet"
        Me.RadioButtonRTCCGet.Size = New System.Drawing.Size(130, 17)
        Me.RadioButtonRTCCGet.Text = "RTCC Get"
        'TextBoxRTCCDay
        Me.TextBoxRTCCDay.Location = New System.Drawing.Point(6, 37)
        Me.TextBoxRTCCDay.Name = "TextBoxRTCCDay"
        Me.TextBoxRTCCDay.Size = New System.Drawing.Size(100, 20)
        'TextBoxRTCCTime
        Me.TextBoxRTCCTime.Location = New System.Drawing.Point(112, 37)
        Me.TextBoxRTCCTime.Name = "TextBoxRTCCTime"
        Me.TextBoxRTCCTime.Size = New System.Drawing.Size(100, 20)
        'ButtonRTCC
        Me.ButtonRTCC.Location = New System.Drawing.Point(6, 61)
        Me.ButtonRTCC.Name = "ButtonRTCC"
        Me.ButtonRTCC.Size = New System.Drawing.Size(100, 23)
        Me.ButtonRTCC.Text = "RTCC"
        'LabelRTCCTime
        Me.LabelRTCCTime.Location = New System.Drawing.Point(112, 61)
        Me.LabelRTCCTime.Name = "LabelRTCCTime"
        Me.LabelRTCCTime.Size = New System.Drawing.Size(110, 16)
        Me.LabelRTCCTime.Text = "RTCC Time"
        'LabelRTCCDay
        Me.LabelRTCCDay.Location = New System.Drawing.Point(6, 88)
        Me.LabelRTCCDay.Name = "LabelRTCCDay"
        Me.LabelRTCCDay.Size = New System.Drawing.Size(110, 16)
        Me.LabelRTCCDay.Text = "RTCC Day"
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSAC)
        Me.GroupBoxFSAC.Controls.Add(Me.TextBoxFSACDataFromRadio)
        Me.GroupBoxFSAC.Controls.Add(Me.TextBoxFSACDataToRadio)
        Me.GroupBoxINVM.Controls.Add(Me.ComboBoxINVM)
        Me.GroupBoxFLIP.Controls.Add(Me.LineFLIP)
        Me.GroupBoxFLIP.Controls.Add(Me.LabelFLIPState)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.TextBoxSBSDY_LCKCode)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.TextBoxSBSDY_LCKStatus)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.ButtonSBSDY_LCK)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.ComboBoxSBSDY_LCK)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.LabelSBSDY_LCKCode)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.LabelSBSDY_LCKStatus)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.ComboBoxSMARTCARD)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDReaderID)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDFile)
        Me.GroupBoxSMARTCARD.Controls.Add(Me.TextBoxSMARTCARDRecordNumber)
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
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.TextBoxSTACK_DEBUGOutput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.TextBoxSTACK_DEBUGInput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.LabelSTACK_DEBUGOutput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.LabelSTACK_DEBUGInput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.ButtonSTACK_DEBUG)
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOn)
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOff)
        Me.GroupBoxVERSION.Controls.Add(Me.ComboBoxVERSION)
        Me.GroupBoxVERSION.Controls.Add(Me.ButtonVERSION)
        Me.GroupBoxVERSION.Controls.Add(Me.TextBoxVERSION)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorOff)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorSecFull)
        Me.GroupBoxVibrator.Controls.Add(Me.ButtonVibratorPrimaryFull)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.ComboBoxRDWR_SPIDevice)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACReserved)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACReserved)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACOther)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACOther)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACGroup)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACGroup)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACOwner)
        Me.GroupBoxFSAC.Controls.Add(Me.ComboBoxFSACOwner)
        Me.GroupBoxFSAC.Controls.Add(Me.ButtonFSAC)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACDataToRadio)
        Me.GroupBoxFSAC.Controls.Add(Me.LabelFSACDataFromRadio)
        Me.GroupBoxINVM.Controls.Add(Me.ButtonINVM)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPClosed)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPOpen)
        Me.GroupBoxFLIP.Controls.Add(Me.ButtonFLIPGet)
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
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIDatafromRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIDatafromRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIDatatoRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIDatatoRadio)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIMask)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIMask)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.RadioButtonRDWR_SPIRead)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.RadioButtonRDWR_SPIWrite)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.TextBoxRDWR_SPIRegisterNumber)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.ButtonRDWR_SPI)
        Me.GroupBoxRDWR_SPI.Controls.Add(Me.LabelRDWR_SPIRegisterNumber)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.ComboBoxRDWR_STATIC_RAM)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.RadioButtonRDWR_STATIC_RAMRead)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.RadioButtonRDWR_STATIC_RAMWrite)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.ButtonRDWR_STATIC_RAM)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.TextBoxRDWR_STATIC_RAMData)
        Me.GroupBoxRDWR_STATIC_RAM.Controls.Add(Me.LabelRDWR_STATIC_RAMData)
        Me.GroupBoxRTCC.Controls.Add(Me.RadioButtonRTCCSet)
        Me.GroupBoxRTCC.Controls.Add(Me.RadioButtonRTCCGet)
        Me.GroupBoxRTCC.Controls.Add(Me.TextBoxRTCCDay)
        Me.GroupBoxRTCC.Controls.Add(Me.TextBoxRTCCTime)
        Me.GroupBoxRTCC.Controls.Add(Me.ButtonRTCC)
        Me.GroupBoxRTCC.Controls.Add(Me.LabelRTCCTime)
        Me.GroupBoxRTCC.Controls.Add(Me.LabelRTCCDay)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.ButtonBATTCalChargeCurr)
        Me.Controls.Add(Me.ButtonBATTCalBattCurr)
        Me.Controls.Add(Me.TextBoxBATTOutput)
        Me.Controls.Add(Me.TextBoxBATTInput)
        Me.Controls.Add(Me.ButtonBATTTTAChargerDet)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonBATTWriteData)
        Me.Controls.Add(Me.ButtonBATTReadData)
        Me.Controls.Add(Me.GroupBoxFLIP)
        Me.Controls.Add(Me.GroupBoxSBSDY_LCK)
        Me.Controls.Add(Me.GroupBoxSMARTCARD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBoxSTACK_DEBUG)
        Me.Controls.Add(Me.GroupBoxSWT_RF)
        Me.Controls.Add(Me.GroupBoxVERSION)
        Me.Controls.Add(Me.GroupBoxVibrator)
        Me.Controls.Add(Me.GroupBoxFSAC)
        Me.Controls.Add(Me.GroupBoxINVM)
        Me.Controls.Add(Me.GroupBoxSTELEMRDELEM)
        Me.Controls.Add(Me.ButtonRDELEM)
        Me.Controls.Add(Me.ButtonSTELEM)
        Me.Controls.Add(Me.GroupBoxRDWR_I2C)
        Me.Controls.Add(Me.GroupBoxRDWR_SPI)
        Me.Controls.Add(Me.GroupBoxRDWR_STATIC_RAM)
        Me.Controls.Add(Me.GroupBoxRTCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCommon_P2K_4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub
End Class
