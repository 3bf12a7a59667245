' The About box (Help > About RadioComm), shaped like 019_FSE's FormAbout, showing RCVersion.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormAbout
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.lblProductName.ForeColor = System.Drawing.Color.Blue
        Me.lblProductName.Location = New System.Drawing.Point(16, 16)
        Me.lblProductName.Size = New System.Drawing.Size(336, 32)
        Me.lblProductName.Text = "RadioComm"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblVersion.Location = New System.Drawing.Point(16, 56)
        Me.lblVersion.Size = New System.Drawing.Size(336, 24)
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCopyright.Location = New System.Drawing.Point(16, 88)
        Me.lblCopyright.Size = New System.Drawing.Size(336, 16)
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOK.Location = New System.Drawing.Point(144, 116)
        Me.btnOK.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(368, 152)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblProductName, Me.lblVersion, Me.lblCopyright, Me.btnOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.Text = "About RadioComm"
    End Sub

    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & RCVersion
        If Not RCCopyright Is Nothing Then lblCopyright.Text = RCCopyright.Copyright
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub FormAbout_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'the one About box is kept and shown again on the next click
        e.Cancel = True
        Me.Hide()
    End Sub
End Class
