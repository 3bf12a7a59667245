Partial Class Form3GSM_GSM_2
    Inherits System.Windows.Forms.Form

End Class
