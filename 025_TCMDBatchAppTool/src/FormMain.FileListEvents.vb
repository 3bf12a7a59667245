Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Window Control Methods"


    'Clear the selected DataGrid
    Private Sub ToolStripMenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuDelete.Click

        Try

            ' Late-bound call: a sender whose owner tag is "File" edits the file grid, and any
            ' other owner goes to the conversion branch.
            If sender.owner.tag = "File" Then
                ' The count is read once before the loop, and each RemoveAt shrinks SelectedRows,
                ' so index 0 always points at a row that is still selected. Three selected rows
                ' give three passes.
                For y As Integer = 1 To (FormMainPtr.DataGridFileContents.SelectedRows.Count)
                    FormMainPtr.DataGridFileContents.Rows.RemoveAt(FormMainPtr.DataGridFileContents.SelectedRows(0).Index)
                Next
            Else
                For y As Integer = 1 To (FormMainPtr.DataGridViewConversionContents.SelectedRows.Count)
                    ' The file grid row at the conversion row's index is removed first, while the
                    ' conversion selection still points at it, so both tables lose the same
                    ' position.
                    FormMainPtr.DataGridFileContents.Rows.RemoveAt(FormMainPtr.DataGridViewConversionContents.SelectedRows(0).Index)
                    FormMainPtr.DataGridViewConversionContents.Rows.RemoveAt(FormMainPtr.DataGridViewConversionContents.SelectedRows(0).Index)
                Next
            End If

            ' Runs only after all removals are done, so it sees the final row count.
            ReNummberTables()

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

            RefreshConversionContentsTabPage()

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'Add a row to the DataGrid
    Private Sub ToolStripMenuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuAdd.Click

        Try
            ' The first cell gets the row count taken before the add, so with 3 rows the new row
            ' gets 3.
            FormMainPtr.DataGridFileContents.Rows.Add(FormMainPtr.DataGridFileContents.Rows.Count, "")

            ReNummberTables()

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

            RefreshConversionContentsTabPage()

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'If refresh PC button is clicked
    Private Sub ButtonRefreshPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshPC.Click

        Dim PCFileDirectory As String

        Try

            ' Cleared before the dialog, so if no folder comes back both boxes stay blank.
            FormMainPtr.TextBoxPCDirectory.Text = ""
            FormMainPtr.TextBoxPCFileName.Text = ""

            FolderBrowserDialogPtr.ShowDialog()
            PCFileDirectory = FolderBrowserDialogPtr.SelectedPath

            If PCFileDirectory <> "" Then
                ' The folder is processed before the text box is set, so the box only shows a
                ' folder whose scan did not throw.
                RecursiveFileProcessor.ProcessDirectory(PCFileDirectory)

                FormMainPtr.TextBoxPCDirectory.Text = PCFileDirectory

                'put it on the screen
                PopulateFileListView()
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'Refresh Phone File List
    Private Sub ButtonRefreshPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshPhone.Click, ButtonMacroRefreshPhone.Click

        Dim strError As String = ""
        Dim DebugStep As String = "Start"

        Try

            'disable buttons for operation
            FormMainPtr.ButtonRefreshPhone.Enabled = False
            ' Both refresh buttons are disabled so a second refresh cannot start mid-run, and
            ' Finally re-enables them on every path.
            FormMainPtr.ButtonMacroRefreshPhone.Enabled = False

            'Clear out text boxes
            FormMainPtr.TextBoxPhoneDirectory.Text = ""
            FormMainPtr.TextBoxPhoneFileName.Text = ""

            'Clear out combobox drops
            FormMainPtr.ComboBoxMacroFileName.Items.Clear()
            ' DebugStep records the last step reached, so the error report shows how far the
            ' refresh got.
            DebugStep = "e-num'd"

            'Clear anything on the status bar
            PrintStatus("NEW", 0)
            Model = FSACPtr.GetModel
            ' With no model there is nothing to list, and leaving here still runs Finally, which
            ' re-enables the buttons.
            If Model = "" Then Exit Sub

            DebugStep = "Got Model"

            'Clear out nodes in the treeview
            TreeViewClearNodes(FormPhoneTreePtr.TreeViewPhone)

            'Clear the phone file listview
            FormMainPtr.ListViewPhoneFileList.Items.Clear()

            DebugStep = "Loaded PC Files"

            'used to display context within subroutines
            FormPhoneTreePtr.LabelPhoneFolders.Text = "Pritatro Directories"

            'Fetch Phone List
            PrintStatus("Retriving Phone File List, Please Stand-by!", 3)
            'Call the Retrieve phone Files sub
            IntResponse = P2kRefresh()

            'Reset the status bar
            PrintStatus("NEW", 1)

            'display treeview
            FormPhoneTreePtr.ShowDialog()

            'Place selected folder in textbox1
            FormMainPtr.TextBoxPhoneDirectory.Text = SelectedPath

        Catch ex As Exception
            ' {0} is the separator character placed between the reported fields.
            ErrorHandler(ex, String.Format("Model= {1}{0}RDELEM_Model= {2}{0}DebugStep= {3}", ChrW(219), Model, strError, DebugStep), Nothing, Nothing)
        Finally
            FormMainPtr.ButtonRefreshPhone.Enabled = True
            FormMainPtr.ButtonMacroRefreshPhone.Enabled = True
            ' The show buttons are enabled after any refresh attempt, including an early exit or
            ' an error.
            FormMainPtr.ButtonShowPhone.Enabled = True
            FormMainPtr.ButtonMacroShowPhone.Enabled = True

            'make the mouse pointer the default arrow
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    'Show Phone File List
    Private Sub ButtonShowPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowPhone.Click, ButtonMacroShowPhone.Click

        Try

            'Clear out text boxes
            FormMainPtr.TextBoxPhoneDirectory.Text = ""
            FormMainPtr.TextBoxPhoneFileName.Text = ""

            'Clear out combobox drops
            FormMainPtr.ComboBoxMacroFileName.Items.Clear()

            ' This is modal, so SelectedPath is read only after the tree dialog closes.
            FormPhoneTreePtr.ShowDialog()

            'Place selected folder in textbox1
            FormMainPtr.TextBoxPhoneDirectory.Text = SelectedPath
            PrintStatus("NEW", 1)

        Catch ex As Exception
            Dim strError As String = ""
            ErrorHandler(ex, strError, Nothing, Nothing)
        End Try
    End Sub

    'If an item is selected in the PC List
    Private Sub ListViewPCFileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewPCFileList.SelectedIndexChanged

        ' Clearing Selected below raises this event again, and a missing FocusedItem ends in
        ' ErrorHandler.
        Try

            'Unselect the row
            FormMainPtr.ListViewPCFileList.FocusedItem.Selected = False

            'Get the row of the selected listview item
            Dim strValue As String = PCFilesArray(FormMainPtr.ListViewPCFileList.FocusedItem.Index)

            'place filename in text box
            FormMainPtr.TextBoxPCFileName.Text = strValue

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    'If an item is selected in the Phone file list
    Private Sub ListViewPhoneFileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewPhoneFileList.SelectedIndexChanged

        Try

            Dim strValue As String
            Dim strSelectedFileIndex As Integer

            'on selection change find out which file is selected

            Try
                ' FocusedItem is Nothing when no item has focus, and in that case the handler
                ' leaves quietly.
                strSelectedFileIndex = FormMainPtr.ListViewPhoneFileList.FocusedItem.Index
            Catch ex As Exception
                'do nothing
                Exit Sub
            End Try
            strValue = CType(FormMainPtr.ListViewPhoneFileList.Items.Item(strSelectedFileIndex).Tag, String)

            'Get the row of the listview item
            FormMainPtr.TextBoxPhoneFileName.Text = strValue
            ' The same name goes into the macro box, and the "File List" entry keeps play
            ' disabled.
            FormMainPtr.ComboBoxMacroFileName.Text = strValue

            'Enable run from file
            If FormMainPtr.ComboBoxMacroFileName.Text = "File List" Then
                FormMainPtr.ButtonPlayMacro.Enabled = False
            Else
                FormMainPtr.ButtonPlayMacro.Enabled = True
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
