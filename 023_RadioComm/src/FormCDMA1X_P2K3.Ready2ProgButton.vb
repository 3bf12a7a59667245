' Declares one button field on this partial form class, so the class's methods can handle its
' events through Handles clauses.
#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.ComponentModel

#End Region

Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' With WithEvents, assigning a new Button here moves any Handles-based wiring to that
    ''' instance.
    ''' </summary>
    Public WithEvents ButtonVERIFY_EFUSEReady2Prog As System.Windows.Forms.Button

#End Region

End Class 'FormCDMA1X_P2K3
