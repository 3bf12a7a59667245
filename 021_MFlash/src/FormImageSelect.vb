''' <summary>
''' Collects two flash image paths in two text boxes, each filled by its own Browse button through
''' one shared file dialog. Loading the form adds two source options to the first device list and
''' fills the second path box from AllDeviceList. The OK and Cancel handlers do the same thing:
''' close the form.
''' </summary>
Public Class FormImageSelect
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub ButtonBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse1.Click
        ' The shared dialog gets its filter on every browse. The combined sbf/shx entry comes
        ' first, so it is the default filter.
        OpenFlashFileDialog.Filter = "sbf or shx files (*.sbf;*.shx)|*.sbf;*.shx|sbf Files (*.sbf)|*.sbf|shx Files (*.shx)|*.shx|All files|*.*"
        If OpenFlashFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            TextBoxImage1.Text = OpenFlashFileDialog.FileName
        End If
    End Sub

    Private Sub ButtonBrowse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse2.Click
        OpenFlashFileDialog.Filter = "sbf or shx files (*.sbf;*.shx)|*.sbf;*.shx|sbf Files (*.sbf)|*.sbf|shx Files (*.shx)|*.shx|All files|*.*"
        If OpenFlashFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            TextBoxImage2.Text = OpenFlashFileDialog.FileName
        End If
    End Sub

    Private Sub FormImageSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxDevice1.Items.AddRange(New Object() {"Flash File", "Flash Device"})
        TextBoxImage2.Text = AllDeviceList

    End Sub
End Class
