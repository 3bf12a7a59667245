Public Class FormPhoneTree

    Private Sub ButtonNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewFolder.Click
    End Sub

    ''' <summary>
    ''' The selection was already sent to the main window when the node was selected, so OK only
    ''' needs to close.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Cancel undoes that pick: the main window's directory, file name and macro list are all
        ' cleared.
        FormMainPtr.TextBoxPhoneDirectory.Text = ""
        FormMainPtr.TextBoxPhoneFileName.Text = ""
        FormMainPtr.ComboBoxMacroFileName.Items.Clear()
        Me.Close()
    End Sub

    Private Sub TreeViewPhone_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPhone.AfterSelect
        Try
            ExpandPhoneTreeview(FormPhoneTreePtr.TreeViewPhone)
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
        End Try
    End Sub

    Private Sub TreeViewPhone_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewPhone.MouseDown
        Try
            'Set the Mouse Selection point in the Common so that we can also read that within the capitalized item which may need tokens set
            TVMouseSelection = FormPhoneTreePtr.TreeViewPhone.GetNodeAt(e.X, e.Y)
            ' GetNodeAt returns Nothing when the click misses every node, so leave before
            ' GetSourceInfo runs.
            If IsNothing(TVMouseSelection) Then
                Exit Sub
            End If
            GetSourceInfo(sender)
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
        End Try
    End Sub
    Private Sub ExpandPhoneTreeview(ByVal TV As TreeView)
        'Id the selected node as something which was selected by the user
        Try
            If Not TV.SelectedNode Is Nothing Then
                Dim PhonePath As String
                PhonePath = TV.SelectedNode.FullPath 'store the fullpath in a local variable
                ' FullPath joins node texts with a backslash; the phone path uses its own
                ' delimiter instead, so parts a and b become a, PhoneDelimiter, b.
                PhonePath = Join(Split(PhonePath, "\"), PhoneDelimiter) 'locally change the backslash to the phone delimiter
                SelectedPath = PhonePath
                SourcePath = PhonePath

                ' The tree and the main file list both receive the full path in Tag.
                TV.Tag = Mid(PhonePath, 1)
                FormMainPtr.ListViewPhoneFileList.Tag = Mid(PhonePath, 1)

                'Now read the phone and put that data into the listviewphone
                LoadListViewP2k(PhonePath)
            End If
        Catch ex As Exception
            Dim identifier As String = ""
            ErrorHandler(ex, identifier)
        End Try
    End Sub
End Class
