Public Class FormAbout

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The labels are set once per load, so the text stays fixed while the dialog is open.
    ''' </summary>
    Private Sub formAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblVersion.Text = "Version " & FSEVersion & " "
        lblWarning.Text = " Warning: Pritatro Confidential Proprietary"
        lblCopyright.Text = FSECopyright.Copyright
    End Sub


    Private Sub FormAbout_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub
End Class
