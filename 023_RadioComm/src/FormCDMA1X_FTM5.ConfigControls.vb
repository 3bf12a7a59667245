' Declares two buttons and a text box as WithEvents fields of the partial form class.
Option Strict Off
Option Explicit On


Partial Public Class FormCDMA1X_FTM5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents ButtonLoadConfig As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveConfig As System.Windows.Forms.Button
	Friend WithEvents txtDB As System.Windows.Forms.TextBox
#End Region
    
End Class
