' Handles mouse, selection and menu events for the phone-side tree and list views, plus shared
' helpers that refresh directory text boxes, toggle paste items and drop permission, and set the
' command timeout. A drag runs in three steps: MouseDown records MouseButton, the item under the
' cursor and source info through GetSourceInfo; ItemDrag turns AllowDrop on for all four views;
' MouseUp reads target info through GetTargetInfo and then either copies at once or shows a
' context menu. MouseUp acts only when AllowDrop is true, and ItemDrag is where this code sets it
' true. All handlers share form-level state such as SourcePath, TargetPath, SourceProcess and
' LastTreeView, and reach controls through FormFSEPtr.
Option Strict Off
Option Explicit On
Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region "Procedures"
    ''' <summary>
    ''' The argument is taken as Object, so e.Node is resolved late-bound at run time under Option
    ''' Strict Off. In compare mode the node is left as it is. Otherwise its children are rebuilt by
    ''' EnumerateDirs, and the node's Tag is then copied to the PC tree and list.
    ''' </summary>
    Private Sub ExpandPCTreeview(ByVal sender As Object, ByVal e As Object)
        Dim CountNodes As Short
        Dim Excep As System.Exception
        Try
            CountNodes = e.Node.GetNodeCount(False)
            If FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
            Else
                ' A node with exactly one child has that child removed before EnumerateDirs fills
                ' it, so the child does not sit beside the real entries. A node with 0 or 2 or
                ' more children keeps them, and CountNodes is passed on.
                If CountNodes = 1 Then
                    e.Node.Nodes(0).Remove()
                End If
                EnumerateDirs(e.Node, CountNodes)
            End If
            ' The PC tree and list both carry the Tag of the node just expanded, even in compare
            ' mode.
            FormFSEPtr.TreeViewPC.Tag = e.Node.Tag
            FormFSEPtr.ListViewPC.Tag = e.Node.Tag
        Catch Excep
            MsgBox("Unable to expand node for " & e.Node.FullPath & ":" & Excep.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' SelectedPath is read only after SelectedTreeNode is set from TV, so the path matches the
    ''' tree's current selection. Only the PC list is reloaded here. The phone list only gets its
    ''' count suffix.
    ''' </summary>
    Private Sub RefreshListView(ByVal TV As System.Windows.Forms.TreeView, ByVal LV As System.Windows.Forms.ListView)
        Dim Path As String
        Dim A As System.Exception
        Dim CustomErrorMessage As String
        Try
            ' Update SelectedTreeNode node so the correct node is used in SelectedPath
            SelectedTreeNode = TV.SelectedNode
            Path = SelectedPath
            If LV.Name = "ListViewPC" Then
                If FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
                    LoadListViewQC(FormFSEPtr.ListViewPC, Path)
                Else
                    LoadListViewPC(Path)
                End If
                ' The count is appended with &=, so the text box must first be reset by one of the
                ' TextBoxDirectory_Update methods, or suffixes pile up. For example, "C:\x" with 3
                ' items becomes "C:\x (3 files)". Items.Count includes folder entries.
                FormFSEPtr.TextBoxPCDirectory.Text &= " (" & FormFSEPtr.ListViewPC.Items.Count & " files)"
                Exit Sub
            End If
            If LV.Name = "ListViewPhone" Then
                FormFSEPtr.TextBoxPhoneDirectory.Text &= " (" & FormFSEPtr.ListViewPhone.Items.Count & " files)"
                Exit Sub
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub TreeViewPhone_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPhone.AfterSelect
        Dim A As System.Exception
        Dim CustomErrorMessage As String
        Try
            ' The event arguments are ignored. ExpandPhoneTreeview works from the phone tree's own
            ' current selection.
            ExpandPhoneTreeview(FormFSEPtr.TreeViewPhone)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub


    Private Sub TreeViewPhone_BeforeCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeViewPhone.BeforeCollapse
        Dim A As System.Exception
        Dim CustomErrorMessage As String
        Try
            ' The collapse is never cancelled. Only the normal and selected image indexes are
            ' reset to 0.
            e.Node.ImageIndex = 0
            e.Node.SelectedImageIndex = 0
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub
    Private Sub TreeViewPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeViewPhone.Click
        Dim A As System.Exception
        Dim CustomErrorMessage As String
        Try
            ' The flag is only ever set to True here.
            Phone_Click = True
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is wired to MouseDown, so MouseButton, TVMouseSelection and the source info
    ''' are set once when a button is pressed. During a drag e.Button is the button
    ''' being held.
    ''' </summary>
    Private Sub TreeViewPhone_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewPhone.MouseDown
        Dim A As System.Exception, CustomErrorMessage As String

        Try
            ' The button is stored even when no node is under the cursor. The later exit then
            ' leaves the previous source info in place.
            MouseButton = e.Button
            ' Get the node underneath the mouse.
            TVMouseSelection = FormFSEPtr.TreeViewPhone.GetNodeAt(e.X, e.Y)
            If TVMouseSelection Is Nothing Then Exit Sub
            GetSourceInfo(sender)
            ' Only the applicable item, Expand or Collapse, is shown in the context menu for the
            ' pressed node.
            If TVMouseSelection.IsExpanded Then
                FormFSEPtr.MenuItemTV_Expand.Visible = False
                FormFSEPtr.MenuItemTV_Collaspe.Visible = True
            Else
                FormFSEPtr.MenuItemTV_Expand.Visible = True
                FormFSEPtr.MenuItemTV_Collaspe.Visible = False
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try

    End Sub

    Private Sub TreeViewPhone_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeViewPhone.ItemDrag
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            AllowDragDropMenu(True)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub TreeViewPhone_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewPhone.MouseUp
        Dim A As System.Exception, CustomErrorMessage As String
        Dim MenuPoint As System.Drawing.Point
        Try
            ' e.X and e.Y are client coordinates of the tree, which is the space
            ' DragDropContextMenu.Show expects for this control.
            MenuPoint = New System.Drawing.Point
            MenuPoint.X = e.X
            MenuPoint.Y = e.Y
            ' Get the node underneath the mouse.
            TVMouseSelection = FormFSEPtr.TreeViewPhone.GetNodeAt(e.X, e.Y)
            ' Releasing over empty space ends the drop without touching AllowDrop.
            If TVMouseSelection Is Nothing Then Exit Sub
            GetTargetInfo(sender)
            ' Or evaluates every operand. The drop is ignored when drag is not armed, when it
            ' would land in its own folder, or when no target was found. These early exits skip
            ' AllowDragDropMenu(False), so AllowDrop keeps its value.
            If FormFSEPtr.TreeViewPhone.AllowDrop = False Or SourcePath = TargetPath Or TargetPath = "" Then
                Exit Sub
            ElseIf MouseButton = Windows.Forms.MouseButtons.Left Then
                ' A left-button drop copies straight away. Appending "Copy" means the later
                ' "Copy|Cut" match in ListViewPhone_MouseDown succeeds. Any other button shows the
                ' menu so the user can choose.
                SourceProcess &= "Copy"
                CopyPasteDelete()
            Else
                DragDropContextMenu.Show(FormFSEPtr.TreeViewPhone, MenuPoint)
            End If
            AllowDragDropMenu(False)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ListViewPhone_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewPhone.MouseDown
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            MouseButton = e.Button
            LVMouseSelection = FormFSEPtr.ListViewPhone.GetItemAt(e.X, e.Y)
            ' Pressing on empty space in the list gives a paste-only context menu and leaves the
            ' source info unchanged.
            If LVMouseSelection Is Nothing Then
                FormFSEPtr.ListViewPhone.ContextMenu = FormFSEPtr.ContextMenuListViewPaste
            Else
                GetSourceInfo(sender)
                ' ImageIndex 0 marks a folder. Explore is enabled only for folders.
                If LVMouseSelection.ImageIndex = 0 Then
                    MenuItemLV_Explore.Enabled = True
                Else
                    MenuItemLV_Explore.Enabled = False
                End If
                ' Paste is offered only on a folder while SourceProcess holds "Copy" or "Cut". And
                ' evaluates both operands, so the regex runs even for files. PasteStatus(False)
                ' also clears the pending target fields.
                If LVMouseSelection.ImageIndex = 0 And System.Text.RegularExpressions.Regex.Match(SourceProcess, "Copy|Cut").Success = True Then
                    PasteStatus(True)
                Else
                    PasteStatus(False)
                End If
                FormFSEPtr.ListViewPhone.ContextMenu = FormFSEPtr.ContextMenuListView
                ' Disable CheckSum Menu for a Folder
                If LVMouseSelection.ImageIndex <> 0 Then
                    FormFSEPtr.MenuItemLVChecksum.Enabled = True
                Else
                    FormFSEPtr.MenuItemLVChecksum.Enabled = False
                End If
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub
    Private Sub ListViewPhone_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewPhone.DoubleClick
        Dim DirSelection As String
        Dim A As System.Exception, CustomErrorMessage As String
        Dim ListCNT As Short
        Try
            With FormFSEPtr
                ' Only the first selected item is considered, and a double-click with nothing
                ' selected does nothing except the Finally reset.
                If .ListViewPhone.SelectedItems.Count > 0 Then
                    If .ListViewPhone.SelectedItems.Item(0).ImageIndex = 0 Then
                        DirSelection = .ListViewPhone.SelectedItems.Item(0).Text
                        ' The folder is found among the tree's child nodes by exact display text.
                        ' The first match wins, and if none matches, nothing changes.
                        For ListCNT = 0 To .TreeViewPhone.SelectedNode.GetNodeCount(False) - 1
                            If .TreeViewPhone.SelectedNode.Nodes(ListCNT).Text = DirSelection Then
                                ' Setting SelectedNode raises AfterSelect, which runs
                                ' ExpandPhoneTreeview on the new node.
                                .TreeViewPhone.SelectedNode = .TreeViewPhone.SelectedNode.Nodes(ListCNT)
                                '- Expand the TreeView 1 level so user sees directory changes.
                                .TreeViewPhone.SelectedNode.EnsureVisible()
                                .TreeViewPhone.Focus()
                                ' The text box is reset before RefreshListView appends " (n
                                ' files)", so the suffix appears once. sender is converted to
                                ' ListView at run time.
                                ListViewTextBoxDirectory_Update(sender)
                                RefreshListView(.TreeViewPhone, .ListViewPhone)
                                Exit For
                            End If
                        Next
                    ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "FSAC").Success = True Then
                        FSAC_Dump()
                    ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "QC").Success = True Then
                        QC_Dump()
                    End If
                End If
            End With
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        Finally
            ' Source, SourcePath, SourceFile and TargetPath are cleared after every double-click,
            ' even after an error. SourceProcess is kept.
            Source = ""
            SourcePath = ""
            SourceFile = ""
            TargetPath = ""
        End Try
    End Sub

    Private Sub ListViewPhone_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewPhone.ItemActivate
        Dim A As System.Exception, CustomErrorMessage As String
        ' Empty. Double-click activation is handled in ListViewPhone_DoubleClick.
        Try
            'Note: Need to use Click Event for ListView
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ListViewPhone_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewPhone.MouseUp
        Dim A As System.Exception, CustomErrorMessage As String
        Dim MenuPoint As System.Drawing.Point
        Try
            MenuPoint = New System.Drawing.Point
            MenuPoint.X = e.X
            MenuPoint.Y = e.Y
            ' Get the node underneath the mouse.
            LVMouseSelection = FormFSEPtr.ListViewPhone.GetItemAt(e.X, e.Y)
            GetTargetInfo(sender)
            ' Same rules as TreeViewPhone_MouseUp: drop must be armed, target must differ from
            ' source and be non-empty, and a left button copies at once.
            If FormFSEPtr.ListViewPhone.AllowDrop = False Or SourcePath = TargetPath Or TargetPath = "" Then
                Exit Sub
            ElseIf MouseButton = Windows.Forms.MouseButtons.Left Then
                SourceProcess &= "Copy"
                CopyPasteDelete()
            Else
                DragDropContextMenu.Show(FormFSEPtr.ListViewPhone, MenuPoint)
            End If
            AllowDragDropMenu(False)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub
    Private Sub ListViewPhone_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListViewPhone.ItemDrag
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            AllowDragDropMenu(True)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Records CurrentTreeView as LastTreeView, which ButtonBack_Click later uses, then shows the
    ''' selected node's path in the matching text box. Any tree not named "TreeViewPhone" is treated
    ''' as the PC tree.
    ''' </summary>
    Private Sub PhoneTreeView_Update(ByVal CurrentTreeView As System.Windows.Forms.TreeView)
        Dim PathType As String, A As System.Exception, CustomErrorMessage As String

        Try
            ' Pass selected treeview and show this directory in the textbox
            LastTreeView = CurrentTreeView
            If LastTreeView.Name = "TreeViewPhone" Then
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPhoneDirectory.Text = ""
                Else
                    PathType = LastTreeView.SelectedNode.FullPath
                    ' A phone path starting with two backslashes loses its first character. For
                    ' example, "\\a\b" becomes "\a\b".
                    If Mid(PathType, 1, 2) = "\\" Then
                        FormFSEPtr.TextBoxPhoneDirectory.Text = Mid(PathType, 2)
                    Else
                        FormFSEPtr.TextBoxPhoneDirectory.Text = PathType
                    End If
                End If
            Else
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPCDirectory.Text = ""
                Else
                    ' The PC path comes from the node's Tag, converted to String at run time, not
                    ' from FullPath.
                    PathType = LastTreeView.SelectedNode.Tag
                    FormFSEPtr.TextBoxPCDirectory.Text = PathType
                End If
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as PhoneTreeView_Update, except the phone path keeps any leading "\\" and the PC path
    ''' uses FullPath instead of Tag.
    ''' </summary>
    Private Sub TreeViewTextBoxDirectory_Update(ByVal CurrentTreeView As System.Windows.Forms.TreeView)
        Dim PathType As String, A As System.Exception, CustomErrorMessage As String

        Try
            ' Pass selected treeview and show this directory in the textbox
            LastTreeView = CurrentTreeView
            If LastTreeView.Name = "TreeViewPhone" Then
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPhoneDirectory.Text = ""
                Else
                    PathType = LastTreeView.SelectedNode.FullPath
                    FormFSEPtr.TextBoxPhoneDirectory.Text = PathType
                End If
            Else
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPCDirectory.Text = ""
                Else
                    PathType = LastTreeView.SelectedNode.FullPath
                    FormFSEPtr.TextBoxPCDirectory.Text = PathType
                End If
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the list to its tree by name: "ListViewPC" gives the PC tree and any other list gives
    ''' the phone tree. The path is then shown from FullPath as in TreeViewTextBoxDirectory_Update.
    ''' </summary>
    Private Sub ListViewTextBoxDirectory_Update(ByVal CurrentView As System.Windows.Forms.ListView)
        Dim PathType As String, A As System.Exception, CustomErrorMessage As String

        Try
            ' Pass selected treeview and show this directory in the textbox
            If CurrentView.Name = "ListViewPC" Then
                LastTreeView = FormFSEPtr.TreeViewPC
            Else
                LastTreeView = FormFSEPtr.TreeViewPhone
            End If
            If LastTreeView.Name = "TreeViewPhone" Then
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPhoneDirectory.Text = ""
                Else
                    PathType = LastTreeView.SelectedNode.FullPath
                    FormFSEPtr.TextBoxPhoneDirectory.Text = PathType
                End If
            Else
                If LastTreeView.SelectedNode Is Nothing Then
                    FormFSEPtr.TextBoxPCDirectory.Text = ""
                Else
                    PathType = LastTreeView.SelectedNode.FullPath
                    FormFSEPtr.TextBoxPCDirectory.Text = PathType
                End If
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        Dim CustomErrorMessage As String, A As System.Exception
        Try
            ' Nothing happens until one of the update methods has set LastTreeView.
            If LastTreeView Is Nothing Then Exit Sub
            If LastTreeView.SelectedNode Is Nothing Then Exit Sub
            '/ Setting PC_Click=True will signal a refresh even if the same node is selected.
            PC_Click = True
            If Not LastTreeView.SelectedNode.Parent Is Nothing Then
                ' Moving to the parent raises AfterSelect on that tree, and Expand keeps the
                ' parent's children in view.
                LastTreeView.SelectedNode = LastTreeView.SelectedNode.Parent
                '- Expand the TreeView 1 level so user sees directory changes.
                LastTreeView.SelectedNode.Expand()
                LastTreeView.Focus()
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub
    Private Sub PasteStatus(ByVal Status As Boolean)
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            ' If (1) source is ListView and the Folder and (2) containes a copied child then allow PASTE
            FormFSEPtr.MenuItemTV_Paste.Enabled = Status
            FormFSEPtr.MenuItemTV_Paste.Visible = Status
            FormFSEPtr.MenuItemLV_Paste.Enabled = Status
            FormFSEPtr.MenuItemLV_Paste.Visible = Status
            FormFSEPtr.MenuItemLVPaste.Enabled = Status
            FormFSEPtr.MenuItemLVPaste.Visible = Status
            ' Turning paste off also clears TargetProcess, TargetPath and ReadData. Right-clicking
            ' a file therefore discards any pending target.
            If Status = False Then
                TargetProcess = ""
                TargetPath = ""
                ReadData = ""
            End If
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub AllowDragDropMenu(ByVal State As Boolean)
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            ' Drop permission is switched on all four views at once, so a drag armed on one side
            ' can drop on either side.
            FormFSEPtr.ListViewPC.AllowDrop = State
            FormFSEPtr.ListViewPhone.AllowDrop = State
            FormFSEPtr.TreeViewPC.AllowDrop = State
            FormFSEPtr.TreeViewPhone.AllowDrop = State
        Catch A
            CustomErrorMessage = ""
            ' The message carries the requested state, for example "State= True".
            CustomErrorMessage = "State= " & State
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Dim A As System.Exception, CustomErrorMessage As String
        Try
            ' Every window message goes through this wrapper, so an exception raised while the
            ' base class handles a message goes to ErrorHandler instead of leaving WndProc.
            MyBase.WndProc(m)
        Catch A
            CustomErrorMessage = ""
            ErrorHandler(A, CustomErrorMessage, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdTimeout1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout1.Click
        Dim A As System.Exception

        Try
            ' Only this item ends up checked, and the user-defined item's text is reset.
            CmdTimeout = 1
            MenuCmdTimeout1.Checked = True
            MenuCmdTimeout3.Checked = False
            MenuCmdTimeout5.Checked = False
            MenuCmdTimeout10.Checked = False
            MenuCmdTimeout15.Checked = False
            MenuCmdTimeout20.Checked = False
            MenuCmdTimeout30.Checked = False
            MenuCmdTimeoutUser.Checked = False
            MenuCmdTimeoutUser.Text = "User Def (Not Set)"
            ' Str(1) gives " 1" with a leading space for the sign, and Trim stores "1". The value
            ' is saved before SetCmdTimeout runs, so a failing call still leaves the new setting
            ' saved and checked.
            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
        Catch A
            ErrorHandler(A, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Identical to MenuCmdTimeout1_Click except for the value 3 and the item checked.
    ''' </summary>
    Private Sub MenuCmdTimeout3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCmdTimeout3.Click
        Dim A As System.Exception

        Try
            CmdTimeout = 3
            MenuCmdTimeout1.Checked = False
            MenuCmdTimeout3.Checked = True
            MenuCmdTimeout5.Checked = False
            MenuCmdTimeout10.Checked = False
            MenuCmdTimeout15.Checked = False
            MenuCmdTimeout20.Checked = False
            MenuCmdTimeout30.Checked = False
            MenuCmdTimeoutUser.Checked = False
            MenuCmdTimeoutUser.Text = "User Def (Not Set)"
            ' Stored as "3" after Trim, then applied through SetCmdTimeout, with the result kept
            ' in AnsGeneral.
            SaveSetting("FSE", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
        Catch A
            ErrorHandler(A, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
