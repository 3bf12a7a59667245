Option Strict Off
Option Explicit On 
Imports System.Net.Sockets
Imports System.ComponentModel

Partial Public Class FormCDMA1X_FTM7
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

#End Region 
End Class
