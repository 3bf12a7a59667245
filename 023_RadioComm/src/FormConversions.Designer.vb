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
End Class
