' Handles the file-mode radio buttons, the Read Files button, and mouse, drag and double-click
' events on the PC tree and list views. The mode buttons store P2K, QC or compare (BOTH) mode with
' SaveSetting, and ButtonReadFiles clears the views and refreshes the phone listing, plus the QC
' listing in compare mode. Mouse-down records the pressed button and source info in shared form
' fields. Mouse-up records target info and then either runs CopyPasteDelete at once for a
' left-button drop or shows DragDropContextMenu, whose Move Here and Cancel items finish or reset
' that pending operation. ExpandPhoneTreeview turns a selected tree path into a phone-delimited
' path and fills the matching list view.
Option Explicit On
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Threading.Thread
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region
#Region "DragDropContextMenu Events"

    ''' <summary>
    ''' Finishes a right-button drop as a move: "Cut" is appended to SourceProcess, then
    ''' CopyPasteDelete runs on the source and target fields already set by the mouse handlers.
    ''' </summary>
    Private Sub MenuItemMoveHere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMoveHere.Click
        Try

            SourceProcess = SourceProcess & "Cut"
            CopyPasteDelete()

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Abandons the pending drop. Both Paste items are disabled and every shared source and target
    ''' field is blanked, so the next mouse-down starts from empty values.
    ''' </summary>
    Private Sub MenuItemCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemCancel.Click
        Try
            FormFSEPtr.MenuItemLV_Paste.Enabled = False
            FormFSEPtr.MenuItemTV_Paste.Enabled = False
            ReadData = ""
            Source = ""
            SourceProcess = ""
            SourcePath = ""
            SourceFile = ""
            TargetProcess = ""
            TargetPath = ""
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

   
#End Region

