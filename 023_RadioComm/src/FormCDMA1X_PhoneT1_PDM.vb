' Partial Windows Forms form class contributing only a component container field.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_PhoneT1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
#End Region 

End Class
