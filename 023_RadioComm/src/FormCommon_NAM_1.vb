' The "NAM 1" page, which its tabs hide and show: a plain page with its caption.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormCommon_NAM_1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblCaption As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.lblCaption = New System.Windows.Forms.Label
        Me.lblCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCaption.Location = New System.Drawing.Point(8, 8)
        Me.lblCaption.Size = New System.Drawing.Size(300, 20)
        Me.lblCaption.Text = "NAM 1"
        Me.ClientSize = New System.Drawing.Size(912, 536)
        Me.Controls.Add(Me.lblCaption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCommon_NAM_1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NAM 1"
    End Sub
End Class
