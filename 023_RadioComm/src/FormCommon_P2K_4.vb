' Declares the controls of a Windows Forms form, grouped into sections: flip open, closed and get
' buttons; an STELEM/RDELEM group with element ID, record number, offset, length, data, data
' length and status fields; RDWR_I2C, RDWR_SPI and RDWR_STATIC_RAM groups; and an RTCC group with
' day and time. Every field is Public WithEvents, so any code holding a reference to the form can
' read or replace a control. Methods that bind to a field through a Handles clause are re-attached
' to the new control whenever that field is assigned.
Partial Friend Class FormCommon_P2K_4
    Inherits System.Windows.Forms.Form
    Public WithEvents ButtonFLIPClosed As System.Windows.Forms.Button
    Public WithEvents ButtonFLIPOpen As System.Windows.Forms.Button
    Public WithEvents ButtonFLIPGet As System.Windows.Forms.Button
    Public WithEvents GroupBoxSTELEMRDELEM As System.Windows.Forms.GroupBox
    Public WithEvents ButtonRDELEM As System.Windows.Forms.Button
    Public WithEvents ButtonSTELEM As System.Windows.Forms.Button
    ''' <summary>
    ''' These two radio buttons pick whether the STELEM/RDELEM entries are decimal or hex. Windows
    ''' Forms lets only one of them be checked at a time only if both sit in the same container with
    ''' AutoCheck on.
    ''' </summary>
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
    Public WithEvents GroupBoxRDWR_I2C As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRDWR_I2CReadLength As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_I2CReadLength As System.Windows.Forms.Label
    ''' <summary>
    ''' The WriteRead, Read and Write radio buttons choose the I2C mode. Shared-container
    ''' exclusivity applies to them the same way as the entry-format pair.
    ''' </summary>
    Public WithEvents RadioButtonRDWR_I2CWriteRead As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The I2C bus is chosen from a ComboBox, so the choices come from its item list rather than
    ''' free text.
    ''' </summary>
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
    Public WithEvents GroupBoxRDWR_SPI As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRDWR_SPIDatafromRadio As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIDatafromRadio As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_SPIDatatoRadio As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIDatatoRadio As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_SPIMask As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_SPIMask As System.Windows.Forms.Label
    Public WithEvents RadioButtonRDWR_SPIRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_SPIWrite As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRDWR_SPIRegisterNumber As System.Windows.Forms.TextBox
    Public WithEvents ButtonRDWR_SPI As System.Windows.Forms.Button
    Public WithEvents LabelRDWR_SPIRegisterNumber As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_STATIC_RAM As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox selects the static RAM target, together with the Read and Write radio buttons
    ''' below it.
    ''' </summary>
    Public WithEvents ComboBoxRDWR_STATIC_RAM As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonRDWR_STATIC_RAMRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_STATIC_RAMWrite As System.Windows.Forms.RadioButton
    Public WithEvents ButtonRDWR_STATIC_RAM As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_STATIC_RAMData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_STATIC_RAMData As System.Windows.Forms.Label
    Public WithEvents GroupBoxRTCC As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRTCCSet As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRTCCGet As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRTCCDay As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRTCCTime As System.Windows.Forms.TextBox
    Public WithEvents ButtonRTCC As System.Windows.Forms.Button
    Public WithEvents LabelRTCCTime As System.Windows.Forms.Label
    Public WithEvents LabelRTCCDay As System.Windows.Forms.Label
End Class
