' Drives a two-pane file browser: a phone side built from the device's file listing and a PC side
' built from local drives, with copy, cut and paste between them. A device search is parsed into
' PhoneSearchArray and normalized. The recursive MakeTreeViewPath turns it into tree nodes and
' records folder paths in TreePathNodes and TreePathNames. The list loaders then pick the children
' of a chosen path into parallel collections and rows, keeping a file-name list whose indexes
' match the rows. On the PC side, drive nodes come from GetLogicalDrives and EnumerateDirs fills
' the PCFiles collections that LoadListViewPC reads. GetSourceInfo and GetTargetInfo must run
' before CopyPasteDelete, which consumes the shared Source and Target values and clears them when
' it ends, and errors go through ErrorHandler, which fetches the shared handler object on first
' use.
Option Strict Off
Option Explicit On

Imports System.Threading

Module ModuleGeneral

    Private SelectedNodes() As TreeNode
    Private directoryList As New CollectionString
    Private directories As New CollectionString

    ''' <summary>
    ''' Pauses for the given number of seconds while pumping window messages with DoEvents, so the
    ''' form keeps repainting and responding during the wait; Seconds is only read.
    ''' </summary>
    Public Sub Wait_Monitor(ByRef Seconds As Double)

        Try
            Dim t = DateAndTime.Timer

            ' DateAndTime.Timer counts seconds since midnight and restarts at zero, so elapsed
            ' time is taken modulo 86400: starting at 86399.5 and reading 0.7 gives (0.7 - 86399.5
            ' + 86400) Mod 86400 = 1.2. Seconds must be below 86400, since the result never
            ' reaches it.
            Do

                Application.DoEvents()

            Loop Until (DateAndTime.Timer - t + 86400) Mod 86400 >= Seconds


        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the phone pane from scratch and returns 1 when done. When anything throws, the
    ''' error goes to ErrorHandler and the function ends without a Return, giving the Integer
    ''' default 0. The tree-path collections are replaced before LoadTreeViewP2k runs because
    ''' MakeTreeViewPath appends to them and TreePathNames rejects a key that is already present.
    ''' </summary>
    Public Function RefreshFSAC() As Integer

        Try

            TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
            ReDim SelectedNodes(0)
            TreePathNodes = New Collection
            TreePathNames = New Collection
            ' ListViewPhoneHeader clears the list's columns and items too, so the old listing is
            ' gone before the new tree is loaded.
            ListViewPhoneHeader(FormFSEPtr.ListViewPhone)

            LoadTreeViewP2k()

            ' "NEW" is a PrintStatus keyword that empties the status box rather than text to show.
            PrintStatus("NEW")
            Return 1

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Function

    ''' <summary>
    ''' Asks the device for its file list, parses each entry into PhoneSearchArray, normalizes the
    ''' paths and hands them to LoadTreeViewPhone to build the folder tree. PhoneSearchArray,
    ''' PhoneFilesArray, PhoneDelimiter and TotalFilesRead are shared with the list view and copy
    ''' code, which read what this leaves behind. Debug records how far the method got, so
    ''' ErrorHandler receives the stage, the loop indexes and the current split parts, separated by
    ''' the ChrW(219) character.
    ''' </summary>
    Public Sub LoadTreeViewP2k()
        Dim Temp As String()
        Dim SearchArray() As String
        Dim J As Integer
        Dim I As Integer
        Dim Top As Integer
        Dim TempTop As Integer
        Dim Debug As Integer

        Temp = New String() {""}
        SearchArray = New String() {}

        Try

            Debug = 0

            TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
            TreeViewFilesCnt = 0
            TreeViewFilesElement = 0
            Debug = 1

            ' PhoneDelimiter is cleared so it is picked afresh from this listing below; until a
            ' name with a separator is seen it stays empty.
            PhoneDelimiter = ""
            ' SearchArray is read after this call, so FileSearch must supply its entries through
            ' that argument; the return code in IntResponse is not checked here.
            IntResponse = FSACPtr.FileSearch(SearchArray)
            ' Both shared phone lists are reset before parsing, so entries from an earlier search
            ' never mix with this one.
            ReDim PhoneSearchArray(0)
            PhoneFilesArray.Clear()

            If SearchArray Is Nothing Then
                PrintStatus("Invalid Search data or 'Extrabytes Entry' is incorrect.")
                Exit Sub
            End If

            For I = 1 To SearchArray.GetUpperBound(0)
                ReDim Preserve PhoneSearchArray(I - 1)

                ' Each entry is a "|" separated list of KEY=value pairs:
                ' "FILENAME=/a/b.txt|SIZE=10|OWNER=3" gives FileName "/a/b.txt", FileSize "10" and
                ' FileOwnerID "3". Keys other than the four below are ignored, and a value that
                ' itself contains "=" is cut at that character because only element 1 of the split
                ' is taken.
                Temp = Split(SearchArray(I), "|")

                For J = 0 To Temp.GetUpperBound(0)
                    Select Case Split(Temp(J), "=")(0)
                        Case "FILENAME"
                            PhoneSearchArray(I - 1).FileName = Split(Temp(J), "=")(1)
                            ' PhoneFilesArray keeps each name as reported, before the normalizing
                            ' pass below rewrites the name held in PhoneSearchArray.
                            PhoneFilesArray.Add(PhoneSearchArray(I - 1).FileName)
                        Case "ATTRIBUTES"
                            PhoneSearchArray(I - 1).FileAttribute = Split(Temp(J), "=")(1)
                        Case "OWNER"
                            PhoneSearchArray(I - 1).FileOwnerID = Split(Temp(J), "=")(1)
                        Case "SIZE"
                            PhoneSearchArray(I - 1).FileSize = Split(Temp(J), "=")(1)
                    End Select
                Next J
            Next I

            Top = PhoneSearchArray.GetUpperBound(0)
            ' Top is 0 both with no entry and with one, so the count is taken from SearchArray.
            ' With no entry no tree is built, and TotalFilesRead is left unchanged.
            If SearchArray.GetUpperBound(0) < 1 Then Exit Sub
            ' TotalFilesRead counts the entries parsed, Top + 1.
            TotalFilesRead = Top + 1

            Debug = 2

            ' Rewrites every name so the tree and list views see one form. Splitting on the
            ' delimiter and rejoining only the non-empty parts drops leading and doubled
            ' separators: "/a//b.txt" splits to "", "a", "", "b.txt" and comes back as "a/b.txt".
            ' A trailing separator after the last non-empty part stays, because the empty final
            ' part is only skipped, not used to end the string.
            For I = 0 To Top
                ' The delimiter is chosen once, from the first name containing either separator,
                ' with "\" tested before "/"; every later name is split with that same character.
                ' With no delimiter yet, VB's Split with an empty delimiter returns the whole name
                ' as one part, so such a name is kept unchanged.
                If PhoneDelimiter = "" Then
                    If InStr(PhoneSearchArray(I).FileName, "\") Then
                        PhoneDelimiter = "\"
                    ElseIf InStr(PhoneSearchArray(I).FileName, "/") Then
                        PhoneDelimiter = "/"
                    End If
                End If

                Temp = Split(PhoneSearchArray(I).FileName, PhoneDelimiter)
                PhoneSearchArray(I).FileName = ""

                TempTop = Temp.GetUpperBound(0)
                For J = 0 To TempTop
                    Debug = 3
                    If Temp(J) <> "" Then
                        If J = TempTop Then
                            PhoneSearchArray(I).FileName += Temp(J)
                        Else
                            PhoneSearchArray(I).FileName += Temp(J) + PhoneDelimiter
                        End If
                        Debug = 4
                    End If
                Next J
            Next I

            Debug = 5
            ' The tree is built only after every name is normalized, because LoadTreeViewPhone
            ' splits them with PhoneDelimiter and takes each part as a folder level.
            LoadTreeViewPhone()
            Debug = 6


        Catch ex As Exception
            ErrorHandler(ex, String.Format("Join(Temp)= {1}{0}" & _
                             "I= {2}{0}" & _
                             "PhoneSearchArray.GetUpperBound= {3}{0}" & _
                             "J= {4}{0}" & _
                             "Top= {5}{0}" & _
                             "Debug= {6}", ChrW(219), Join(Temp, " "), I, Top, J, TempTop, Debug))
        End Try
    End Sub

    ''' <summary>
    ''' Builds a folder tree from the shared QCSearchArray, using only entries whose FileType is
    ''' "Directory". Each path is split on "/" and its first part is blanked, so every directory
    ''' hangs under one root node whose text is empty: "/a/b" becomes "", "a", "b". Entries without
    ''' a "/" add nothing. The method expects at least one node afterwards, because it selects and
    ''' expands Nodes.Item(0).
    ''' </summary>
    Public Sub LoadTreeViewQC(ByVal TV As System.Windows.Forms.TreeView)
        Dim Temp As String()
        Dim TempFileName As String()
        Dim I As Integer

        Try

            Cursor.Current = Cursors.WaitCursor

            ' Scrolling is switched off while nodes are added and restored after CollapseAll, as
            ' the comment below describes.
            TV.Scrollable = False

            For I = 0 To QCSearchArray.GetUpperBound(0)
                If QCSearchArray(I).FileType = "Directory" Then
                    TempFileName = Split(QCSearchArray(I).FileName, "/")
                    If TempFileName.GetUpperBound(0) > 0 Then
                        TempFileName(0) = ""
                        Temp = TempFileName
                        ' Image 0 is passed explicitly, though MakeTreeViewPath sets every new
                        ' node's image indexes to 0 either way.
                        MakeTreeViewPath(TV.Nodes, Temp, 0, TV, 0)
                    End If
                End If
            Next I

            'only 1st node displayed when width of control is less than text width
            'following lines resolve the problem
            TV.CollapseAll()
            TV.Scrollable = True
            TV.SelectedNode = TV.Nodes.Item(0)
            TV.SelectedNode.Expand()

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the phone folder tree from the normalized names in PhoneSearchArray. The last part of
    ''' each name is dropped as the file name and only the folder parts go to MakeTreeViewPath. For
    ''' "a/b/c.txt" the parts "a", "b" remain and give nodes a then b; "a/c.txt" leaves only "a",
    ''' whose upper bound is 0, and adds nothing; a bare "c.txt" leaves an empty array with upper
    ''' bound -1 and is skipped too. Unlike LoadTreeViewQC, the final selection is guarded for an
    ''' empty tree.
    ''' </summary>
    Public Sub LoadTreeViewPhone()
        Dim Temp As String()
        Dim Xx As Integer
        Dim Debug As Integer
        Dim Tree As System.Windows.Forms.TreeView
        Dim TempFileName As String()

        Try

            Tree = FormFSEPtr.TreeViewPhone
            Cursor.Current = Cursors.WaitCursor

            Tree.Scrollable = False
            Debug = 0

            For Xx = 0 To PhoneSearchArray.GetUpperBound(0)
                TempFileName = Split(PhoneSearchArray(Xx).FileName, PhoneDelimiter)

                Debug = 1
                ' ReDim Preserve to one less than the upper bound removes the final element and
                ' keeps the rest in order.
                ReDim Preserve TempFileName(TempFileName.GetUpperBound(0) - 1)

                Debug = 2
                If TempFileName.GetUpperBound(0) > 0 Then
                    Temp = TempFileName
                    Debug = 3
                    ' The whole folder array is passed, not just its first part: MakeTreeViewPath
                    ' walks it one level per call and joins the full array with PhoneDelimiter as
                    ' the TreePathNames key.
                    MakeTreeViewPath(Tree.Nodes, Temp, 0, Tree)
                    Debug = 4
                End If
            Next Xx

            'only 1st node displayed when width of control is less then text width
            'following lines resolve the problem
            Tree.CollapseAll()
            Tree.Scrollable = True
            If Tree.Nodes.Count > 0 Then
                Tree.SelectedNode = Tree.Nodes.Item(0)
                Tree.SelectedNode.Expand()
            End If
            Cursor.Current = Cursors.Default


        Catch ex As Exception
            ' On failure, the index, the stage marker and the name being handled go to
            ' ErrorHandler.
            ErrorHandler(ex, String.Format("Xx= {1}{0}" & _
                             "Debug Pointer= {2}{0}" & _
                             "PhoneSearchArray(Xx).FileName= {3}", ChrW(219), Xx, Debug, PhoneSearchArray(Xx).FileName))
        End Try
    End Sub

    ''' <summary>
    ''' Recursive walk that makes sure a chain of nodes exists for fields(field_num) onward below
    ''' parent_nodes. At each level it looks for a child whose text equals the current field; a
    ''' match is descended into, otherwise a node is added and the rest of the path is built beneath
    ''' it. Recursion stops once field_num passes the last field. A one-element fields array never
    ''' matches an existing node, so it always adds a new one. The Image argument is passed down,
    ''' but new nodes always get image index 0.
    ''' </summary>
    Private Sub MakeTreeViewPath(ByVal parent_nodes As System.Windows.Forms.TreeNodeCollection, ByVal fields() As String, ByVal field_num As Integer, ByVal Tree As System.Windows.Forms.TreeView, Optional ByVal Image As Short = 0)
        Dim found_it As Boolean
        Dim node As TreeNode
        Dim new_node As TreeNode

        Try

            If field_num > fields.GetUpperBound(0) Then Exit Sub

            ' found_it is never reset inside the loop, so once any child matches, no new node is
            ' added at this level; if several children carry the same text, each of them is
            ' descended into.
            For Each node In parent_nodes
                With node
                    If fields.Length = 1 Then
                        found_it = False
                        Exit For
                    ElseIf .Text = fields(field_num) Then
                        MakeTreeViewPath(.Nodes, fields, field_num + 1, Tree, Image)
                        found_it = True
                    End If
                End With
            Next node

            If Not found_it Then
                new_node = parent_nodes.Add(fields(field_num))
                TreePathNodes.Add(new_node) 'End File Version 11 - Use the new_node.FullPath as the path key
                ' TreePathNodes is a VB Collection, which counts from 1, so Item(Count) is the
                ' node just added. Its Tag is set to its FullPath, which TreeView joins with its
                ' PathSeparator ("\" by default) whatever PhoneDelimiter is; GetTargetInfo later
                ' splits that Tag on "\".
                TreePathNodes.Item(TreePathNodes.Count).Tag = TreePathNodes.Item(TreePathNodes.Count).FullPath
                Try
                    ' The key and item are the whole joined path, not the prefix down to this
                    ' level, so every new node in one call tries the same key; only the first add
                    ' succeeds and the rest throw and are ignored here. TreePathNames thus holds
                    ' full folder paths such as "a/b", which LoadListViewP2k checks to mark
                    ' folders for some Model values.
                    TreePathNames.Add(Key:=Join(fields, PhoneDelimiter), Item:=Join(fields, PhoneDelimiter), Before:=Nothing, after:=Nothing) 'End File Version 11
                Catch ex As Exception
                End Try

                With new_node
                    .ImageIndex = 0
                    .SelectedImageIndex = 0
                End With
                MakeTreeViewPath(new_node.Nodes, fields, field_num + 1, Tree, Image)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Clears a tree inside BeginUpdate and EndUpdate so it repaints once. EndUpdate and the cursor
    ''' reset sit in Finally, so painting resumes even when Clear throws. The selection is dropped
    ''' before the nodes are removed.
    ''' </summary>
    Public Sub TreeViewClearNodes(ByVal tree As System.Windows.Forms.TreeView)

        Try

            tree.BeginUpdate()
            Cursor.Current = Cursors.WaitCursor
            Try
                tree.SelectedNode = Nothing
                tree.Nodes.Clear()
            Finally
                tree.EndUpdate()
                Cursor.Current = Cursors.Default
            End Try
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Lists the immediate children of Path from QCSearchArray in the given ListView. Entries are
    ''' grouped by the path part right after Path, and the first entry seen for a child supplies its
    ''' size, attribute and owner. The six collections are parallel, one slot per listed child: the
    ''' one named ViewFilesModifyDate holds the image index, ViewFilesCreationDate the attribute and
    ''' ViewFilesIcon the owner. Which file-name list is refreshed depends on LV.Name.
    ''' </summary>
    Public Sub LoadListViewQC(ByVal LV As System.Windows.Forms.ListView, ByVal Path As String)
        Dim SplitPath As String()
        Dim MaxArray As Integer
        Dim ViewFilesSize As CollectionString
        Dim ViewFilesCreationDate As CollectionString
        Dim ViewFilesModifyDate As CollectionInt16
        Dim ViewFilesName As CollectionString
        Dim ViewFilesIcon As CollectionString
        Dim ViewFilePath As CollectionString
        Dim I As Integer
        Dim FileName As String
        Dim Temp As String()
        Dim J As Integer

        Try

            ' MaxArray is the index of Path's last part, so index MaxArray + 1 of a split entry is
            ' the child's name. For Path "/a", SplitPath is "", "a" and MaxArray is 1; the entry
            ' "/a/b/c" splits to "", "a", "b", "c" and gives child "b".
            SplitPath = Split(Path, "/")
            MaxArray = SplitPath.GetUpperBound(0)

            ViewFilesModifyDate = New CollectionInt16
            ViewFilesName = New CollectionString
            ViewFilesSize = New CollectionString
            ViewFilesCreationDate = New CollectionString
            ViewFilesIcon = New CollectionString
            ViewFilePath = New CollectionString

            Cursor.Current = Cursors.WaitCursor

            ' The trailing "/" makes the prefix test below match whole folder names only: "/a/"
            ' matches "/a/b" but not "/ab/c". Path keeps this slash, so the names added to the
            ' file-name list are Path + child.
            Path = Path + "/"

            If LV.Name = "ListViewPC" Then
                ListViewPCFileName.Clear()
            Else
                ListViewPhoneFileName.Clear()
            End If
            LV.Items.Clear()

            For I = 0 To QCSearchArray.GetUpperBound(0)
                FileName = QCSearchArray(I).FileName

                If Mid(FileName, 1, Path.Length) = Path Then
                    Temp = Split(FileName, "/")
                    Try
                        ' The Contains check collapses every deeper entry under the same child
                        ' into one row. An index error on a short entry is swallowed by the Try,
                        ' and that entry is skipped.
                        If Not ViewFilesName.Contains(Temp(MaxArray + 1)) Then
                            ViewFilesName.Add(Temp(MaxArray + 1))
                            ViewFilesSize.Add(QCSearchArray(I).FileSize)
                            ViewFilesCreationDate.Add(QCSearchArray(I).FileAttribute)
                            ViewFilesIcon.Add(QCSearchArray(I).FileOwnerID)
                            ViewFilePath.Add(FileName)
                            ' Image index 0 marks folders throughout this module; GetSourceInfo
                            ' and GetTargetInfo test ImageIndex <> 0 to tell files from folders.
                            ' Other indexes are picked by extension. The patterns are not
                            ' anchored, so a match anywhere in the path counts, and the first
                            ' matching test wins.
                            If QCSearchArray(I).FileType = "Directory" Then
                                ViewFilesModifyDate.Add(0)
                            Else
                                If System.Text.RegularExpressions.Regex.Match(FileName, "(\.bmp|\.jpg|\.gif|\.emp)").Success Then
                                    ViewFilesModifyDate.Add(3)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileName, "(\.mid|\.wav|\.mp3|\.mp_|\.m4a)").Success Then
                                    ViewFilesModifyDate.Add(4)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileName, "(\.bar)").Success Then
                                    ViewFilesModifyDate.Add(5)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileName, "(\.txt)").Success Then
                                    ViewFilesModifyDate.Add(7)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileName, "(\.phb)").Success Then
                                    ViewFilesModifyDate.Add(6)
                                Else
                                    ViewFilesModifyDate.Add(2)
                                End If
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next I

            ' Items were cleared before the loop and are added in order, so item J lines up with
            ' slot J of every collection and of the file-name list built beside it.
            For J = 0 To ViewFilesName.Count - 1
                'Changed to use a Multi-Column ListView for ability to do column sorts

                With LV
                    .Items.Add(ViewFilesName.Item(J))
                    .Items(J).ImageIndex = ViewFilesModifyDate.Item(J)
                    .Items(J).Tag = ViewFilePath.Item(J)
                    .Items(J).SubItems.Add(ViewFilesSize.Item(J))
                    .Items(J).SubItems.Add(ViewFilesCreationDate.Item(J))
                    .Items(J).SubItems.Add(ViewFilesIcon.Item(J))
                End With

                'Use this variable for interacting with the selected listview item (path string is too complex to use for this purpose)
                If LV.Name = "ListViewPC" Then
                    ' These lists share the ListView's item indexes; GetSourceInfo looks up the
                    ' selected item's path by that index.
                    ListViewPCFileName.Add(Path + ViewFilesName.Item(J))
                Else
                    ListViewPhoneFileName.Add(Path + ViewFilesName.Item(J))
                End If
            Next

            LV.Refresh()

            Cursor.Current = Cursors.Default


        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    Public Sub LoadListViewP2k(ByVal Path As String)
        Dim SplitPath As String()
        Dim MaxArray As Integer
        Dim ViewFilesSize As CollectionString
        Dim ViewFilesCreationDate As CollectionString
        Dim ViewFilesModifyDate As CollectionInt16
        Dim ViewFilesName As CollectionString
        Dim ViewFilesIcon As CollectionString
        Dim ViewFilePath As CollectionString
        Dim I As Integer = 0
        Dim Temp As String()
        Dim J As Short = 0
        Dim FileNameOnly As String

        Try

            SplitPath = Split(Path, PhoneDelimiter)
            MaxArray = SplitPath.GetUpperBound(0)

            ViewFilesModifyDate = New CollectionInt16
            ViewFilesName = New CollectionString
            ViewFilesSize = New CollectionString
            ViewFilesCreationDate = New CollectionString
            ViewFilesIcon = New CollectionString
            ViewFilePath = New CollectionString

            Cursor.Current = Cursors.WaitCursor
            ListViewPhoneFileName.Clear()
            FormFSEPtr.ListViewPhone.Items.Clear()

            For I = 0 To PhoneSearchArray.GetUpperBound(0)
                ' For one Model value a name without a separator is treated as a file inside Path
                ' and is rewritten in place, so PhoneSearchArray keeps the full path for later
                ' calls.
                If InStr(PhoneSearchArray(I).FileName, PhoneDelimiter) = 0 And Model = "TI Neptune" Then
                    'Add the parent folder string back to the file name
                    'Concatenate the 2 to form the full path
                    PhoneSearchArray(I).FileName = Path + PhoneDelimiter + PhoneSearchArray(I).FileName
                End If

                ' Split on vbNullChar keeps only the text before the first null character; a name
                ' without one is kept whole.
                Temp = Split(PhoneSearchArray(I).FileName, vbNullChar)
                FileNameOnly = Temp(0) 'End File Version 11

                ' Unlike LoadListViewQC, Path gets no trailing separator here; the bound check
                ' below skips entries that have no part after Path.
                If Mid(FileNameOnly, 1, Path.Length) = Path Then
                    Temp = Split(FileNameOnly, PhoneDelimiter)
                    Try
                        If Temp.GetUpperBound(0) >= MaxArray + 1 Then
                            If Not ViewFilesName.Contains(Temp(MaxArray + 1)) Then
                                ViewFilesName.Add(Temp(MaxArray + 1).ToString)
                                ViewFilesSize.Add(PhoneSearchArray(I).FileSize)
                                ViewFilesCreationDate.Add(PhoneSearchArray(I).FileAttribute)
                                ViewFilesIcon.Add(PhoneSearchArray(I).FileOwnerID)
                                ViewFilePath.Add(FileNameOnly)

                                ' For two Model values an entry is a folder only when its full
                                ' name was recorded in TreePathNames while the tree was built. For
                                ' the others it is a folder when parts follow the child: with Path
                                ' "a", MaxArray is 0 and "a/b/c.txt" splits to "a", "b", "c.txt",
                                ' whose upper bound 2 exceeds 1, so "b" gets image 0.
                                If (Model = "LinuxJava" Or Model = "Symbian") And TreePathNames.Contains(PhoneSearchArray(I).FileName) Then
                                    ViewFilesModifyDate.Add(0) '"Linux"
                                ElseIf Not (Model = "LinuxJava") And Not (Model = "Symbian") And Temp.GetUpperBound(0) > MaxArray + 1 Then
                                    ViewFilesModifyDate.Add(0)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileNameOnly, "(\.bmp|\.jpg|\.gif|\.emp)").Success Then
                                    ViewFilesModifyDate.Add(3)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileNameOnly, "(\.mid|\.wav|\.mp3|\.mp_|\.m4a)").Success Then
                                    ViewFilesModifyDate.Add(4)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileNameOnly, "(\.bar)").Success Then
                                    ViewFilesModifyDate.Add(5)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileNameOnly, "(\.txt)").Success Then
                                    ViewFilesModifyDate.Add(7)
                                ElseIf System.Text.RegularExpressions.Regex.Match(FileNameOnly, "(\.phb)").Success Then
                                    ViewFilesModifyDate.Add(6)
                                Else
                                    ViewFilesModifyDate.Add(2)
                                End If
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next I

            J = 1

            For I = 0 To ViewFilesName.Count - 1

                With FormFSEPtr.ListViewPhone
                    .Items.Add(ViewFilesName.Item(I))
                    .Items(I).ImageIndex = ViewFilesModifyDate.Item(I)
                    If ViewFilesModifyDate.Item(I) = 0 Then
                        ' Folder tags are built from the directory text box and joined with "\",
                        ' matching the "\" split that GetTargetInfo applies to a folder's Tag.
                        .Items(I).Tag = FormFSEPtr.TextBoxPhoneDirectory.Text + "\" + ViewFilesName.Item(I)
                    Else
                        .Items(I).Tag = ViewFilePath.Item(I)
                    End If
                    .Items(I).SubItems.Add(ViewFilesSize.Item(I))
                    .Items(I).SubItems.Add(ViewFilesCreationDate.Item(I))
                    .Items(I).SubItems.Add(ViewFilesIcon.Item(I))
                End With

                'Use this variable for interacting with the selected listview item (path string is too complex to use for this purpose)
                ListViewPhoneFileName.Add(Path + "/" + ViewFilesName.Item(I))
            Next

            FormFSEPtr.ListViewPhone.Refresh()
            Cursor.Current = Cursors.Default


        Catch ex As Exception
            ErrorHandler(ex, String.Format("Xx= {1}{0}Y= {2}", ChrW(219), I, J))
        End Try
    End Sub

    ''' <summary>
    ''' Lists the children of Path from the PC file collections in ListViewPC. Those collections
    ''' must be filled in step, one slot per entry, as EnumerateDirs does through
    ''' PCFilesCollectionUpdate, because size, creation time, access time and attributes are all
    ''' read at the same index I. The collection named ViewFilesIcon ends up holding the last access
    ''' time, shown in the fourth column.
    ''' </summary>
    Public Sub LoadListViewPC(ByVal Path As String)

        Dim FileName As String

        Dim SplitPath As String()
        Dim MaxArray As Integer
        Dim ViewFilesSize As CollectionString
        Dim ViewFilesCreationDate As CollectionString
        Dim ViewFilesModifyDate As CollectionInt16
        Dim ViewFilesName As CollectionString
        Dim ViewFilesIcon As CollectionString
        Dim ViewFilesAttributes As CollectionString
        Dim I As Integer
        Dim Temp As String()

        Try

            Path = Replace(Path, "/", "\") ' the PC file list holds its paths with "\"
            SplitPath = Split(Path, "\")
            MaxArray = SplitPath.GetUpperBound(0)
            ViewFilesModifyDate = New CollectionInt16
            ViewFilesName = New CollectionString
            ViewFilesSize = New CollectionString
            ViewFilesAttributes = New CollectionString
            ViewFilesCreationDate = New CollectionString
            ViewFilesIcon = New CollectionString

            Cursor.Current = Cursors.WaitCursor
            ListViewPCFileName.Clear()
            FormFSEPtr.ListViewPC.Items.Clear()

            For I = 0 To PCFilesArray.Count - 1
                FileName = PCFilesArray.Item(I)

                ' Only entries whose full name starts with Path are listed, and the row name is
                ' the last "\" part of the entry.
                If Mid(FileName, 1, Path.Length) = Path Then
                    Temp = Split(FileName, "\")
                    Try
                        FileName = Split(FileName, "\")(Temp.Length - 1)
                        If Not ViewFilesName.Contains(FileName) Then
                            ViewFilesName.Add(FileName)
                            ViewFilesSize.Add(PCFilesSize.Item(I))
                            ViewFilesCreationDate.Add(PCFilesCreation.Item(I))
                            ViewFilesIcon.Add(PCFilesModified.Item(I))
                            ViewFilesAttributes.Add(PCFilesAttributes.Item(I))

                            ' The attribute text from FileAttributes.ToString contains "Directory"
                            ' for folders, which gives image index 0; files are then matched by
                            ' extension as in the other list loaders.
                            If System.Text.RegularExpressions.Regex.Match(PCFilesAttributes.Item(I), "(Directory)").Success Then
                                ViewFilesModifyDate.Add(0)
                            ElseIf System.Text.RegularExpressions.Regex.Match(PCFilesArray.Item(I), "(\.bmp|\.jpg|\.gif|\.emp)").Success Then
                                ViewFilesModifyDate.Add(3)
                            ElseIf System.Text.RegularExpressions.Regex.Match(PCFilesArray.Item(I), "(\.mid|\.wav|\.mp3|\.mp_|\.m4a)").Success Then
                                ViewFilesModifyDate.Add(4)
                            ElseIf System.Text.RegularExpressions.Regex.Match(PCFilesArray.Item(I), "(\.bar)").Success Then
                                ViewFilesModifyDate.Add(5)
                            ElseIf System.Text.RegularExpressions.Regex.Match(PCFilesArray.Item(I), "(\.txt)").Success Then
                                ViewFilesModifyDate.Add(7)
                            ElseIf System.Text.RegularExpressions.Regex.Match(PCFilesArray.Item(I), "(\.phb)").Success Then
                                ViewFilesModifyDate.Add(6)
                            Else
                                ViewFilesModifyDate.Add(2)
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next I

            For I = 0 To ViewFilesName.Count - 1
                With FormFSEPtr.ListViewPC
                    .Items.Add(ViewFilesName.Item(I))
                    .Items(I).ImageIndex = ViewFilesModifyDate.Item(I)
                    .Items(I).SubItems.Add(ViewFilesSize.Item(I))
                    .Items(I).SubItems.Add(ViewFilesCreationDate.Item(I))
                    .Items(I).SubItems.Add(ViewFilesIcon.Item(I))
                    ' The Tag joins the PC directory text box and the name with "\", which
                    ' GetTargetInfo splits when this row is chosen as a paste target.
                    .Items(I).Tag = FormFSEPtr.TextBoxPCDirectory.Text + "\" + ViewFilesName.Item(I) 'Major File Version 11 update
                    If Split(Path, "\")(1) = "" Then
                        ListViewPCFileName.Add(Path + ViewFilesName.Item(I))
                    Else
                        ListViewPCFileName.Add(Path + ViewFilesName.Item(I))
                    End If
                End With
            Next

            FormFSEPtr.ListViewPC.Refresh()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Passes an exception to the shared ERRORHANDLER object, fetching it through InitializeObjects
    ''' on first use. Before every report, the application name built from RunAs and the version
    ''' from StripVersion are set again, and e-mail notification is switched on. It returns the
    ''' handler's result, or 0 when the handler cannot be obtained; if this function itself throws,
    ''' a message box is shown and the Integer default 0 is returned. DataIn and the two optional
    ''' values are passed through unchanged.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim AppVersion As String
        Dim Ans As Integer

        Try

            If ERR_HANDLER Is Nothing Then
                'The following line corrects an initial header file error message
                'that occurs at run time from the compiler
                InitializeObjects()

                If ERR_HANDLER Is Nothing Then
                    DialogResult = MsgBox("Missing pointer to ERRORHANDLER object" + ControlChars.NewLine + _
                                    " in ModuleGeneral.ErrorHandler function" + ControlChars.NewLine + ControlChars.NewLine + _
                                    If(ex.InnerException Is Nothing, ex.Message, ex.InnerException.Message), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ClassUtilities.ErrorHandler Function Error")
                    Return 0
                End If
            End If

            'assign the proper values for the project
            AppVersion = StripVersion()
            ' StripVersion reports no errors of its own, so calling it here cannot re-enter this
            ' function.
            Ans = ERR_HANDLER.SetAppDetails("AppName=" + RunAs + ":FSE|AppVersion=" + AppVersion, "")
            Ans = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            Ans = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            Return Ans

        Catch ex3 As Exception
            DialogResult = MsgBox("Error in ModuleGeneral.ErrorHandler function" + ControlChars.NewLine + _
                                  ControlChars.NewLine + If(ex3.InnerException Is Nothing, ex3.Message, ex3.InnerException.Message), MsgBoxStyle.Critical + _
                                  MsgBoxStyle.OkOnly, "ClassUtilities.ErrorHandler Function Error")
        End Try
    End Function

    ''' <summary>
    ''' Looks up the error handler and the e-mail notifier by name from Engine and stores them in
    ''' the shared ERR_HANDLER and EMAILNOTIFIER. A failure is reported only when ERR_HANDLER is
    ''' already set, because ErrorHandler calls this method whenever ERR_HANDLER is Nothing, and the
    ''' two would keep calling each other.
    ''' </summary>
    Public Sub InitializeObjects()

        Try

            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")
            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")

        Catch ex As Exception
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(ex, "")

        End Try
    End Sub

    ''' <summary>
    ''' Loads an assembly from PathName and creates an instance of a class named after the DLL's
    ''' file name: DllName "Tools.dll" with DllClass "Reader" loads PathName\Tools.dll and creates
    ''' "Tools.Reader". Only the text before the first "." forms the namespace part. Any failure to
    ''' load, find or create shows a message box and leaves the result Nothing, which then triggers
    ''' the second "Failed to Load" box; callers receive Nothing in that case.
    ''' </summary>
    Public Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object
        '.DDl File and Class Names must be the same for this load class to work as designed
        '-----------------------------------------------------------------------------------
        Dim FullPath As String
        Dim FullClassName As String
        Dim DllAssembly As System.Reflection.Assembly
        Dim FileName As String()

        Try
            Dim NewObject As Object = Nothing

            FileName = Split(DllName, ".")

            'BASIC .dll
            FullPath = PathName + "\" + DllName
            FullClassName = FileName(0) + "." + DllClass

            Try
                ' Use the file name to load the assembly into the current
                ' application domain.
                DllAssembly = System.Reflection.Assembly.LoadFrom(FullPath)
                Dim [Type] As System.Type = DllAssembly.GetType(FullClassName)

                ' Assembly.GetType returns Nothing for an unknown name, and CreateInstance then
                ' throws, which the inner Catch handles the same way as a load failure.
                NewObject = Activator.CreateInstance([Type])
            Catch
                MsgBox(" Failed to Create Instance of Class : " + DllClass, MsgBoxStyle.Critical, "ERROR")
            End Try

            If NewObject Is Nothing Then
                MsgBox(DllName + " Failed to Load", MsgBoxStyle.Critical, "ERROR")
            End If
            Return NewObject

        Catch ex As Exception
            ErrorHandler(ex, String.Format("PathName={0}{1}DllName={2}{1}DllClass={3}", PathName, ChrW(219), DllName, DllClass))
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes to the status box on the form. The keywords "CLEAR" and "NEW" empty it, "LINEFEED"
    ''' appends a line break, and "COLOR" changes nothing but the colour. Any other text is appended
    ''' on a new line, or becomes the whole text when the box is empty. Success values 0 to 3 set
    ''' the background; other values leave it as it is. DoEvents at the end lets the box repaint
    ''' while a long operation is still running.
    ''' </summary>
    Public Sub PrintStatus(ByRef InputString As String, Optional ByRef Success As Short = 0)
        Dim SubLineForm As String

        Try
            Select Case InputString
                Case "CLEAR"
                    FormFSEPtr.txtStatus.Text = ""
                    GoTo EndPrintLine
                Case "COLOR"
                Case "NEW"
                    FormFSEPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    FormFSEPtr.txtStatus.Text = FormFSEPtr.txtStatus.Text + ControlChars.NewLine
                Case Else
                    SubLineForm = FormFSEPtr.txtStatus.Text
                    Select Case SubLineForm
                        Case ""
                            FormFSEPtr.txtStatus.Text = InputString
                        Case Else
                            FormFSEPtr.txtStatus.Text = FormFSEPtr.txtStatus.Text + ControlChars.NewLine + InputString
                    End Select
            End Select

EndPrintLine:
            Select Case Success
                Case 0
                    FormFSEPtr.txtStatus.BackColor = System.Drawing.Color.White
                Case 1
                    FormFSEPtr.txtStatus.BackColor = System.Drawing.Color.LawnGreen
                Case 2
                    FormFSEPtr.txtStatus.BackColor = System.Drawing.Color.Red
                Case 3
                    FormFSEPtr.txtStatus.BackColor = System.Drawing.Color.Yellow
            End Select

            Application.DoEvents()

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    Public Sub ShowError(ByVal ErrMsg As String)
        Try
            Windows.Forms.MessageBox.Show(ErrMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    Public Function StripVersion() As String
        '.FileVersion shows File: 4.0.x.x
        'Product Name: FSAC
        'FileVersion: 4.0.3.424
        'ProductVersion: 4.0.3.424
        'Shows File Version in MessageBox Message Body
        Dim FileVersion As FileVersionInfo
        Dim V1 As Integer
        Dim V2 As Integer
        Dim V3 As Integer
        Dim Temp As String

        Try

            FileVersion = FileVersionInfo.GetVersionInfo(FSEAppPath + "\Applications\FSE.dll")

            Temp = FileVersion.FileVersion
            V1 = InStr(1, Temp, ".")
            V2 = InStr(V1 + 1, Temp, ".")
            V3 = InStr(V2 + 1, Temp, ".")
            Return Mid(Temp, 1, Len(Temp) - Len(Mid(Temp, V3)))

        Catch ex As Exception
            ' Not reported: ErrorHandler itself calls this function.
            Return ""
        End Try
    End Function

    Public Function GetFSEVersion() As String
        '.FileVersion shows File: 4.0.x.x
        'Product Name: FSAC
        'FileVersion: 4.0.3.424
        'ProductVersion: 4.0.3.424
        'Shows File Version in MessageBox Message Body
        Dim FileVersion, V1, V2, V3 As Integer 'End File Version 11

        Try

            V1 = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Major 'End File Version 11
            V2 = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Minor 'End File Version 11
            V3 = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Revision
            FileVersion = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.Build 'End File Version 11


            Return V1 & "." & V2 & "." & V3 & "." & FileVersion 'End File Version 11

        Catch ex As Exception
            ErrorHandler(ex, "")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Reads the file version of a DLL in the Libraries folder under FSEAppPath, stores it in the
    ''' shared DLLVersion and returns it; on error DLLVersion keeps its previous value and "" is
    ''' returned.
    ''' </summary>
    Public Function GetDLLVersion(ByVal DLLFileName As String) As String
        '.FileVersion shows File: 4.0.x.x
        'Product Name: FSAC
        'FileVersion: 4.0.3.424
        'ProductVersion: 4.0.3.424
        'Shows File Version in MessageBox Message Body

        Dim DLLFullPath As String
        Dim FileVersion As FileVersionInfo

        Try

            DLLFullPath = FSEAppPath & "\Libraries\" & DLLFileName
            FileVersion = FileVersionInfo.GetVersionInfo(DLLFullPath)
            DLLVersion = FileVersion.FileVersion
            Return DLLVersion

        Catch ex As Exception
            ErrorHandler(ex, "")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Adds one top-level node per logical drive to TreeViewPC. Each node gets a blank child so the
    ''' tree shows an expand button before any folder below it is read. A failure to create one node
    ''' shows a message and ends the whole method, so later drives are not added. I/O and permission
    ''' errors from listing the drives are written to the console instead of going to ErrorHandler.
    ''' </summary>
    Public Sub GetLogicalDrives()
        Dim Drives() As String
        Dim D As String
        'Add the top level nodes based on drives.
        Try

            Drives = System.IO.Directory.GetLogicalDrives()

            For Each D In Drives
                System.Console.WriteLine(Split(D, "\")(0))
                Dim LVNode As TreeNode

                Try
                    'Try to initilize the node.
                    LVNode = New TreeNode
                    Try
                        With LVNode
                            'Make the nodes easy to view.
                            .ImageIndex = 0
                            .SelectedImageIndex = 0
                            ' "C:\" gives "C:" for both text and tag (the root "/" gives ""). The
                            ' tree joins node texts with "\", so child paths come out as "C:\...".
                            .Text = Split(D.TrimEnd("/"c), "\")(0)
                            .Tag = Split(D.TrimEnd("/"c), "\")(0)
                        End With
                        'Add the node to the TreeView.
                        FormFSEPtr.TreeViewPC.Nodes.Add(LVNode)
                        LVNode.Nodes.Add("")
                    Catch ex As Exception
                        MsgBox("Cannot create initial node:" & ex.ToString)
                        Exit Sub
                    End Try
                Catch
                End Try
            Next

        Catch ErrIO As System.IO.IOException
            System.Console.WriteLine("An I/O error occurs.")
        Catch ErrSecurity As System.Security.SecurityException
            System.Console.WriteLine("The caller does not have the required permission.")
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills PCFilesArray and PCFilesAttributes with the full names and attribute text of the
    ''' folders, then the files, directly inside the folder the node stands for, and stores that
    ''' folder in SelectedPath. Only these two collections are reset here; the size and time
    ''' collections are left as they were. Each enumeration has its own Try, so a folder whose
    ''' subfolders cannot be read can still have its files listed.
    ''' </summary>
    Public Sub EnumerateListView(ByVal oParent As System.Windows.Forms.TreeNode)
        Dim oChildDir As System.IO.DirectoryInfo
        Dim oCurrentDirectory As System.IO.DirectoryInfo
        Dim oCurrentFile As System.IO.FileInfo

        Try

            ' The "\" appended to FullPath matters for drive nodes: a node "C:" gives "C:\", the
            ' drive root, whereas "C:" alone names the current directory on that drive.
            oCurrentDirectory = New System.IO.DirectoryInfo(oParent.FullPath & "\")
            PCFilesArray.Clear()
            PCFilesAttributes.Clear()

            'Try to enumerate only directories in the current directory.
            'Catch unauthorized access and path too long errors.
            Try
                SelectedPath = oCurrentDirectory.FullName

                For Each oChildDir In oCurrentDirectory.GetDirectories
                    PCFilesArray.Add(oChildDir.FullName)
                    PCFilesAttributes.Add(oChildDir.Attributes.ToString)
                Next
            Catch ex As Exception
                MsgBox("Unable to enumerate subfolders of " & oParent.FullPath & ":" & ex.ToString)
            End Try

            Try
                For Each oCurrentFile In oCurrentDirectory.GetFiles
                    PCFilesArray.Add(oCurrentFile.FullName)
                    PCFilesAttributes.Add(oCurrentFile.Attributes.ToString)
                Next
            Catch ex As Exception
                MsgBox("Unable to enumerate files in " & oParent.FullPath & ":" & ex.ToString)
            End Try

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Same listing as EnumerateListView, but it resets all five PC collections and records every
    ''' entry through PCFilesCollectionUpdate, so they stay aligned index by index for
    ''' LoadListViewPC. When NodeCount is 1 it also adds a child node for each subfolder, with a
    ''' blank child of its own so that node can be expanded later.
    ''' </summary>
    Public Sub EnumerateDirs(ByVal oParent As System.Windows.Forms.TreeNode, ByVal NodeCount As Short)
        Dim oChildDir As System.IO.DirectoryInfo
        Dim oCurrentDirectory As System.IO.DirectoryInfo
        Dim oCurrentFile As System.IO.FileInfo
        Dim LVNode As TreeNode

        Try

            oCurrentDirectory = New System.IO.DirectoryInfo(oParent.FullPath & "\")
            PCFilesCollectionClear()

            'Try to enumerate only directories in the current directory.
            'Catch unauthorized access and path too long errors.
            Try
                SelectedPath = oCurrentDirectory.FullName

                For Each oChildDir In oCurrentDirectory.GetDirectories
                    If NodeCount = 1 Then
                        LVNode = New TreeNode
                        'Display the child directory name in the tree.
                        LVNode.Text = oChildDir.Name
                        'Store the full directory path in the tag.
                        LVNode.Tag = Replace(oChildDir.FullName, "/", "\") ' as the PC file list holds it
                        'Make the nodes easy to view.
                        LVNode.ImageIndex = 0
                        LVNode.SelectedImageIndex = 0
                        oParent.Nodes.Add(LVNode)
                        LVNode.Nodes.Add("")
                    End If

                    ' Entries are recorded whether or not nodes are added, so the list view can
                    ' show the folder's contents either way.
                    PCFilesCollectionUpdate(oChildDir)
                Next
            Catch ex As Exception
                MsgBox("Unable to enumerate subfolders of " & oParent.FullPath & ":" & ex.ToString)
            End Try

            Try
                For Each oCurrentFile In oCurrentDirectory.GetFiles
                    PCFilesCollectionUpdate(oCurrentFile)
                Next
            Catch ex As Exception
                MsgBox("Unable to enumerate files in " & oParent.FullPath & ":" & ex.ToString)
            End Try

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Appends one entry to the five PC collections in the same order, keeping them aligned. Temp
    ''' is late bound under Option Strict Off, so it accepts a DirectoryInfo or a FileInfo. Length
    ''' is read only for files, because DirectoryInfo has no such member, and folders get an empty
    ''' size. PCFilesModified receives the last access time, not the write time. The Short result is
    ''' never set.
    ''' </summary>
    Private Function PCFilesCollectionUpdate(ByVal Temp As Object) As Short

        Try

            PCFilesArray.Add(Replace(Temp.FullName, "/", "\")) ' the list splits paths on "\"
            PCFilesAttributes.Add(Temp.Attributes.ToString)

            If System.Text.RegularExpressions.Regex.Match(Temp.Attributes.ToString, "(Directory)").Success Then
                PCFilesSize.Add("")
            Else
                PCFilesSize.Add(Temp.Length.ToString)
            End If

            PCFilesCreation.Add(Temp.CreationTime.ToString)
            PCFilesModified.Add(Temp.LastAccessTime.ToString)

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Function

    ''' <summary>
    ''' Empties the five PC collections together so their indexes stay in step.
    ''' </summary>
    Private Function PCFilesCollectionClear() As Short

        Try
            PCFilesArray.Clear()
            PCFilesSize.Clear()

            PCFilesCreation.Clear()
            PCFilesModified.Clear()

            PCFilesAttributes.Clear()

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the PC pane: clears the tree and the list, restores the list columns, adds the
    ''' drive nodes and selects a starting drive.
    ''' </summary>
    Public Sub LoadTreeViewPC()

        Try

            PC_Click = True
            Cursor.Current = Cursors.WaitCursor

            TreeViewClearNodes(FormFSEPtr.TreeViewPC)
            FormFSEPtr.ListViewPC.Clear()
            ListViewPCHeader()
            GetLogicalDrives()
            ' Selects the second drive node (the first hard disk on Windows), or the only one.
            FormFSEPtr.TreeViewPC.SelectedNode = FormFSEPtr.TreeViewPC.Nodes.Item(Math.Min(1, FormFSEPtr.TreeViewPC.Nodes.Count - 1))
            FormFSEPtr.LabelSystemFolders.Text = "System Directories"


        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Switches the communication mode. The USB link is always shut down first, and "SHUTDOWN"
    ''' stops there. For the other modes CommMode is set and Mode is normalized: with MasterMode
    ''' "QC" the MODEM variant is used, otherwise the plain one, so ("USBMODEM", "") becomes "USB"
    ''' and ("USB", "QC") becomes "USBMODEM". The two socket modes set their socket address first. A
    ''' Mode not listed is passed on unchanged, and CommMode keeps its old value.
    ''' </summary>
    Public Sub SetupUSBMode(ByVal Mode As String, Optional ByVal MasterMode As String = "")

        Try

            If MasterMode = "" Then
                ' PhoneCommunicationMode records which process the link now serves;
                ' CopyPasteDelete compares it with the source and target to decide whether to
                ' re-enumerate.
                PhoneCommunicationMode = "FSAC"
            Else
                PhoneCommunicationMode = MasterMode
            End If

            AnsGeneral = CommP2KPtr.USB_Shutdown

            Select Case Mode

                Case "SHUTDOWN"
                    Exit Sub

                    'FSE sockets settings
                Case "TCPIPUSB"
                    AnsGeneral = CommP2KPtr.SetSocketsInfo("169.1.2.2", 11000) 'New Method
                    CommMode = CommModeType.TCPIPUSB
                Case "PSTTCPIPUSB"
                    CommMode = CommModeType.PSTTCPIPUSB

                Case "MLINKTCPIPUSB"
                    AnsGeneral = CommP2KPtr.SetSocketsInfo("192.168.0.254", 11000)
                    CommMode = CommModeType.MLINKTCPIPUSB

                Case "PSTUSB", "PSTUSBMODEM"
                    CommMode = CommModeType.PSTUSB
                    If MasterMode = "QC" Then
                        Mode = "PSTUSBMODEM"
                    Else
                        Mode = "PSTUSB"
                    End If

                Case "USB", "USBMODEM"
                    CommMode = CommModeType.GNPOUSB
                    If MasterMode = "QC" Then
                        Mode = "USBMODEM"
                    Else
                        Mode = "USB"
                    End If

                Case "MLINKUSB", "MLINKUSBMODEM"
                    If MasterMode = "QC" Then
                        Mode = "MLINKUSBMODEM"
                    Else
                        Mode = "MLINKUSB"
                    End If
                    CommMode = CommModeType.MLINKUSB
            End Select

            ' The final mode is sent to the interface, and CommMode is saved with SaveSetting,
            ' which stores it in the registry under the FSE application's Settings section.
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)
            SaveSetting("FSE", "Settings", "CommMode", CommMode)

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Resets a ListView to the four phone columns. Clear removes columns as well as items, so the
    ''' columns must be added again; their order matches the subitems the list loaders add: size,
    ''' attributes, owner.
    ''' </summary>
    Public Sub ListViewPhoneHeader(ByVal LV As System.Windows.Forms.ListView)

        Try

            With LV
                'End File Version 11
                .Clear()
                .Columns.Add("Name", 300, HorizontalAlignment.Left)
                .Columns.Add("Size # (bytes)", 96, HorizontalAlignment.Right)
                .Columns.Add("Attributes", 120, HorizontalAlignment.Center)
                .Columns.Add("Owner", 96, HorizontalAlignment.Center)
                .Items.Clear()
                .Refresh()
            End With

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Same reset for ListViewPC; the columns match LoadListViewPC's subitems of size, creation
    ''' time and last access time.
    ''' </summary>
    Public Sub ListViewPCHeader()

        Try

            With FormFSEPtr.ListViewPC 'End File Version 11
                .Clear()
                .Columns.Add("Name", 300, HorizontalAlignment.Left)
                .Columns.Add("Size", 80, HorizontalAlignment.Right)
                .Columns.Add("Creation Time", 126, HorizontalAlignment.Left)
                .Columns.Add("Last Access Time", 126, HorizontalAlignment.Left)
                .Items.Clear()
                .Refresh()
            End With


        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Records the item the user is copying from in the shared Source values and clears the target.
    ''' A selection in progress is kept: the method returns early when SourceFile is set, except
    ''' when data has been read, no target is chosen yet and SourceProcess names neither Copy nor
    ''' Cut; then it starts over. Source and SourceProcess come from the active control and the
    ''' checked radio button. In the compare mode the PC side is treated as the "QC" process and
    ''' split on "/".
    ''' </summary>
    Public Sub GetSourceInfo(ByVal ActiveControl As Object)
        Dim ControlName As String
        Dim SplitDir As String

        Try

            ControlName = ActiveControl.Name
            SplitDir = "\"

            If ReadData <> "" And TargetProcess = "" Then
                If System.Text.RegularExpressions.Regex.Match(SourceProcess, "Copy|Cut").Success And SourceFile <> "" Then
                    Exit Sub
                End If
            ElseIf SourceFile <> "" Then
                Exit Sub
            End If

            SourceProcess = ""
            SourcePath = ""
            SourceFile = ""
            TargetProcess = ""
            TargetPath = ""
            Source = "Phone"

            If ControlName = "ListViewPhone" Or ControlName = "TreeViewPhone" Then
                If FormFSEPtr.RadioButtonQC.Checked = True Then
                    SourceProcess = "QC"
                ElseIf FormFSEPtr.RadioButtonP2k.Checked = True Then
                    SourceProcess = "FSAC"
                ElseIf FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
                    SourceProcess = "FSAC"
                End If

            ElseIf ControlName = "ListViewPC" Or ControlName = "TreeViewPC" Then
                If FormFSEPtr.RadioButtonQC.Checked = True Then
                    SourceProcess = "PC"
                    Source = "PC"
                ElseIf FormFSEPtr.RadioButtonP2k.Checked = True Then
                    SourceProcess = "PC"
                    Source = "PC"
                ElseIf FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
                    SourceProcess = "QC"
                    SplitDir = "/"
                End If
            End If

            If ControlName = "ListViewPhone" Then
                Dim TempFileName As String
                ' The path comes from the file-name list at the selected item's index, so that
                ' list must be in step with the list rows, as the loaders build it. For a file,
                ' "a/b/c.txt" gives SourceFile "c.txt" and SourcePath "a/b/"; for a folder the
                ' whole path plus "/" becomes SourcePath and SourceFile stays empty.
                TempFileName = Mid(ListViewPhoneFileName.Item(LVMouseSelection.Index), 1)

                If LVMouseSelection.ImageIndex <> 0 Then
                    Dim Temp() As String
                    Temp = Split(TempFileName, "/")
                    SourceFile = Temp(Temp.GetUpperBound(0))
                    ReDim Preserve Temp(Temp.GetUpperBound(0) - 1)
                    SourcePath = Join(Temp, "/") + "/"
                Else
                    SourcePath = TempFileName + "/"
                End If

            ElseIf ControlName = "ListViewPC" Then
                Dim TempFileName As String
                Dim Temp As String()
                TempFileName = Mid(ListViewPCFileName.Item(LVMouseSelection.Index), 1)
                Temp = Split(TempFileName, SplitDir)

                If LVMouseSelection.ImageIndex <> 0 Then
                    SourceFile = Temp(Temp.GetUpperBound(0))
                    ReDim Preserve Temp(Temp.GetUpperBound(0) - 1)
                    SourcePath = Join(Temp, SplitDir) + SplitDir
                Else
                    SourcePath = TempFileName + SplitDir
                End If

            ElseIf ControlName = "TreeViewPC" Or ControlName = "TreeViewPhone" Then
                ' A tree selection names a folder, so only SourcePath is set, from the node's
                ' FullPath.
                SourcePath = TVMouseSelection.FullPath + SplitDir
                SourceFile = ""
            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets TargetProcess and TargetPath from the control the user is pasting into. Only folders
    ''' can be targets: a selected list row with an image index other than 0, or with an empty Tag,
    ''' ends the method with TargetPath empty, and CopyPasteDelete then does nothing. Without a list
    ''' selection the tree's selected node is used. Tags hold "\" separated paths, which are split
    ''' on "\" and joined again with the separator of the target side. Debug marks the branch taken
    ''' for ErrorHandler.
    ''' </summary>
    Public Sub GetTargetInfo(ByVal ActiveControl As Object)
        Dim ControlName As String
        Dim TempFileName As String
        Dim Debug As Decimal = 0
        Dim Temp As String()
        Dim SplitDir As String

        ControlName = ""
        TempFileName = ""
        SplitDir = "/"

        Try

            ControlName = ActiveControl.Name

            TargetProcess = ""
            TargetPath = ""

            If ControlName = "ListViewPhone" Or ControlName = "TreeViewPhone" Then

                If FormFSEPtr.RadioButtonQC.Checked = True Then
                    TargetProcess = "QC"
                ElseIf FormFSEPtr.RadioButtonP2k.Checked = True Then
                    TargetProcess = "FSAC"
                ElseIf FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
                    TargetProcess = "FSAC"
                End If

            ElseIf ControlName = "ListViewPC" Or ControlName = "TreeViewPC" Then

                If FormFSEPtr.RadioButtonQC.Checked = True Then
                    TargetProcess = "PC"
                    SplitDir = "\"
                ElseIf FormFSEPtr.RadioButtonP2k.Checked = True Then
                    TargetProcess = "PC"
                    SplitDir = "\"
                ElseIf FormFSEPtr.RadioButtonP2k_QC_Compare.Checked = True Then
                    TargetProcess = "QC"
                End If
            End If

            If ControlName = "ListViewPhone" Then
                If LVMouseSelection Is Nothing Then
                    Debug = 1
                    Temp = Split(FormFSEPtr.TreeViewPhone.SelectedNode.Tag, "\")
                Else
                    Debug = 1.1D
                    If LVMouseSelection.ImageIndex <> 0 Then
                        Exit Sub
                    Else
                        TempFileName = CStr(LVMouseSelection.Tag)
                        If TempFileName = "" Then
                            Exit Sub
                        Else
                            Temp = Split(TempFileName, "\")
                        End If
                    End If
                End If
                Debug = 1.2D
                ' Phone targets always use "/": a Tag "x\y" gives "x/y/".
                TargetPath = Join(Temp, "/") + "/"

            ElseIf ControlName = "ListViewPC" Then
                If LVMouseSelection Is Nothing Then
                    Debug = 2
                    Temp = Split(FormFSEPtr.TreeViewPC.SelectedNode.Tag, "\")
                Else
                    Debug = 2.1D
                    If LVMouseSelection.ImageIndex <> 0 Then
                        Exit Sub
                    Else
                        TempFileName = CStr(LVMouseSelection.Tag)
                        If TempFileName = "" Then
                            Exit Sub
                        Else
                            Temp = Split(TempFileName, "\")
                        End If
                    End If
                End If
                Debug = 2.2D
                ' For a PC target in the first two modes SplitDir is "\", so a Tag "C:\data" gives
                ' "C:\data\".
                TargetPath = Join(Temp, SplitDir) + SplitDir

            ElseIf ControlName = "TreeViewPC" Or ControlName = "TreeViewPhone" Then
                Debug = 3
                If TVMouseSelection.ImageIndex <> 0 Then
                    Exit Sub
                Else
                    Debug = 3.1D
                    TempFileName = CStr(TVMouseSelection.Tag)
                    If TempFileName = "" Then
                        Exit Sub
                    Else
                        Temp = Split(TempFileName, "\")
                        Debug = 3.2D
                        ' A single-part Tag, such as the drive node "C:", is rejected, so a
                        ' top-level tree node cannot be a paste target.
                        If Temp.GetUpperBound(0) = 0 Then
                            Exit Sub
                        Else
                            TargetPath = Join(Temp, SplitDir) + SplitDir

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, String.Format("ControlName= {1}{0}" & _
                             "TempFileName= {2}{0}" & _
                             "TargetPath= {3}{0}" & _
                             "TargetProcess= {4}{0}" & _
                             "Debug= {5}{0}" & _
                             "Delimiter= {6}", ChrW(219), ControlName, TempFileName, TargetPath, TargetProcess, Debug, SplitDir))
        End Try
    End Sub

    ''' <summary>
    ''' Performs the transfer that GetSourceInfo and GetTargetInfo prepared. PC to PC goes straight
    ''' to PC_Copy. Otherwise the link is re-enumerated when the source is not the process it
    ''' serves, and the file is read from the source. Data is converted between hex text and bytes
    ''' when it crosses between phone and PC, then pasted, and each side involved is refreshed. A
    ''' Cut source is deleted after the paste steps. Segment marks progress for the error report,
    ''' and Finally clears all transfer state whatever happened.
    ''' </summary>
    Public Sub CopyPasteDelete()

        Dim TaskNote As String
        Dim Segment As Short

        Segment = 0

        Try

            TaskNote = ""

            ' Nothing is done without a target, without a file, or when the source and target
            ' folders are the same.
            If TargetPath = "" Or SourcePath = TargetPath Or SourceFile = "" Then
                'No file has been selected
                GoTo EndCheckSource
            End If

            'Read before Paste
            If TargetProcess <> "PC" Or Source <> "PC" Then

                ' SourceProcess is tested with regex matches, so any value containing "FSAC" or
                ' "QC" counts, for example "FSACCut". From here on IntResponse gates the read and
                ' paste steps.
                If Not (System.Text.RegularExpressions.Regex.Match(SourceProcess, PhoneCommunicationMode).Success) Then
                    If System.Text.RegularExpressions.Regex.Match(SourceProcess, "FSAC").Success Then
                        'LEGACY FSAC
                        IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", "FSAC", True)
                    ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "QC").Success Then
                        'LEGACY QC
                        IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", "QC", True)
                    Else
                        'JUST A FILE TO FILE COPY
                        IntResponse = 1
                    End If
                Else
                    IntResponse = 1 'Phone mode and Source are the same process
                End If
            Else
                IntResponse = PC_Copy(SourcePath + SourceFile, TargetPath + SourceFile)
                GoTo EndCheckSource
            End If

            Segment = 1

            If System.Text.RegularExpressions.Regex.Match(SourceProcess, "FSAC").Success Then
                If IntResponse Then
                    ReadData = FSACPtr.FileCopy(SourcePath + SourceFile)
                End If
                Segment = 101
            ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "QC").Success Then
                ' The first character of the source path is dropped before the QC call; TargetPath
                ' is trimmed the same way before a QC paste.
                SourcePath = Mid(SourcePath, 2)
                ReadData = QCPtr.FileCopy(SourcePath + SourceFile)
                Segment = 102

            ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "PC").Success Then
                If IntResponse Then
                    IntResponse = PC_Read(SourcePath + SourceFile)
                End If
                Segment = 103
            End If

            Segment = 2

            'Paste now to Target
            If (TargetPath = "") Or ((ReadData = "" And Source = "PC") AndAlso BinaryReadData.GetUpperBound(0) = 0) Then
                GoTo EndCheckSource 'No Read process was done or source file slected is zero legnth
            ElseIf PhoneCommunicationMode <> TargetProcess And TargetProcess <> "PC" Then
                IntResponse = ClassStartUpPtr.WaitForEnumeration("USB", PhoneCommunicationMode, True)
            End If

            Segment = 3

            If TargetProcess = "FSAC" Then
                Segment = 4
                ' With Option Strict Off, And on an Integer and a Boolean is bitwise, with True as
                ' -1: IntResponse 1 And True gives 1, which is nonzero, and 0 And True gives 0.
                ' For a PC source, the bytes in BinaryReadData are sent to the phone as hex text.
                If IntResponse And (Source = "PC") Then
                    TaskNote = ConvertBinaryToHex(BinaryReadData)
                End If

                If (IntResponse <> 0) Then
                    IntResponse = FSACPtr.FilePaste(TargetPath + SourceFile, TaskNote)
                End If
                If IntResponse Then
                    IntResponse = P2kRefresh()
                End If
                Segment = 5
            ElseIf TargetProcess = "QC" Then
                Segment = 6
                If IntResponse And (Source = "PC") Then
                    TaskNote = ConvertBinaryToHex(BinaryReadData)
                End If

                If IntResponse Then
                    TargetPath = Mid(TargetPath, 2)
                    IntResponse = QCPtr.FilePaste(TargetPath + SourceFile, TaskNote)
                End If
                If IntResponse <> 0 Then
                    IntResponse = QCRefresh()
                End If
                Segment = 7
            ElseIf TargetProcess = "PC" Then
                Segment = 8
                ' Phone reads arrive as hex text in ReadData; ConvertHexToBinary turns them into
                ' BinaryReadData for PC_Paste.
                If IntResponse And (Source = "Phone") Then
                    IntResponse = ConvertHexToBinary() 'Cannot use CommP2KPtr.ConvertHexToBinary 10-27-2008
                End If

                If IntResponse <> 0 Then
                    IntResponse = PC_Paste(TargetPath + SourceFile)
                End If

                If IntResponse <> 0 Then
                    LoadTreeViewPC()
                End If
                Segment = 9
            End If

            ' The source is deleted only after the paste steps above have run, so a cut removes
            ' the original after the copy has been attempted.
            If System.Text.RegularExpressions.Regex.Match(SourceProcess, "FSACCut").Success Then
                IntResponse = FSACPtr.FileDelete(SourcePath + SourceFile)
            ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "QCCut").Success Then
            ElseIf System.Text.RegularExpressions.Regex.Match(SourceProcess, "PCCut").Success Then
                IntResponse = PC_Delete(SourcePath + SourceFile, True)
            End If

            ' Each side named in the source or target is refreshed, so both panes show the result;
            ' a PC side rebuilds the whole PC tree.
            If System.Text.RegularExpressions.Regex.Match(SourceProcess, "FSAC").Success Or System.Text.RegularExpressions.Regex.Match(TargetProcess, "FSAC").Success Then
                P2kRefresh()
            End If

            If System.Text.RegularExpressions.Regex.Match(SourceProcess, "QC").Success Or System.Text.RegularExpressions.Regex.Match(TargetProcess, "QC").Success Then
                QCRefresh()
            End If

            If System.Text.RegularExpressions.Regex.Match(SourceProcess, "PC").Success Or System.Text.RegularExpressions.Regex.Match(TargetProcess, "PC").Success Then
                LoadTreeViewPC()
            End If

EndCheckSource:

        Catch ex As UnauthorizedAccessException
            PrintStatus(ex.Message, 0)

        Catch ex As Exception
            ErrorHandler(ex, String.Format("SourcePath= {1}{0}" & _
                             "TargetPath= {2}{0}" & _
                             "FileName= {3}{0}" & _
                             "SourceProcess= {4}{0}" & _
                             "TargetProcess={5}{0}" & _
                             "Source= {6}{0}" & _
                             "Error Message= {7}{0}" & _
                             "Debug= {8}", ChrW(219), SourcePath, TargetPath, SourceFile, SourceProcess, TargetProcess, Source, ex.Message, Segment))
        Finally
            ' Every transfer ends here: paste is disabled and the shared source, target and data
            ' values are emptied, so GetSourceInfo starts fresh next time. BinaryReadData is left
            ' as a one-byte array.
            FormFSEPtr.MenuItemLV_Paste.Enabled = False
            FormFSEPtr.MenuItemTV_Paste.Enabled = False
            ReadData = ""
            Source = ""
            SourceProcess = ""
            SourcePath = ""
            SourceFile = ""
            TargetProcess = ""
            TargetPath = ""
            BinaryReadData = New Byte(0) {}
        End Try

    End Sub

    ''' <summary>
    ''' Turns the hex text in ReadData into bytes in BinaryReadData, two digits per byte: "0AFF"
    ''' gives 10 and 255. ReadData is expected to have an even length, and an empty ReadData gives
    ''' an empty array. Returns 1 on success; on error ErrorHandler is called and the Short default
    ''' 0 is returned.
    ''' </summary>
    Public Function ConvertHexToBinary() As Short
        Dim HexConvert As String
        Dim Count As Integer

        Try

            'PC Paste from phone to the PC
            Count = ReadData.Length / 2
            ReDim BinaryReadData(Count - 1)

            For I As Integer = 1 To Count
                HexConvert = Mid(ReadData, (I * 2) - 1, 2)
                BinaryReadData(I - 1) = Val("&H" & HexConvert & "&")
            Next

            Return 1

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Function

    ''' <summary>
    ''' Turns bytes into hex text, two uppercase digits per byte with a leading zero where needed:
    ''' 10 and 255 give "0AFF", which ConvertHexToBinary turns back into the same bytes. Returns ""
    ''' on error.
    ''' </summary>
    Public Function ConvertBinaryToHex(ByVal BinaryData() As Byte) As String
        Dim Hex As String

        Try

            Hex = ""

            For i As Integer = 0 To BinaryData.GetUpperBound(0)
                Hex = Hex + Conversion.Hex(BinaryData(i)).PadLeft(2, "0"c)
            Next

            Return Hex

        Catch ex As Exception
            ErrorHandler(ex, "")
            Return ""
        End Try
    End Function

End Module
