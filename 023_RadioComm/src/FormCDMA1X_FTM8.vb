' The "FTM Intelli" page, which its tabs hide and show: a plain page with its caption.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormCDMA1X_FTM8
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblCaption As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.lblCaption = New System.Windows.Forms.Label
        Me.lblCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCaption.Location = New System.Drawing.Point(8, 8)
        Me.lblCaption.Size = New System.Drawing.Size(300, 20)
        Me.lblCaption.Text = "FTM Intelli"
        Me.ClientSize = New System.Drawing.Size(912, 536)
        Me.Controls.Add(Me.lblCaption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM8"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FTM Intelli"
    End Sub
End Class
