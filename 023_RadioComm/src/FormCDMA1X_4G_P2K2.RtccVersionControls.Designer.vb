Friend Partial Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Public WithEvents lblGpioPinMask As System.Windows.Forms.Label
    Public WithEvents lblGpioPinValues As System.Windows.Forms.Label
    Public WithEvents lblGpioPortData As System.Windows.Forms.Label
    Public WithEvents LblGpioPinDirection As System.Windows.Forms.Label
    Public WithEvents lblGPIOHexData As System.Windows.Forms.Label
    Public WithEvents frmRTCC As System.Windows.Forms.GroupBox
    Public WithEvents lblRTCCTime As System.Windows.Forms.Label
    Public WithEvents cmdRTCCExecute As System.Windows.Forms.Button
    Public WithEvents txtRTCCTime As System.Windows.Forms.TextBox
    Public WithEvents txtRTCCDay As System.Windows.Forms.TextBox
    Public WithEvents OptRTCCRead As System.Windows.Forms.RadioButton
    Public WithEvents OptRTCCWrite As System.Windows.Forms.RadioButton
    Public WithEvents lblRTCCDay As System.Windows.Forms.Label
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents txtGetVersion As System.Windows.Forms.TextBox
    Public WithEvents cmdGetVersion As System.Windows.Forms.Button
    Public WithEvents ComboGetVersion As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxCLKSW As System.Windows.Forms.GroupBox
    Public WithEvents ButtonACCEL As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonCalThinpadClear As System.Windows.Forms.Button
    Public WithEvents ButtonCalThinpadAuto As System.Windows.Forms.Button
#End Region 
End Class
