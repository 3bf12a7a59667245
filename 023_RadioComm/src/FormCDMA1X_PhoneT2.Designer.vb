Partial Friend Class FormCDMA1X_PhoneT2
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdReadNVData As System.Windows.Forms.Button
    Public WithEvents chkNVWriteRamOrNV As System.Windows.Forms.CheckBox
    Public WithEvents chkNVWriteRestart As System.Windows.Forms.CheckBox
    Public WithEvents comboNVAccess As System.Windows.Forms.ComboBox
    Public WithEvents lblNVWriteoptions As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents lblnvwrite2 As System.Windows.Forms.Label
    Public WithEvents lblNVData As System.Windows.Forms.Label
    Public WithEvents frmNVWrite As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetDVTOptionGPSAntRad As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionGPSAntCond As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionDispBLOff As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionDispBLOn As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionChargOff As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionChargOn As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionBLOff As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionBLOn As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionVibOff As System.Windows.Forms.Button
    Public WithEvents cmdSetDVTOptionVibOn As System.Windows.Forms.Button
    Public WithEvents comboDVTOption As System.Windows.Forms.ComboBox
    Public WithEvents cmdSetDVTOption As System.Windows.Forms.Button
    Public WithEvents txtDVTData As System.Windows.Forms.TextBox
    Public WithEvents txtDVTOption As System.Windows.Forms.TextBox
    Public WithEvents lblSetDVTPreset As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents lblDVTData As System.Windows.Forms.Label
    Public WithEvents lblDVTOption As System.Windows.Forms.Label
    Public WithEvents frmSetDVTOption As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetGPIO As System.Windows.Forms.Button
    Public WithEvents cmdSetGPIOLow As System.Windows.Forms.Button
    Public WithEvents cmdSetGPIOHigh As System.Windows.Forms.Button
    Public WithEvents comboGPIO As System.Windows.Forms.ComboBox
    Public WithEvents lblGPIOState As System.Windows.Forms.Label
    Public WithEvents lblGetGPIO As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblSetGPIO As System.Windows.Forms.Label
    Public WithEvents frmGPIO As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetBaudRate As System.Windows.Forms.Button
    Public WithEvents comboSetBaudRate As System.Windows.Forms.ComboBox
    Public WithEvents frmSetBaudRate As System.Windows.Forms.GroupBox
    Public WithEvents cmdWriteHandoverFile As System.Windows.Forms.Button
    Public WithEvents cmdBrowseHandoverFile As System.Windows.Forms.Button
    Public WithEvents optDirect As System.Windows.Forms.RadioButton
    Public WithEvents OptHandover As System.Windows.Forms.RadioButton
    Public WithEvents txtHandoverFilename As System.Windows.Forms.TextBox
    Public WithEvents frmWriteHandover As System.Windows.Forms.GroupBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents frmRawData As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSendData As System.Windows.Forms.Button
    Friend WithEvents lblFromRadio As System.Windows.Forms.Label
    Friend WithEvents lblToRadio As System.Windows.Forms.Label
    Friend WithEvents frmSBI As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSBIExecute As System.Windows.Forms.Button
    Friend WithEvents lblSBIData As System.Windows.Forms.Label
    Friend WithEvents lblSBIMask As System.Windows.Forms.Label
    Friend WithEvents lblSBIRegister As System.Windows.Forms.Label
    Friend WithEvents lblSBIDevice As System.Windows.Forms.Label
    Friend WithEvents frmAutocycle As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAutocycle As System.Windows.Forms.Button
    Friend WithEvents lblAutocycle As System.Windows.Forms.Label
    Friend WithEvents frmPeek As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPoke As System.Windows.Forms.Button
    Friend WithEvents cmdPeek As System.Windows.Forms.Button
    Friend WithEvents lblPeekData As System.Windows.Forms.Label
    Friend WithEvents lblPeekLen As System.Windows.Forms.Label
    Friend WithEvents lblPeekAddress As System.Windows.Forms.Label
    Friend WithEvents frmSetDTMF As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetDTMF As System.Windows.Forms.Button
    Friend WithEvents frmGPIOTristate As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetGPIOLowTristate As System.Windows.Forms.Button
    Friend WithEvents comboGPIOTristate As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSetGPIOHighTristate As System.Windows.Forms.Button
    Friend WithEvents lblSetGPIOTristate As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdWriteNVData As System.Windows.Forms.Button

End Class
