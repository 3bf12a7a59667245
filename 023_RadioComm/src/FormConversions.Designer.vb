Partial Class FormConversions
	Inherits System.Windows.Forms.Form

    Public WithEvents lblResult11_4 As System.Windows.Forms.Label
    Public WithEvents frmDecTo11_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdUARFCN2Freq As System.Windows.Forms.Button
    Public WithEvents txtUARFCN2FreqChan As System.Windows.Forms.TextBox
    Public WithEvents txtUARFCN2Freq As System.Windows.Forms.TextBox
    Public WithEvents lblUARFCN2FreqRx As System.Windows.Forms.Label
    Public WithEvents lblUARFCN2Freq As System.Windows.Forms.Label
    Public WithEvents frmUARFCN2Freq As System.Windows.Forms.GroupBox
    Public WithEvents txtFreq2UARFCNResult As System.Windows.Forms.TextBox
    Public WithEvents txtFreq2UARFCNFreq As System.Windows.Forms.TextBox
    Public WithEvents lblFreq2UARFCNResult As System.Windows.Forms.Label
    Public WithEvents lblFreq2UARFCN As System.Windows.Forms.Label
    Public WithEvents frmFreq2UARFCN As System.Windows.Forms.GroupBox
    Public WithEvents frmHex2ASCII As System.Windows.Forms.GroupBox
    Public WithEvents txtHexToASCII As System.Windows.Forms.TextBox
    Public WithEvents cmdHexToASCII As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdClearHexToASCII As System.Windows.Forms.Button
    Public WithEvents cmdASCIIToHex As System.Windows.Forms.Button
    Public WithEvents cmdFreq2UARFCN As System.Windows.Forms.Button

    Friend WithEvents frmDecTo6_9 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo6_9 As System.Windows.Forms.Button
    Friend WithEvents lblResult6_9 As System.Windows.Forms.Label
    Friend WithEvents lblDec6_9 As System.Windows.Forms.Label
    Friend WithEvents frm6_9toDec As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo6_9Dec As System.Windows.Forms.Button
    Friend WithEvents lbl6_9Dec As System.Windows.Forms.Label
    Friend WithEvents lblResult6_9Dec As System.Windows.Forms.Label
    Friend WithEvents cmdClear6_9 As System.Windows.Forms.Button
    Friend WithEvents frmDecTo5_2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo5_2 As System.Windows.Forms.Button
    Friend WithEvents lblDec5_2 As System.Windows.Forms.Label
    Friend WithEvents lblResult5_2 As System.Windows.Forms.Label
    Friend WithEvents frm5_2ToDec As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo5_2Dec As System.Windows.Forms.Button
    Friend WithEvents lblResult5_2Dec As System.Windows.Forms.Label
    Friend WithEvents lbl5_2Dec As System.Windows.Forms.Label
    Friend WithEvents cmdClear5_2 As System.Windows.Forms.Button
    Friend WithEvents cmdClearUARFCN As System.Windows.Forms.Button
    Friend WithEvents frmBaseConv As System.Windows.Forms.GroupBox
    Friend WithEvents txtBaseConv As System.Windows.Forms.TextBox
    Friend WithEvents optBaseDec As System.Windows.Forms.RadioButton
    Friend WithEvents optBaseHex As System.Windows.Forms.RadioButton
    Friend WithEvents optBaseBin As System.Windows.Forms.RadioButton
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents frmSelectRange As System.Windows.Forms.GroupBox
    Friend WithEvents frmChan2Freq As System.Windows.Forms.GroupBox
    Friend WithEvents cmdChan2Freq As System.Windows.Forms.Button
    Friend WithEvents lblChan2Freq As System.Windows.Forms.Label
    Friend WithEvents lblChan2FreqRx As System.Windows.Forms.Label
    Friend WithEvents lblChan2FreqTx As System.Windows.Forms.Label
    Friend WithEvents frmFreq2Chan As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFreq2Chan As System.Windows.Forms.Button
    Friend WithEvents lblFreq2Chan As System.Windows.Forms.Label
    Friend WithEvents lblFreq2ChanResult As System.Windows.Forms.Label
    Friend WithEvents cmdClear11_4 As System.Windows.Forms.Button
    Friend WithEvents cmdClear4_11 As System.Windows.Forms.Button
    Friend WithEvents frm4_11ToDec As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo4_11Dec As System.Windows.Forms.Button
    Friend WithEvents lbl4_11Dec As System.Windows.Forms.Label
    Friend WithEvents lblResult4_11Dec As System.Windows.Forms.Label
    Friend WithEvents frm11_4ToDec As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo11_4Dec As System.Windows.Forms.Button
    Friend WithEvents lblResult11_4Dec As System.Windows.Forms.Label
    Friend WithEvents lbl11_4Dec As System.Windows.Forms.Label
    Friend WithEvents frmDecTo4_11 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo4_11 As System.Windows.Forms.Button
    Friend WithEvents lblResult4_11 As System.Windows.Forms.Label
    Friend WithEvents lblDec4_11 As System.Windows.Forms.Label
    Friend WithEvents cmdGo11_4 As System.Windows.Forms.Button
    Friend WithEvents lblDec11_4 As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
