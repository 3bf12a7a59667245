Partial Class FormCDMA1X_P2K4
    Inherits System.Windows.Forms.Form

End Class
