Partial Class Form3GSM_GSM_2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents GroupBoxSTELEMRDELEM As System.Windows.Forms.GroupBox
    Public WithEvents ButtonRDELEM As System.Windows.Forms.Button
    Public WithEvents ButtonSTELEM As System.Windows.Forms.Button
    Public WithEvents RadioButtonSTELEMRDELEMDecEntries As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonSTELEMRDELEMHexEntries As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxSTELEMRDELEMElementID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMOffset As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMLength As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMStatus As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSTELEMRDELEMDataLength As System.Windows.Forms.TextBox
    Public WithEvents LabelSTELEMRDELEMDataLength As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMElementID As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMRecordNumber As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMOffset As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMLength As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMData As System.Windows.Forms.Label
    Public WithEvents LabelSTELEMRDELEMStatus As System.Windows.Forms.Label
    Public WithEvents GroupBoxFSAC As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxFSAC As System.Windows.Forms.ComboBox
    Public WithEvents ButtonFSAC As System.Windows.Forms.Button
    Public WithEvents TextBoxFSACDataFromRadio As System.Windows.Forms.TextBox
    Public WithEvents TextBoxFSACDataToRadio As System.Windows.Forms.TextBox
    Public WithEvents LabelFSACDataToRadio As System.Windows.Forms.Label
    Public WithEvents LabelFSACDataFromRadio As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_SPI As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRDWR_SPIDatafromRadio As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIDatafromRadio As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_SPIDatatoRadio As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIDatatoRadio As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_SPINumberBits As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPINumberBits As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_SPIStartBit As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIStartBit As System.Windows.Forms.Label
    Public WithEvents RadioButtonRDWR_SPIRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_SPIWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_SPIRegisterNumber As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_SPI As System.Windows.Forms.Button
    Public WithEvents LabelRDWR_SPIRegisterNumber As System.Windows.Forms.Label
    Public WithEvents GroupBoxSMARTCARD As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxSMARTCARDReaderID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSMARTCARDFile As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSMARTCARDLength As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSMARTCARDData As System.Windows.Forms.TextBox
    Public WithEvents ButtonSMARTCARD As System.Windows.Forms.Button
    Public WithEvents TextBoxSMARTCARDRecordOffset As System.Windows.Forms.TextBox
    Public WithEvents LabelSMARTCARDReaderID As System.Windows.Forms.Label
    Public WithEvents LabelSMARTCARDFile As System.Windows.Forms.Label
    Public WithEvents LabelSMARTCARDRecordNunber As System.Windows.Forms.Label
    Public WithEvents LabelSMARTCARDLength As System.Windows.Forms.Label
    Public WithEvents LabelSMARTCARDData As System.Windows.Forms.Label
    Public WithEvents LabelSMARTCARDRecordOffset As System.Windows.Forms.Label
    Public WithEvents TextBoxSMARTCARDRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxSMARTCARD As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_IO As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxRDWR_IOAction As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxRDWR_IOSignal As System.Windows.Forms.ComboBox
    Public WithEvents ButtonRDWR_IO As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_IOWriteData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRDWR_IOResponseData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_IOAction As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_IOSignal As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_IOWriteData As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_IOResponseData As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_I2C As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_I2CRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_I2CWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_I2CSlaveAddress As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_I2C As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_I2CData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRDWR_I2CLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CSlaveAddress As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CData As System.Windows.Forms.Label
    Public WithEvents LabelRDWR_I2CLength As System.Windows.Forms.Label
    Public WithEvents GroupBoxTST_MSD As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_MSDDevice As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxTST_MSDData As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_MSD As System.Windows.Forms.Button
    Public WithEvents LabelTST_MSDData As System.Windows.Forms.Label
    Public WithEvents ComboBoxTST_MSDParameter As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxGPIO_MUX_CTRL As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxLabelGPIO_MUX_CTRLResponseData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGPIO_MUX_CTRLGPIOPinNumber As System.Windows.Forms.TextBox
    Public WithEvents LabelGPIO_MUX_CTRLResponseData As System.Windows.Forms.Label
    Public WithEvents LabelGPIO_MUX_CTRLGPIOPinNumber As System.Windows.Forms.Label
    Public WithEvents ComboBoxGPIO_MUX_CTRLGPIOPort As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxGPIO_MUX_CTRLGPIOData As System.Windows.Forms.TextBox
    Public WithEvents LabelGPIO_MUX_CTRLGPIOData As System.Windows.Forms.Label
    Public WithEvents ButtonGPIO_MUX_CTRL As System.Windows.Forms.Button
    Public WithEvents RadioButtonGPIO_MUX_CTRLRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPIO_MUX_CTRLWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPIO_MUX_CTRLConfigure As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxGPIO_MUX_CTRLPinDirection As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxGPIO_MUX_CTRLIOMUXRegister As System.Windows.Forms.TextBox
    Public WithEvents LabelGPIO_MUX_CTRLIOMUXRegister As System.Windows.Forms.Label
    Public WithEvents TextBoxGPIO_MUX_CTRLIOMUXInputCfg As System.Windows.Forms.TextBox
    Public WithEvents LabelGPIO_MUX_CTRLIOMUXInputCfg As System.Windows.Forms.Label
    Public WithEvents TextBoxGPIO_MUX_CTRLIOMUXOutputCfg As System.Windows.Forms.TextBox
    Public WithEvents LabelGPIO_MUX_CTRLIOMUXOutputCfg As System.Windows.Forms.Label
    Public WithEvents RadioButtonGPIO_MUX_CTRLPinDirectionOutput As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPIO_MUX_CTRLPinDirectionInput As System.Windows.Forms.RadioButton
    Public WithEvents ComboBoxGPIO_MUX_CTRLProcessor As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxRDWR_STATIC_RAM As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_STATIC_RAMRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_STATIC_RAMWrite As System.Windows.Forms.RadioButton
    Public WithEvents ButtonRDWR_STATIC_RAM As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_STATIC_RAMData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_STATIC_RAMData As System.Windows.Forms.Label
    Public WithEvents ComboBoxRDWR_STATIC_RAM As System.Windows.Forms.ComboBox
    Public WithEvents LabelFSACOther As System.Windows.Forms.Label
    Public WithEvents ComboBoxFSACOther As System.Windows.Forms.ComboBox
    Public WithEvents LabelFSACGroup As System.Windows.Forms.Label
    Public WithEvents ComboBoxFSACGroup As System.Windows.Forms.ComboBox
    Public WithEvents LabelFSACOwner As System.Windows.Forms.Label
    Public WithEvents ComboBoxFSACOwner As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonRDWR_I2CWriteRead As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_I2CReadLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CReadLength As System.Windows.Forms.Label
    Public WithEvents LabelFSACReserved As System.Windows.Forms.Label
    Public WithEvents ComboBoxFSACReserved As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxRDWR_I2CBus As System.Windows.Forms.ComboBox
End Class
