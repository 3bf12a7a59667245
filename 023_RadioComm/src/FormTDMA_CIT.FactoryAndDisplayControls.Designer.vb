Partial Friend Class FormTDMA_CIT
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
	Public WithEvents cmdTracActiveOfftoST As System.Windows.Forms.Button
	Public WithEvents cmdTracActiveSTtoOn As System.Windows.Forms.Button
	Public WithEvents cmdTracActiveOfftoOn As System.Windows.Forms.Button
	Public WithEvents frmTracActive As System.Windows.Forms.GroupBox
	Public WithEvents frmTstDisp As System.Windows.Forms.GroupBox
	Public WithEvents lblTstDispChooseDisp As System.Windows.Forms.Label
	Public WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
	Public WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
	Public WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
	Public WithEvents frmLeds As System.Windows.Forms.GroupBox
	Public WithEvents lblLongStatusMode As System.Windows.Forms.Label
	Public WithEvents chkKeypad As System.Windows.Forms.CheckBox
	Public WithEvents chkMainDisplay As System.Windows.Forms.CheckBox
	Public WithEvents chkCLIDisplay As System.Windows.Forms.CheckBox
	Public WithEvents lblLongStatusByte7 As System.Windows.Forms.Label
	Public WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
	Public WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
	Public WithEvents lblLongStatusByte0 As System.Windows.Forms.Label
	Public WithEvents chkRedLed As System.Windows.Forms.CheckBox
	Public WithEvents chkGreenLed As System.Windows.Forms.CheckBox
	Public WithEvents cmdSetTstDispExternal As System.Windows.Forms.Button
	Public WithEvents lblLongStatusByte1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents cmdTstDispAllPixelsOn As System.Windows.Forms.Button
	Public WithEvents cmdTstDispAllPixelsOff As System.Windows.Forms.Button
	Public WithEvents cmdTstDispCheckerboardA As System.Windows.Forms.Button
	Public WithEvents cmdTstDispCheckerboardB As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents frmLongStat As System.Windows.Forms.GroupBox
#End Region
End Class
