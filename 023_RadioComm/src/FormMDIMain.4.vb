#Region "Imports"
Imports System
Imports System.ComponentModel
Imports Microsoft.Win32
Imports DFSLICESLib
#End Region

Partial Friend Class FormMDIMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
