' Declares the form's status rich text box as part of the partial form class.
Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel
Imports VB = Microsoft.VisualBasic

Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "


    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this box's events.
    ''' </summary>
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox


#End Region

End Class
