Partial Friend Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Assigning a WithEvents field moves any handlers bound with a Handles clause: the new control
    ''' gets them and the old one loses them. Setting it to Nothing leaves none attached. Renaming a
    ''' field here breaks every Handles clause that names it.
    ''' </summary>
    Public WithEvents RadioButtonRDWR_REGSubActionExisting As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGSubActionNew As System.Windows.Forms.RadioButton
    Public WithEvents ButtonRDWR_REG As System.Windows.Forms.Button
    Public WithEvents GroupBoxRDWR_REGAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_REGActionWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGActionRead As System.Windows.Forms.RadioButton
    Public WithEvents frmTstDisp As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDisplayColor As System.Windows.Forms.Button
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
    Public WithEvents ButtonDisplayPattern As System.Windows.Forms.Button
    Public WithEvents ButtonTST_DISPShift As System.Windows.Forms.Button
    Public WithEvents cmdSetTstDispExternal As System.Windows.Forms.Button
    Public WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
    Public WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOnFull As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOff As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPEnable As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPDisable As System.Windows.Forms.Button
    Public WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
    Public WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
    Public WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
    Public WithEvents ComboTstDisp As System.Windows.Forms.ComboBox
    Public WithEvents cmdTstDispPreset As System.Windows.Forms.Button
    Public WithEvents frmAD As System.Windows.Forms.GroupBox
    Public WithEvents ComboAD As System.Windows.Forms.ComboBox
    Public WithEvents cmdAD As System.Windows.Forms.Button
    Public WithEvents txtADData As System.Windows.Forms.TextBox
    Public WithEvents lblADData As System.Windows.Forms.Label
    Public WithEvents lblADParameter As System.Windows.Forms.Label
    Public WithEvents frmGpioTest As System.Windows.Forms.GroupBox
    Public WithEvents optGpioRead As System.Windows.Forms.RadioButton
    Public WithEvents optGpioWrite As System.Windows.Forms.RadioButton
    Public WithEvents comboGpioPort As System.Windows.Forms.ComboBox
    Public WithEvents txtGpioPinMask As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPinValues As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPortData As System.Windows.Forms.TextBox
    Public WithEvents cmdGpioExecute As System.Windows.Forms.Button
    Public WithEvents txtGpioPinDirection As System.Windows.Forms.TextBox
    Public WithEvents frmGPIO_TESTFormat As System.Windows.Forms.GroupBox
    Public WithEvents optGPIOBinary As System.Windows.Forms.RadioButton
    Public WithEvents optGPIOHex As System.Windows.Forms.RadioButton
    Public WithEvents optGpioConfigure As System.Windows.Forms.RadioButton
    Public WithEvents txtGPIOHexData As System.Windows.Forms.TextBox
    Public WithEvents lblGpioPort As System.Windows.Forms.Label
#End Region
End Class
