Partial Class FormCDMA1X_FTM7
    Inherits System.Windows.Forms.Form

End Class