#Region "Radio Button Events"


    ''' <summary>
    ''' Each mode handler sets all three check states itself, enables Refresh and the Cut/Copy
    ''' items, and saves the mode under FSE/Settings/FileMode ("P2K" here), so the choice persists
    ''' between runs.
    ''' </summary>
    Private Sub RadioButtonP2k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonP2k.Click
        Try
            With FormFSEPtr
                .RadioButtonP2k.Checked = True
                .RadioButtonQC.Checked = False
                .RadioButtonP2k_QC_Compare.Checked = False
                .MnuRefresh.Enabled = True
                .MenuItemLV_Cut.Enabled = True
                .MenuItemLV_Copy.Enabled = True
                .MenuItemTV_Cut.Enabled = True
                .MenuItemTV_Copy.Enabled = True
            End With
            SaveSetting("FSE", "Settings", "FileMode", "P2K")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub RadioButtonQC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonQC.Click
        Try
            With FormFSEPtr
                .RadioButtonP2k.Checked = False
                .RadioButtonQC.Checked = True
                .RadioButtonP2k_QC_Compare.Checked = False
                .MnuRefresh.Enabled = True
                .MenuItemLV_Cut.Enabled = True
                .MenuItemLV_Copy.Enabled = True
                .MenuItemTV_Cut.Enabled = True
                .MenuItemTV_Copy.Enabled = True
            End With
            SaveSetting("FSE", "Settings", "FileMode", "QC")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Compare mode is the only one that disables Refresh. Its saved FileMode value is "BOTH".
    ''' </summary>
    Private Sub RadioButtonP2k_QC_Compare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonP2k_QC_Compare.Click
        Try
            With FormFSEPtr
                .RadioButtonP2k.Checked = False
                .RadioButtonQC.Checked = False
                .RadioButtonP2k_QC_Compare.Checked = True
                .MnuRefresh.Enabled = False
                .MenuItemLV_Cut.Enabled = True
                .MenuItemLV_Copy.Enabled = True
                .MenuItemTV_Cut.Enabled = True
                .MenuItemTV_Copy.Enabled = True
            End With
            SaveSetting("FSE", "Settings", "FileMode", "BOTH")
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "File Mode Button Events"

    ''' <summary>
    ''' Reads the phone's file listing for the current mode. DebugStep records how far the handler
    ''' got, so a failure report shows the last step reached.
    ''' </summary>
    Private Sub ButtonReadFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReadFiles.Click
        Dim DebugStep As String
        Dim RDELEM_Model As String = ""
        DebugStep = "Start"
        Try

            DebugStep = "e-num'd"
            ' In compare mode neither branch runs, so Model keeps its earlier value. An empty
            ' Model leaves through Exit Sub before any view is cleared, and the Finally block
            ' still runs.
            If (RadioButtonP2k.Checked) Then
                Model = FSACPtr.GetModel
            ElseIf (RadioButtonQC.Checked) Then
                Model = QCPtr.GetModel
            End If

            If Model = "" Then Exit Sub
            DebugStep = "Got Model"

            ' Single modes clear only the phone side and reload the PC tree. Compare mode clears
            ' both sides, because the PC side will hold the QC listing.
            If (RadioButtonP2k.Checked = True Or RadioButtonQC.Checked = True) Then
                TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
                FormFSEPtr.ListViewPhone.Items.Clear()
                FormFSEPtr.TextBoxPhoneDirectory.Clear()

                LoadTreeViewPC()
            ElseIf (RadioButtonP2k_QC_Compare.Checked = True) Then
                TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
                FormFSEPtr.ListViewPhone.Items.Clear()
                FormFSEPtr.TextBoxPhoneDirectory.Clear()

                TreeViewClearNodes(FormFSEPtr.TreeViewPC)
                FormFSEPtr.ListViewPC.Items.Clear()
                FormFSEPtr.TextBoxPCDirectory.Clear()
            End If

            DebugStep = "Loaded PC Files"

            If RadioButtonP2k.Checked Then
                FormFSEPtr.LabelPhoneFolders.Text = "Pritatro Directories"
                FormFSEPtr.LabelSystemFolders.Text = "System Directories"
                ' PhoneCommunicationMode is set to "FSAC" before P2kRefresh in both P2K and
                ' compare modes.
                PhoneCommunicationMode = "FSAC"
                IntResponse = P2kRefresh()
                ' The file count from TotalFilesRead is shown only when the refresh succeeded and
                ' PhoneSearchArray exists.
                If IntResponse And PhoneSearchArray IsNot Nothing Then
                    FormFSEPtr.LabelPhoneFolders.Text = "Pritatro Directories (" & TotalFilesRead & " files)"
                End If
            ElseIf RadioButtonQC.Checked Then
                FormFSEPtr.LabelPhoneFolders.Text = "QualComm Directories"
                FormFSEPtr.LabelSystemFolders.Text = "System Directories"
                ' Single QC mode calls QCRefresh(False), while compare mode calls QCRefresh(True).
                IntResponse = QCRefresh(False)

                If IntResponse Then
                    FormFSEPtr.LabelPhoneFolders.Text = "QualComm Directories (" & QCSearchArray.GetUpperBound(0) & " files)"
                End If
            ElseIf RadioButtonP2k_QC_Compare.Checked Then
                FormFSEPtr.LabelPhoneFolders.Text = "Pritatro Directories"
                FormFSEPtr.LabelSystemFolders.Text = "QualComm Directories"
                TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
                TreeViewClearNodes(FormFSEPtr.TreeViewPC)
                ' ListView.Clear removes the columns as well as the items, so ListViewPhoneHeader
                ' is applied to ListViewPC again, laying out QC entries like the phone list.
                FormFSEPtr.ListViewPC.Clear()
                ListViewPhoneHeader(FormFSEPtr.ListViewPC)
                FormFSEPtr.TextBoxPhoneDirectory.Clear()
                PhoneCommunicationMode = "FSAC"
                IntResponse = P2kRefresh()

                ' The QC read is attempted only after a successful P2K read. Over a non-RS232
                ' link, the result of WaitForEnumeration for USB/QC decides whether QCRefresh
                ' runs.
                If IntResponse Then
                    FormFSEPtr.LabelPhoneFolders.Text = "Pritatro Directories (" & PhoneSearchArray.GetUpperBound(0) & " files)"
                    Cursor.Current = Cursors.WaitCursor
                    If (CommMode <> CommModeType.RS232) Then
                        IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", "QC", True)
                    Else
                        ' Over RS232 the phone is restarted and monitored for 30, and IntResponse
                        ' still holds the True from P2kRefresh, so QCRefresh always follows.
                        FSACPtr.Restart()
                        PrintStatus("NEW", 3)
                        PrintStatus("Waiting to Complete RESTART", 3)
                        Wait_Monitor(30)
                    End If
                    Cursor.Current = Cursors.WaitCursor
                    If IntResponse Then
                        IntResponse = QCRefresh(True)
                    End If
                    If IntResponse Then
                        FormFSEPtr.LabelSystemFolders.Text = "QualComm Directories (" & QCSearchArray.GetUpperBound(0) & " files)"
                    End If
                End If
            End If
        Catch ex As Exception
            Dim strMsg As String = ""
            ' Each check state, Model, RDELEM_Model and DebugStep is written as a name=value pair,
            ' with the 'Û' character passed as {0} between pairs.
            strMsg = String.Format("RadioButtonP2k= {1}{0}RadioButtonQC= {2}{0}RadioButtonP2k_QC_Compare= {3}{0}Model= {4}{0}RDELEM_Model= {5}{0}DebugStep= {6}", "Û"c, RadioButtonP2k.Checked, RadioButtonQC.Checked, RadioButtonP2k_QC_Compare.Checked, Model, RDELEM_Model, DebugStep)
            ErrorHandler(ex, strMsg, Nothing, Nothing)
        Finally
            ' Runs on every exit path, including the early Exit Sub, so the button is enabled and
            ' the default cursor restored.
            ButtonReadFiles.Enabled = True
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
#End Region

