Partial Public Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form

#Region "CONTROL WIRELESS LAN SOFTWARE COMMANDS"

#Region "FORM DESIGN"

#End Region

#End Region

End Class
