' Declares three public menu item fields on the main form, one for each baud rate named in the
' fields.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO

Partial Friend Class FormMDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods of this class handle these items' events through Handles clauses.
    ''' </summary>
    Public WithEvents MenuForceBaudRate19200 As System.Windows.Forms.MenuItem
    Public WithEvents MenuForceBaudRate38400 As System.Windows.Forms.MenuItem
    Public WithEvents MenuForceBaudRate115200 As System.Windows.Forms.MenuItem
End Class