#Region "PC Treeview Events"

    Private Sub TreeViewPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeViewPC.Click
        Try
            ' PC_Click marks that the next AfterSelect comes from a mouse click. AfterSelect reads
            ' it and resets it, so selections made in code only expand the node.
            PC_Click = True
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub TreeViewPC_BeforeCollapse(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles TreeViewPC.BeforeCollapse
        Try
            ' A collapsed node gets image 0 for both its normal and selected states.
            e.Node.ImageIndex = 0
            e.Node.SelectedImageIndex = 0
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The button is kept in MouseButton for MouseUp, which uses it to choose between an immediate
    ''' copy and the drop menu. Clicking empty space records nothing.
    ''' </summary>
    Private Sub TreeViewPC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewPC.MouseDown
        Try
            MouseButton = e.Button
            TVMouseSelection = FormFSEPtr.TreeViewPC.GetNodeAt(e.X, e.Y)
            If TVMouseSelection Is Nothing Then Exit Sub

            GetSourceInfo(sender)

            ' Only the item that applies to the node's current state is shown: Collapse for an
            ' expanded node, Expand otherwise.
            If TVMouseSelection.IsExpanded Then
                FormFSEPtr.MenuItemTV_Expand.Visible = False
                FormFSEPtr.MenuItemTV_Collaspe.Visible = True
            Else
                FormFSEPtr.MenuItemTV_Expand.Visible = True
                FormFSEPtr.MenuItemTV_Collaspe.Visible = False
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub TreeViewPC_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPC.AfterExpand
        Try
            ExpandPCTreeview(sender, e)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Expand raises AfterExpand for a collapsed node, which also calls ExpandPCTreeview. In
    ''' compare mode the PC tree holds QC directories, so the selection goes through
    ''' ExpandPhoneTreeview, which loads ListViewPC as a QC listing.
    ''' </summary>
    Private Sub TreeViewPC_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPC.AfterSelect
        Try
            TreeViewPC.SelectedNode.Expand()

            If FormFSEPtr.RadioButtonP2k_QC_Compare.Checked Then
                TreeViewTextBoxDirectory_Update(sender)
                ExpandPhoneTreeview(FormFSEPtr.TreeViewPC)
            Else
                ExpandPCTreeview(sender, e)
                ' The directory box and list are refreshed only for user clicks. The flag is then
                ' cleared.
                If PC_Click Then
                    TreeViewTextBoxDirectory_Update(sender)
                    RefreshListView(FormFSEPtr.TreeViewPC, FormFSEPtr.ListViewPC)
                    PC_Click = False
                End If

            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Starting a drag turns on drop-menu handling. MouseUp turns it off again after a drop.
    ''' </summary>
    Private Sub TreeViewPC_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeViewPC.ItemDrag
        Try
            AllowDragDropMenu(True)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The node under the pointer becomes the drop target through GetTargetInfo. A drop is ignored
    ''' when dropping is off, when there is no target, or when source and target match; for example,
    ''' dropping C:\a\ onto C:\a\ does nothing.
    ''' </summary>
    Private Sub TreeViewPC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewPC.MouseUp
        Try
            Dim DropPoint As New System.Drawing.Point
            DropPoint.X = e.X
            DropPoint.Y = e.Y

            TVMouseSelection = FormFSEPtr.TreeViewPC.GetNodeAt(e.X, e.Y)
            If TVMouseSelection Is Nothing Then Exit Sub

            GetTargetInfo(sender)

            If Not FormFSEPtr.TreeViewPC.AllowDrop Or SourcePath = TargetPath Or TargetPath = "" Then
                Exit Sub
            End If
            ' A left-button drop copies at once. Any other button opens DragDropContextMenu at the
            ' drop point, and Move Here or Cancel completes or discards it.
            If MouseButton = System.Windows.Forms.MouseButtons.Left Then
                SourceProcess = SourceProcess & "Copy"
                CopyPasteDelete()
            Else
                DragDropContextMenu.Show(FormFSEPtr.TreeViewPC, DropPoint)
            End If

            AllowDragDropMenu(False)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "PC Listview and Context Menu Events"

    ''' <summary>
    ''' A double-click first tries to open the selected tree node's full path with Shell, if that
    ''' path is an existing file, and ignores any error from that attempt. It then handles the
    ''' selected list item.
    ''' </summary>
    Private Sub ListViewPC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewPC.DoubleClick
        Try
            Dim FilePath, Dummy As String
            Dim X As Short
            Dim tmpActive% = 0%
            FilePath = TreeViewPC.SelectedNode.FullPath
            Try
                If System.IO.File.Exists(FilePath) Then tmpActive = Shell("""" & FilePath & """", AppWinStyle.NormalFocus)
            Catch
            End Try

            With FormFSEPtr
                If .ListViewPC.SelectedItems.Count > 0 Then 'allow only one item at a time to move
                    ' Image 0 marks a folder item. Its matching child node in the tree is selected
                    ' and expanded, and the list is reloaded, so double-clicking "Audio" steps
                    ' into the child node named "Audio".
                    If .ListViewPC.SelectedItems(0).ImageIndex = 0 Then

                        Dummy = .ListViewPC.SelectedItems(0).Text
                        ' X counts child nodes from 0. A node with no children skips the loop, so
                        ' nothing changes.
                        For X = 0 To .TreeViewPC.SelectedNode.GetNodeCount(False) - 1
                            If .TreeViewPC.SelectedNode.Nodes(X).Text = Dummy Then
                                .TreeViewPC.SelectedNode = .TreeViewPC.SelectedNode.Nodes(X)
                                .TreeViewPC.SelectedNode.Expand()
                                .TreeViewPC.Focus()
                                ListViewTextBoxDirectory_Update(sender)
                                RefreshListView(.TreeViewPC, .ListViewPC)
                                Exit For
                            End If
                        Next
                    Else
                        If Regex.Match(SourceProcess, "PC").Success Then 'Only open notepad is a PC file.  Not good if phone release note is opened.
                            Try
                                Process.Start(SourcePath & SourceFile)
                            Catch
                                MessageBox.Show("Error in opening Release Notes.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End Try
                        ElseIf Regex.Match(SourceProcess, "QC").Success Then
                            QC_Dump()
                        End If
                    End If
                End If
            End With

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        Finally
            ' Every exit clears the source and target path fields, but SourceProcess is left as it
            ' is.
            Source = ""
            SourcePath = ""
            SourceFile = ""
            TargetPath = ""
        End Try
    End Sub

    Private Sub ListViewPC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewPC.MouseDown
        Try
            MouseButton = e.Button
            LVMouseSelection = FormFSEPtr.ListViewPC.GetItemAt(e.X, e.Y)
            ' Clicking empty space switches to the paste-only context menu and skips recording
            ' source info.
            If LVMouseSelection Is Nothing Then
                FormFSEPtr.ListViewPC.ContextMenu = FormFSEPtr.ContextMenuListViewPaste
                Exit Sub
            End If

            GetSourceInfo(sender)

            ' Explore applies only to folder items.
            If LVMouseSelection.ImageIndex = 0 Then
                MenuItemLV_Explore.Enabled = True
            Else
                MenuItemLV_Explore.Enabled = False
            End If

            ' Paste is offered only when the clicked item is a folder and SourceProcess already
            ' holds a pending Copy or Cut.
            If (LVMouseSelection.ImageIndex = 0 And (Regex.Match(SourceProcess, "Copy|Cut").Success)) Then
                PasteStatus(True)
            Else
                PasteStatus(False)
            End If

            FormFSEPtr.ListViewPC.ContextMenu = FormFSEPtr.ContextMenuListView

            ' Checksum is enabled only for file items, and only in compare mode.
            If LVMouseSelection.ImageIndex <> 0 And FormFSEPtr.RadioButtonP2k_QC_Compare.Checked Then
                FormFSEPtr.MenuItemLVChecksum.Enabled = True
            Else
                FormFSEPtr.MenuItemLVChecksum.Enabled = False
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same drop rules as the tree's MouseUp. A left button copies at once; other
    ''' buttons show the drop menu at the pointer.
    ''' </summary>
    Private Sub ListViewPC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewPC.MouseUp
        Try
            Dim DropPoint As New System.Drawing.Point
            DropPoint.X = e.X
            DropPoint.Y = e.Y

            ' There is no check for an empty spot here, so GetTargetInfo runs with whatever
            ' GetItemAt returned.
            LVMouseSelection = FormFSEPtr.ListViewPC.GetItemAt(e.X, e.Y)
            GetTargetInfo(sender)
            If Not FormFSEPtr.ListViewPC.AllowDrop Or SourcePath = TargetPath Or TargetPath = "" Then
                Exit Sub
            End If
            If MouseButton = System.Windows.Forms.MouseButtons.Left Then
                SourceProcess = SourceProcess & "Copy"
                CopyPasteDelete()
            Else
                DragDropContextMenu.Show(FormFSEPtr.ListViewPC, DropPoint)
            End If


            AllowDragDropMenu(False)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ListViewPC_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListViewPC.ItemDrag
        Try
            AllowDragDropMenu(True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "Expand Phone Treeview"
    ''' <summary>
    ''' Loads the list view that belongs to the selected node of TV. Nothing happens when no node is
    ''' selected.
    ''' </summary>
    Private Sub ExpandPhoneTreeview(ByVal TV As TreeView)
        Try
            Dim SelectedPath As String
            If Not (TV.SelectedNode Is Nothing) Then
                SelectedTreeNode = TV.SelectedNode
                SelectedPath = TV.SelectedNode.FullPath

                ' Tree paths use "\". Splitting on it and rejoining with PhoneDelimiter gives the
                ' phone form; if PhoneDelimiter were "/", "a\b\c" would become "a/b/c".
                SelectedPath = Strings.Join(Split(SelectedPath, "\"), PhoneDelimiter)
                ModuleGlobalVariables.SelectedPath = SelectedPath
                ' Mid(SelectedPath, 1) is the whole string. The path is kept in SelectedTreeNode,
                ' the module-level SelectedPath, the tree's Tag and the list's Tag.
                TV.Tag = Mid(SelectedPath, 1)

                With FormFSEPtr
                    If TV.Name = "TreeViewPC" Then
                        .ListViewPC.Tag = Mid(SelectedPath, 1)
                    Else
                        .ListViewPhone.Tag = Mid(SelectedPath, 1)
                    End If

                    ' On the PC tree the path always names a QC directory, which happens only in
                    ' compare mode, and it is loaded into ListViewPC.
                    If TV.Name = "TreeViewPC" Then
                        LoadListViewQC(.ListViewPC, SelectedPath)
                        With FormFSEPtr.TextBoxPCDirectory
                            .Text &= " (" & FormFSEPtr.ListViewPC.Items.Count & " files)"
                        End With
                    Else
                        ' P2K and compare modes list the phone side through LoadListViewP2k, while
                        ' QC mode uses LoadListViewQC.
                        PhoneTreeView_Update(TV)
                        If .RadioButtonP2k.Checked Or .RadioButtonP2k_QC_Compare.Checked Then
                            LoadListViewP2k(SelectedPath)
                        ElseIf .RadioButtonQC.Checked Then
                            LoadListViewQC(.ListViewPhone, SelectedPath)
                        End If
                        ' The item count is appended to the directory box, for example " (12
                        ' files)" after twelve entries are loaded.
                        With FormFSEPtr.TextBoxPhoneDirectory
                            .Text &= " (" & FormFSEPtr.ListViewPhone.Items.Count & " files)"
                        End With
                    End If
                End With
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region
End Class
