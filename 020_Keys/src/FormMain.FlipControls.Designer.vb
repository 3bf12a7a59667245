Option Compare Binary
Option Strict Off
Option Explicit On
Partial Class FormMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents ButtonFLIPClosed As System.Windows.Forms.Button
	Public WithEvents ButtonFLIPOpen As System.Windows.Forms.Button
    Public WithEvents cmdGetFlipState As System.Windows.Forms.Button
	Public WithEvents Label3GSMJogRocker As System.Windows.Forms.Label
#End Region 
End Class
