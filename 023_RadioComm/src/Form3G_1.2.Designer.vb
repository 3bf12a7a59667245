Partial Class Form3G_1
    Inherits System.Windows.Forms.Form

End Class
