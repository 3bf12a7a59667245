Option Strict Off
Option Explicit On

Partial Friend Class FormCDMA1X_FTM3
	Inherits System.Windows.Forms.Form
End Class
