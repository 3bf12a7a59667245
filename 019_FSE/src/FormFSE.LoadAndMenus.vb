' The form's load routine reads the saved window state and file mode, makes 20-pixel thumbnails of
' five status images, creates objects from FileSystem.dll and gets the COMMP2K and COMMQC
' references from Engine, closing the form if either is not found. The menu handlers share
' module-level fields: SourceProcess, SourcePath, SourceFile, Source, TargetProcess and
' TargetPath. Cut and Copy append a verb to SourceProcess, and a later paste hands that state to
' CopyPasteDelete. Delete clears every one of these fields when it ends. The view handlers apply
' one view to both list views and keep the main menu and context menu check marks in step.
Imports System.IO
Imports System.Threading
Imports System.Text.RegularExpressions


Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Context Menus"

#End Region

#Region "Form Events"

    Private Sub FormFSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' GetSetting returns the empty default when nothing was saved, and the Select below
            ' maps that to Maximized.
            Dim FormState As String = GetSetting("FSE", "WindowState", "State", "")
            'Mono draws a button's caption only where its text area is a line high: the 20 px button gets the room of its padding
            If Type.GetType("Mono.Runtime") IsNot Nothing Then ButtonReadFiles.Padding = New Padding(0, -2, 0, -2)

            ''THUMBIMAGE LOAD
            ''HERE WE CREATE THE IMAGE TO BE PUT IN APPIMAGE
            ImageRed = Image.FromFile(IO.Path.Combine(FSEAppPath, "Red.gif"))
            ' Image.FromFile throws if a file is missing; the outer Catch then hands the error to
            ' ErrorHandler, and the rest of the load, including the DLL setup, is skipped.
            ImageBlue = Image.FromFile(IO.Path.Combine(FSEAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(FSEAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(FSEAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(FSEAppPath, "Yellow.gif"))

            ' Each image must be loaded before it is shrunk. ToThumbnail disposes the full image
            ' it is given, so assigning back to the same variable replaces it with the 20x20 copy
            ' and leaves no disposed image reachable.
            ImageBlue = ToThumbnail(ImageBlue)
            ImageRed = ToThumbnail(ImageRed)
            ImageGreen = ToThumbnail(ImageGreen)
            ImagePink = ToThumbnail(ImagePink)
            ImageYellow = ToThumbnail(ImageYellow)

            ''//Initiliaze The Dlls
            ClassStartUpPtr = LoadDll(FSEAppPath, "FileSystem.dll", "ClassStartUp")
            ' Initialize receives Engine before any lookup through Engine.GetObjectReference
            ' below.
            ClassStartUpPtr.Initialize(Engine)

            'Used in FSE-RL
            FSACPtr = LoadDll(FSEAppPath, "FileSystem.dll", "FSAC")

            ' GetObjectReference sets Found, and 0 means no reference was found. Close followed by
            ' Exit Sub stops the load before any later object or setting is used.
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormFSEPtr.Close()
                Exit Sub
            End If

            ' QCPtr comes from the same DLL as ClassStartUpPtr and FSACPtr, under another class
            ' name.
            QCPtr = LoadDll(FSEAppPath, "FileSystem.dll", "QC")

            CommQCPtr = Engine.GetObjectReference("COMMQC", Found)
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMQC pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormFSEPtr.Close()
                Exit Sub
            End If

            ''//Initialize From GENERAL MODULE
            InitializeObjects()

            ''WE WILL USE THIS CI TO FORMAT LABELS WHEN WE DISPLAY THE FREE SPACE IN BOTH TREE VIEWS
            oldCI = Thread.CurrentThread.CurrentCulture
            ' The previous culture is kept in oldCI. Until it is restored, every later formatting
            ' call on this thread uses en-US rules, not only the free-space labels.
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
            ' The caption gains the version here; the Closed handler sets it back to the plain
            ' title.
            FormFSEPtr.Text += " v" & FSEVersion

            DragDropContextMenu = FormFSEPtr.ContextMenuDragDrop

            ' "Normal" keeps the window state set on the form. An empty, unknown or unsaved value
            ' falls to Case Else and maximizes.
            Select Case FormState
                Case "Maximized"
                    FormFSEPtr.WindowState = FormWindowState.Maximized
                Case "Minimized"
                    FormFSEPtr.WindowState = FormWindowState.Minimized
                Case "Normal"
                Case Else
                    FormFSEPtr.WindowState = FormWindowState.Maximized
            End Select


            ' The saved mode runs the matching radio button click handler directly, as if the user
            ' had clicked it. An empty or unknown value matches no case, so no mode handler runs.
            FileReadMode = GetSetting("FSE", "Settings", "FileMode", "")
            Select Case FileReadMode
                Case "P2K"
                    FormFSEPtr.RadioButtonP2k_Click(FormFSEPtr, New System.EventArgs)
                Case "QC"
                    FormFSEPtr.RadioButtonQC_Click(FormFSEPtr, New System.EventArgs)
                Case "BOTH"
                    FormFSEPtr.RadioButtonP2k_QC_Compare_Click(FormFSEPtr, New System.EventArgs)
            End Select

            ' In RADIOCOMM mode both references are fetched again, with the same close-and-exit
            ' rule. In every other mode txtStatus is shown instead.
            If RunAs = "RADIOCOMM" Then
                CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
                If Found = 0 Then
                    IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                    FormFSEPtr.Close()
                    Exit Sub
                End If

                CommQCPtr = Engine.GetObjectReference("COMMQC", Found)
                If Found = 0 Then
                    IntResponse = MsgBox("Could not find COMMQC pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                    FormFSEPtr.Close()
                    Exit Sub
                End If
            Else
                txtStatus.Visible = True
            End If

            'LOAD LISTVIEW PHONE HEADERS - WILL BE USED UP LOADED WITH DATA ATER USER SELECTS
            ListViewPhoneHeader(FormFSEPtr.ListViewPhone)
            ListViewPCHeader()

            ' The PC tree is loaded here only when the compare button is not checked after the
            ' file-mode handler has run.
            If Not FormFSEPtr.RadioButtonP2k_QC_Compare.Checked Then
                LoadTreeViewPC()
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only the caption is reset, so a folder name shown in the title does not remain.
    ''' </summary>
    Private Sub FormFSE_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            ''ONE OF THE PROBLEMS WITH FSE IS THAT THE TEXT ON THE CONTROL BOX
            'CHANGES TO SHOW THE SELECTION OF A FOLDER LEVEL
            FormFSEPtr.Text = "File System Explorer"
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The Finally block disposes the input even when GetThumbnailImage throws, so the caller must
    ''' not use the passed image afterwards. dummyCallBack fills the abort-callback parameter.
    ''' </summary>
    Private Function ToThumbnail(ByVal FullImage As Image) As Image
        Try
            Return FullImage.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Finally
            FullImage.Dispose()
        End Try
    End Function

#End Region

#Region "TreeView"

#Region "TreeView Paste Code"

    ''' <summary>
    ''' Both trees are collapsed together, whichever one opened the menu.
    ''' </summary>
    Private Sub MnuCollapseAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuCollapseAll.Click

        Try

            TreeViewPC.CollapseAll()
            TreeViewPhone.CollapseAll()

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Only the PC tree is reloaded; the phone tree is left as it is.
    ''' </summary>
    Private Sub MnuRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuRefresh.Click

        Try

            LoadTreeViewPC()

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemAboutFSE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemAboutFSE.Click

        Try

            FormAboutPtr.ShowDialog()

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Collaspe_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTV_Collaspe.Click

        Try

            If TVMouseSelection Is Nothing = False Then

                ''Pass the mouse_UP node to the selection node
                ''By using the right mouse button, the mouse tree will sometimes be empty.
                TVMouseSelection.Collapse()

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Expand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTV_Expand.Click

        Try

            If TVMouseSelection Is Nothing = False Then

                ''Pass the mouse_UP node to the selection node
                ''By using the right mouse button, the mouse tree will sometimes be empty.
                TVMouseSelection.Expand()

            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Cut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTV_Cut.Click

        Try

            ' If no control is active, reading Name throws and the Catch reports the error.
            Dim control As String = FormFSEPtr.ActiveControl.Name

            ' ReadData is cleared before the active control is checked, so it is empty whichever
            ' branch follows.
            ReadData = ""

            Select Case control

                Case "TreeViewPhone"

                    Exit Sub

                Case "TreeViewPC"

            End Select

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTV_Copy.Click

        Try

            Dim control As String = FormFSEPtr.ActiveControl.Name

            ReadData = ""

            Select Case control

                Case "ListViewPhone"

                    Exit Sub

                Case "ListViewPC"

            End Select

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Paste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTV_Paste.Click

        Try

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTV_Delete.Click
        Try

            ' The same Nothing rule applies to ActiveControl here.
            Dim control As String = FormFSEPtr.ActiveControl.Name

            Select Case control

                Case "TreeViewPhone"

                    Exit Sub

                Case "TreeViewPC"

            End Select

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemTV_Rename_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTV_Rename.Click


        Try

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region


#End Region

#Region "ListView"

#Region "Cut_Copy_Paste"

    ''' <summary>
    ''' The verb is appended, not assigned. For example, "FSAC" becomes "FSACCut", and the substring
    ''' matches in Delete still find "FSAC".
    ''' </summary>
    Private Sub MenuItemLV_Cut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Cut.Click
        Try

            ' Repeated Cut clicks keep appending, so "FSAC" becomes "FSACCutCut".
            SourceProcess += "Cut"

            PasteStatus(True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemLV_Copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Copy.Click

        Try

            ' Copy works like Cut but appends "Copy".
            SourceProcess += "Copy"

            PasteStatus(True)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' This handler also handles MenuItemTV_Paste.Click, so a tree paste runs both this handler and
    ''' MenuItemTV_Paste_Click.
    ''' </summary>
    Private Sub MenuItem_Paste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Paste.Click, MenuItemTV_Paste.Click, MenuItemLVPaste.Click

        Try

            ' Under Mono the context menu comes before MouseUp, so the target is taken here from
            ' the control the menu was opened on, as MouseUp takes it (on a tree, only at a node).
            Dim MenuSource As Control = CType(sender, MenuItem).GetContextMenu().SourceControl
            ' VB's Or evaluates both sides. GetTargetInfo runs for any list view, or for a tree
            ' when a node was hit. Otherwise CopyPasteDelete uses the target fields as they
            ' already are.
            If TypeOf MenuSource Is ListView Or TVMouseSelection IsNot Nothing Then GetTargetInfo(MenuSource)
            CopyPasteDelete()

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemLV_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Delete.Click
        Try

            ' With no file selected, Exit Sub still runs the Finally block, so all source and
            ' target fields are cleared.
            If SourceFile = "" Then Exit Sub

            ' PC files need no phone connection. For a phone source, USB enumeration is waited on
            ' in the matching mode only when PhoneCommunicationMode differs from the whole
            ' SourceProcess string.
            If SourceProcess <> "PC" Then

                If PhoneCommunicationMode <> SourceProcess Then

                    ' Regex.Match succeeds on a substring anywhere, so a verb appended by Cut or
                    ' Copy does not stop the match. FSAC is tested before QC.
                    If Regex.Match(SourceProcess, "FSAC").Success Then

                        IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", "FSAC", True)

                    ElseIf Regex.Match(SourceProcess, "QC").Success Then

                        IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", "QC", True)

                    End If

                End If

            End If

            ' The path and file are joined without a separator, so SourcePath must end with one.
            ' For example, "C:\tmp\" and "a.txt" give "C:\tmp\a.txt".
            Dim message As String = String.Format("Are you sure you want to delete the file {0}{0}{1}{2}.", vbCrLf, SourcePath, SourceFile)

            ' Cancel leaves through Finally, so the selection is cleared as well.
            If MessageBox.Show(message, "Confirm file delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk) _
            = Windows.Forms.DialogResult.Cancel Then Exit Sub

            Dim Deleted As Boolean = False

            ' The same FSAC, QC, PC test order decides which object deletes the file, and only
            ' that side is refreshed.
            If Regex.Match(SourceProcess, "FSAC").Success Then

                Deleted = FSACPtr.FileDelete(SourcePath & SourceFile)
                If Deleted Then P2kRefresh()

            ElseIf Regex.Match(SourceProcess, "QC").Success Then

                ' Mid from position 2 drops the first character, so "xab/" becomes "ab/". Because
                ' SourcePath itself is changed, the status message below shows the shortened path.
                SourcePath = Mid(SourcePath, 2)

                Deleted = QCPtr.FileDelete(SourcePath & SourceFile)
                If Deleted Then QCRefresh(False)

            ElseIf Regex.Match(SourceProcess, "PC").Success Then

                ' PC_Delete reports success with a non-zero result.
                Deleted = (PC_Delete(SourcePath & SourceFile, True) <> 0)
                If Deleted Then LoadTreeViewPC()

            End If

            ' If no branch matched, Deleted stays False and no status is printed.
            If Deleted Then PrintStatus("Successful Deletion of " & SourcePath & SourceFile, 1)

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        Finally

            ' These fields are cleared on every exit, including errors, so a later paste or delete
            ' cannot reuse this selection.
            Source = ""
            SourceProcess = ""
            SourcePath = ""
            SourceFile = ""
            TargetProcess = ""
            TargetPath = ""

        End Try

    End Sub

    Private Sub MenuItemLV_Rename_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Rename.Click

        Try

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

#Region "Checksum"

    Private Sub MenuItemLVChecksum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLVChecksum.Click

        Try

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

#Region "Explore"

    Private Sub MenuItemLV_Explore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLV_Explore.Click
        Try

            ' PC_Click is set before forwarding, so the double-click handler sees it.
            PC_Click = True

            ' Any active control other than ListViewPC, including a tree, goes to the phone
            ' handler.
            If FormFSEPtr.ActiveControl.Name = "ListViewPC" Then

                ListViewPC_DoubleClick(FormFSEPtr.ActiveControl, e)

            Else

                ListViewPhone_DoubleClick(FormFSEPtr.ActiveControl, e)
            End If

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

#Region "View"

    ''' <summary>
    ''' Each view item has a main menu copy and a context menu copy. Both are handled here and both
    ''' are checked, after the four-way uncheck clears the previous choice.
    ''' </summary>
    Private Sub MenuItemTiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTiles.Click, MenuItemLV_Tiles.Click

        Try

            MenuItemView_Uncheck()
            ' Tiles maps to LargeIcon; no Tile view is used.
            FormFSEPtr.ListViewPC.View = View.LargeIcon
            FormFSEPtr.ListViewPhone.View = View.LargeIcon
            FormFSEPtr.MenuItemTiles.Checked = True
            FormFSEPtr.MenuItemLV_Tiles.Checked = True

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemIcons.Click, MenuItemLV_Icons.Click

        Try

            MenuItemView_Uncheck()
            FormFSEPtr.ListViewPC.View = View.SmallIcon
            FormFSEPtr.ListViewPhone.View = View.SmallIcon
            FormFSEPtr.MenuItemIcons.Checked = True
            FormFSEPtr.MenuItemLV_Icons.Checked = True

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemList.Click, MenuItemLV_List.Click

        Try

            MenuItemView_Uncheck()
            FormFSEPtr.ListViewPC.View = View.List
            FormFSEPtr.ListViewPhone.View = View.List
            FormFSEPtr.MenuItemList.Checked = True
            FormFSEPtr.MenuItemLV_List.Checked = True

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuItemDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemDetails.Click, MenuItemLV_Details.Click

        Try

            MenuItemView_Uncheck()
            FormFSEPtr.ListViewPC.View = View.Details
            FormFSEPtr.ListViewPhone.View = View.Details
            FormFSEPtr.MenuItemDetails.Checked = True
            FormFSEPtr.MenuItemLV_Details.Checked = True

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' All eight items are cleared so that only the caller's pair stays checked.
    ''' </summary>
    Private Sub MenuItemView_Uncheck()

        Try

            FormFSEPtr.MenuItemTiles.Checked = False
            FormFSEPtr.MenuItemIcons.Checked = False
            FormFSEPtr.MenuItemList.Checked = False
            FormFSEPtr.MenuItemDetails.Checked = False

            FormFSEPtr.MenuItemLV_Tiles.Checked = False
            FormFSEPtr.MenuItemLV_Icons.Checked = False
            FormFSEPtr.MenuItemLV_List.Checked = False
            FormFSEPtr.MenuItemLV_Details.Checked = False

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

#End Region

#Region "Drag and Drop Menu"

    ''' <summary>
    ''' Unlike the paste handler, this one calls no GetTargetInfo, so CopyPasteDelete uses the
    ''' target fields current when the drag-drop menu was clicked.
    ''' </summary>
    Private Sub MenuItemCopyHere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemCopyHere.Click

        Try

            SourceProcess += "Copy"
            CopyPasteDelete()

        Catch ex As Exception

            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

#End Region

End Class
