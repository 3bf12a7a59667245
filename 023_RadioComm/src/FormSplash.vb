' The splash window that Show_Splash shows at start: it shows the name and RCVersion and
' hides itself after a few seconds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormSplash
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents TimerSplash As System.Windows.Forms.Timer

    Private Sub InitializeComponent()
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.TimerSplash = New System.Windows.Forms.Timer
        Me.lblProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.lblProductName.ForeColor = System.Drawing.Color.Blue
        Me.lblProductName.Location = New System.Drawing.Point(16, 24)
        Me.lblProductName.Size = New System.Drawing.Size(336, 48)
        Me.lblProductName.Text = "RadioComm"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVersion.Location = New System.Drawing.Point(16, 80)
        Me.lblVersion.Size = New System.Drawing.Size(336, 24)
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimerSplash.Interval = 3000
        Me.ClientSize = New System.Drawing.Size(368, 128)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblProductName, Me.lblVersion})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Name = "FormSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
    End Sub

    Private Sub FormSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & RCVersion
        TimerSplash.Enabled = True
    End Sub

    Private Sub TimerSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSplash.Tick
        TimerSplash.Enabled = False
        Me.Hide()
    End Sub
End Class
