' Handles startup, shutdown and the UI events for loading, editing and saving batch files on the
' main form. On load it sets the title and size, then takes one of two paths depending on whether
' RunAs equals "RADIOCOMM", and both paths end in Initialize_App, which loads classes from
' FileSystem.dll and fills the lists and grids. Grid clicks store the clicked row in the shared
' SelectedGridRow, which the tab switch, copy and insert handlers read later. Copy builds the
' shared CopyData string; paste hands it to InsertFunctions and then clears it. Button and menu
' handlers route exceptions to ErrorHandler.
Imports System.IO
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Status log box that is made visible only on the non-RADIOCOMM startup path; its contents are
    ''' what the save-history button writes out.
    ''' </summary>
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox

    Private Sub cmdClearStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClearStatus.Click
        Try

            ' Both status routines get the same "CLEAR" message, so the shared and the local
            ' status displays are reset together.
            PrintStatus("CLEAR", 0)
            PrintStatusLocal("CLEAR", 0)

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub cmdSaveHistory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSaveHistory.Click
        Try
            With FormMainPtr
                ' Reads the status box through the shared FormMainPtr instance rather than Me and
                ' writes it out with SaveDisplayToFileRTF.
                SaveDisplayToFileRTF(.txtStatus, 3, "")
            End With
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String
        Try
            ' The version is stored in the shared field first so the title built on the next line
            ' can use it.
            TCMD_Batch_Application_ToolVersion = StripVersion()
            FormMainPtr.Text = "TCMD_Batch_Application_Tool v" & TCMD_Batch_Application_ToolVersion

            FormMainPtr.StartPosition = FormStartPosition.CenterScreen
            FormMainPtr.Width = 913
            FormMainPtr.Height = 732

            ' On the RADIOCOMM path a COMMP2K reference must come from Engine; Found is checked
            ' right after the call, and zero closes the form and returns before Initialize_App is
            ' reached.
            If RunAs = "RADIOCOMM" Then
                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
                If Found = 0 Then
                    IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                    FormMainPtr.Close()
                    Exit Sub
                End If
            Else
                ' Only the non-RADIOCOMM path shows the status box and its controls; under
                ' RADIOCOMM they keep their designer visibility.
                txtStatus.Visible = True
                optStatusSingleEntry.Visible = True
                optStatusMultipleEntry.Visible = True
                cmdClearStatus.Visible = True
                cmdSaveHistory.Visible = True
            End If

            ' Runs only after the mode checks succeed, because the failed COMMP2K lookup exits the
            ' sub before this line.
            Initialize_App()

        Catch ex As System.Exception
            s = ""
            ErrorHandler(ex, s, Nothing, Nothing)

        End Try

    End Sub

    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The SHUTDOWN mode is sent only when RunAs differs from "RADIOCOMM".
        If RunAs <> "RADIOCOMM" Then
            Call CommP2KPtr.SetCommMode("SHUTDOWN")
        End If
    End Sub

    ''' <summary>
    ''' Loads ClassStartUp, initializes it with Engine, then loads FSAC. Under RADIOCOMM both come
    ''' from the application path itself. Otherwise they come from a "dll" folder beside the path's
    ''' parent: with an app path of C:\Tools\App, GetDirectoryName gives C:\Tools and the DLL is
    ''' looked for in C:\Tools\dll.
    ''' </summary>
    Private Sub Initialize_App()
        Try
            If RunAs = "RADIOCOMM" Then
                ClassStartUpPtr = LoadDll(TCMD_Batch_Application_ToolAppPath, "FileSystem.dll", "ClassStartUp")
                Call ClassStartUpPtr.Initialize(Engine)
                FSACPtr = LoadDll(TCMD_Batch_Application_ToolAppPath, "FileSystem.dll", "FSAC")
            Else

                ClassStartUpPtr = LoadDll(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\dll", _
                                        "FileSystem.dll", "ClassStartUp")

                Call ClassStartUpPtr.Initialize(Engine)
                FSACPtr = LoadDll(IO.Path.GetDirectoryName(TCMD_Batch_Application_ToolAppPath) & "\dll", _
                                        "FileSystem.dll", "FSAC")
            End If

            ' The TCI list is loaded first because LoadTCMDCommands reads the text that
            ' ComboBoxTCIList now shows.
            LoadTCIList()
            LoadTCMDCommands(FormMainPtr.ComboBoxTCIList.Text)
            PolulateCollections()
            PopulateXmlControls()
            NewBatchFile()
            PrintStatusLocal("CLEAR", 0)
            FormMainPtr.RichTextBoxUnsolicitedResponses.Text = ""
            FormMainPtr.RichTextBoxUnsolicitedResponsesASCII.Text = ""
            FormMainPtr.ListViewPCFileList.Items.Clear()
            FormMainPtr.GroupBoxTabRawData.BringToFront()
            ' Selecting index 0 needs at least one item in each combo; changing
            ' ComboBoxMacroFileName's index also raises its SelectedIndexChanged handler, which
            ' sets whether Play is enabled.
            FormMainPtr.ComboBoxMacroPlayLogging.SelectedIndex = 0
            FormMainPtr.ComboBoxMacroFileName.SelectedIndex = 0

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    ''' <summary>
    ''' Re-syncs the grids with SelectedGridRow when the user switches tabs. The switch is on the
    ''' tab caption text, so a renamed tab no longer matches any case.
    ''' </summary>
    Private Sub TabControlMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlMain.Click
        Dim RowToSelect As Integer

        ' Scrolls so the selected row sits five rows below the top where possible: row 12 makes
        ' row 7 the first one displayed, while row 3 gives Max(0, -2) = 0.
        RowToSelect = Math.Max(0, SelectedGridRow - 5)

        Select Case FormMainPtr.TabControlMain.SelectedTab.Text
            Case "File Contents"
                FormMainPtr.DataGridFileContents.ClearSelection()
                FormMainPtr.DataGridFileContents.Item(1, SelectedGridRow).Selected = True
                FormMainPtr.DataGridFileContents.FirstDisplayedScrollingRowIndex = RowToSelect

            Case "Conversion Contents (ASCII)"
                RefreshConversionContentsTabPage()
                FormMainPtr.DataGridViewConversionContents.ClearSelection()
                FormMainPtr.DataGridViewConversionContents.Item(1, SelectedGridRow).Selected = True
                FormMainPtr.DataGridViewConversionContents.FirstDisplayedScrollingRowIndex = RowToSelect

            ' The raw tab only needs a refresh, because it has no row selection to restore.
            Case "Raw Loaded File Contents"
                RefreshRawLoadedFileContentsTabPage()

        End Select

    End Sub

    Private Sub ComboBoxTCIList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTCIList.SelectedIndexChanged
        LoadTCMDCommands(FormMainPtr.ComboBoxTCIList.Text)
    End Sub

    Private Sub ComboBoxTCMDCommand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTCMDCommand.SelectedIndexChanged
        ' The command and opcode combos are paired by position, so they must be filled in the same
        ' order with the same number of items.
        FormMainPtr.ComboBoxTCMDOpcode.SelectedIndex = FormMainPtr.ComboBoxTCMDCommand.SelectedIndex
    End Sub

    Private Sub ButtonOpenBatchFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenBatchFile.Click

        Try
            Dim FileName As String = ""

            OpenFileDialogPtr.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Batch Files (*.bat)|*.bat"

            OpenFileDialogPtr.ShowDialog()

            FileName = OpenFileDialogPtr.FileName
            ' An empty name is reported as "Invalid File Type"; either way the view then returns
            ' to the first tab and both grid selections are cleared.
            If FileName <> "" Then
                OpenBatchFile(FileName)

                ' The filename box is updated only after OpenBatchFile returns, so if the open
                ' throws, the box keeps the previous name.
                FormMainPtr.TextBoxFilename.Text = FileName
            Else
                PrintStatus("Invalid File Type", 0)
            End If

            FormMainPtr.TabControlMain.SelectedIndex = 0

            FormMainPtr.DataGridFileContents.ClearSelection()

            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            FormMainPtr.DataGridFileContents.Refresh()
            FormMainPtr.DataGridViewConversionContents.Refresh()

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonNewBatchFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewBatchFile.Click
        Try

            NewBatchFile()

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Try
            Dim FileName As String = ""

            SaveFileDialogPtr.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Batch Files (*.bat)|*.bat"

            SaveFileDialogPtr.ShowDialog()

            FileName = SaveFileDialogPtr.FileName
            ' The filename box is set before the empty check, so it is blanked when no name comes
            ' back from the dialog.
            FormMainPtr.TextBoxFilename.Text = FileName

            If FileName <> "" Then
                SaveBatchFile(FileName)
            End If

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub ButtonPlayMacro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayMacro.Click
        Try

            Playmacro()

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAppend.Click
        Try
            ' An empty selection means no function is chosen; otherwise XMLFunctions is looked up
            ' by the shown name and the result is passed as a string to AppendFunctions.
            If FormMainPtr.ComboBoxAppendFunction.SelectedItem = "" Then
                Exit Sub
            End If

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

            AppendFunctions(CStr(XMLFunctions(FormMainPtr.ComboBoxAppendFunction.SelectedItem)))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInsert.Click
        Try
            If FormMainPtr.ComboBoxAppendFunction.SelectedItem = "" Then
                Exit Sub
            End If

            ' Inserts the same function text that Append uses; selections are cleared only after
            ' the call, so any selection state stays in place while InsertFunctions runs.
            InsertFunctions(CStr(XMLFunctions(FormMainPtr.ComboBoxAppendFunction.SelectedItem)))

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Shared by both grids: all four menu items are disabled first and then re-enabled according
    ''' to the current selection and clipboard.
    ''' </summary>
    Private Sub DataGrids_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewConversionContents.MouseDown, DataGridFileContents.MouseDown
        FormMainPtr.ToolStripMenuCopy.Enabled = False
        FormMainPtr.ToolStripMenuDelete.Enabled = False
        FormMainPtr.ToolStripMenuInsert.Enabled = False
        FormMainPtr.ToolStripMenuPaste.Enabled = False

        ' sender is late-bound here, so this relies on Option Strict being off. The Tag records
        ' which grid was pressed, and the copy handler reads it back through the menu item's
        ' owner.
        If sender.name = "DataGridViewConversionContents" Then
            FormMainPtr.ContextMenuRightClick.Tag = "Conversion"
        Else
            FormMainPtr.ContextMenuRightClick.Tag = "File"
        End If

        ' The second operand is an Integer count, so any nonzero count counts as true: the menu
        ' items are enabled when either grid has a selected row.
        If FormMainPtr.DataGridFileContents.SelectedRows.Count > 0 Or FormMainPtr.DataGridViewConversionContents.SelectedRows.Count Then
            FormMainPtr.ToolStripMenuCopy.Enabled = True
            FormMainPtr.ToolStripMenuDelete.Enabled = True
            FormMainPtr.ToolStripMenuInsert.Enabled = True

            ' Paste is offered only while CopyData holds text from an earlier copy.
            If CopyData <> "" Then
                FormMainPtr.ToolStripMenuPaste.Enabled = True
            End If
        End If

    End Sub

    Private Sub DataGridFileContents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridFileContents.Click
        ' Stores the clicked row in the shared index that the tab switch, copy and insert handlers
        ' use.
        SelectedGridRow = FormMainPtr.DataGridFileContents.CurrentRow.Index
        UpdateLineEditor()
    End Sub

    Private Sub DataGridConversionContents_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewConversionContents.RowHeaderMouseClick

        Dim RowToSelect As Integer = 0

        ' Mirrors the clicked conversion row into the file grid at the same index, treating the
        ' two grids as row-aligned, and scrolls it five rows from the top in the same way as the
        ' tab switch.
        SelectedGridRow = FormMainPtr.DataGridViewConversionContents.CurrentRow.Index
        UpdateLineEditor()

        RowToSelect = Math.Max(0, SelectedGridRow - 5)

        FormMainPtr.DataGridFileContents.ClearSelection()
        FormMainPtr.DataGridFileContents.Item(1, SelectedGridRow).Selected = True
        FormMainPtr.DataGridFileContents.FirstDisplayedScrollingRowIndex = RowToSelect

    End Sub

    Private Sub DataGridConversionContents_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewConversionContents.CellContentClick
        Dim RowToSelect As Integer = 0

        ' Same syncing as the row-header click, so clicking cell content or the header selects the
        ' same file-grid row.
        SelectedGridRow = FormMainPtr.DataGridViewConversionContents.CurrentRow.Index
        UpdateLineEditor()

        RowToSelect = Math.Max(0, SelectedGridRow - 5)

        FormMainPtr.DataGridFileContents.ClearSelection()
        FormMainPtr.DataGridFileContents.Item(1, SelectedGridRow).Selected = True
        FormMainPtr.DataGridFileContents.FirstDisplayedScrollingRowIndex = RowToSelect

    End Sub

    ''' <summary>
    ''' Runs for either text box: Phone2PC needs both the PC directory and the phone file name,
    ''' while load and delete need only the phone file name.
    ''' </summary>
    Private Sub TextBoxPCDirectory_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPhoneFileName.TextChanged, TextBoxPCDirectory.TextChanged
        If FormMainPtr.TextBoxPCDirectory.Text <> "" And FormMainPtr.TextBoxPhoneFileName.Text <> "" Then
            FormMainPtr.ButtonPhone2PC.Enabled = True
        Else
            FormMainPtr.ButtonPhone2PC.Enabled = False
        End If

        If FormMainPtr.TextBoxPhoneFileName.Text <> "" Then
            FormMainPtr.ButtonPhoneLoadFile.Enabled = True
            FormMainPtr.ButtonPhoneDeleteFile.Enabled = True
        Else
            FormMainPtr.ButtonPhoneLoadFile.Enabled = False
            FormMainPtr.ButtonPhoneDeleteFile.Enabled = False
        End If

    End Sub

    Private Sub TextBoxPhoneDirectory_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPCFileName.TextChanged, TextBoxPhoneDirectory.TextChanged
        ' Mirrors the handler above: PC2Phone needs both the phone directory and the PC file name,
        ' while load needs only the PC file name.
        If FormMainPtr.TextBoxPhoneDirectory.Text <> "" And FormMainPtr.TextBoxPCFileName.Text <> "" Then
            FormMainPtr.ButtonPC2Phone.Enabled = True
        Else
            FormMainPtr.ButtonPC2Phone.Enabled = False
        End If

        If FormMainPtr.TextBoxPCFileName.Text <> "" Then
            FormMainPtr.ButtonPCLoadFile.Enabled = True

        Else
            FormMainPtr.ButtonPCLoadFile.Enabled = False
        End If
    End Sub

    Private Sub ComboBoxMacroFileName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMacroFileName.SelectedIndexChanged
        ' Play stays disabled while the combo shows "File List"; the selection made at startup can
        ' run this check.
        If FormMainPtr.ComboBoxMacroFileName.Text = "File List" Then
            FormMainPtr.ButtonPlayMacro.Enabled = False
        Else
            FormMainPtr.ButtonPlayMacro.Enabled = True
        End If
    End Sub

    Private Sub ListBoxMacroFileName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBoxMacroFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Builds CopyData from the selected rows: columns 1, 2 and 3 of each row are joined with no
    ''' separator, and a comma is added after each row. Two rows holding A,B,C and D,E,F give
    ''' "ABC,DEF," before the last comma is trimmed.
    ''' </summary>
    Private Sub ToolStripMenuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuCopy.Click
        Dim TopRow As Integer
        Dim RowCount As Integer

        'Copy, Paste

        Try

            ' The loop bound is the file grid's row count in both branches.
            TopRow = FormMainPtr.DataGridFileContents.RowCount
            RowCount = 0

            ' The menu item's owner is the context menu whose Tag was set by the grid MouseDown
            ' handler, so this chooses which grid's selection is read.
            If sender.owner.tag = "File" Then
                ' Copying stops when column 2 of the current row is empty.
                If FormMainPtr.DataGridFileContents.Item(2, SelectedGridRow).Value = "" Then
                    Exit Sub
                End If

                CopyData = ""

                For RowCount = 0 To TopRow - 1
                    If FormMainPtr.DataGridFileContents.Rows(RowCount).Selected Then
                        CopyData = CopyData & FormMainPtr.DataGridFileContents.Item(1, RowCount).Value
                        CopyData = CopyData & FormMainPtr.DataGridFileContents.Item(2, RowCount).Value
                        CopyData = CopyData & (FormMainPtr.DataGridFileContents.Item(3, RowCount).Value & ",")
                    End If
                Next
            Else
                If FormMainPtr.DataGridViewConversionContents.Item(1, SelectedGridRow).Value = "" Then
                    Exit Sub
                End If

                CopyData = ""

                For RowCount = 0 To TopRow - 1
                    If FormMainPtr.DataGridViewConversionContents.Rows(RowCount).Selected Then
                        ' Rows selected in the conversion grid are copied from the same rows of
                        ' the file grid, so the clipboard format is the same in both branches.
                        CopyData = CopyData & FormMainPtr.DataGridFileContents.Item(1, RowCount).Value
                        CopyData = CopyData & FormMainPtr.DataGridFileContents.Item(2, RowCount).Value
                        CopyData = CopyData & (FormMainPtr.DataGridFileContents.Item(3, RowCount).Value & ",")
                    End If
                Next
            End If

            ' Drops the trailing comma added after the last row.
            CopyData = Mid(CopyData, 1, Len(CopyData) - 1)
            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()

            If CopyData <> "" Then
                FormMainPtr.ToolStripMenuPaste.Enabled = True
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ToolStripMenuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuPaste.Click
        'Copy, Paste
        Try

            ' A paste can be used only once: CopyData is cleared and Paste is disabled afterwards,
            ' so pasting again needs a new copy.
            InsertFunctions(CopyData)

            CopyData = ""
            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            FormMainPtr.ToolStripMenuPaste.Enabled = False
            RefreshConversionContentsTabPage()
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub
    Private Sub ToolStripMenuInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuInsert.Click
        'Add an empty row at the selected row.  All lines after have to be moved downwards

        Try

            ' The one-element array fills only the first cell of the new row. Rows at and below
            ' SelectedGridRow shift down by one, so ReNummberTables runs before the conversion
            ' view is refreshed from the new order.
            FormMainPtr.DataGridFileContents.Rows.Insert(SelectedGridRow, New Object() {""})
            ReNummberTables()

            FormMainPtr.DataGridFileContents.ClearSelection()
            FormMainPtr.DataGridViewConversionContents.ClearSelection()
            RefreshConversionContentsTabPage()

        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

End Class
