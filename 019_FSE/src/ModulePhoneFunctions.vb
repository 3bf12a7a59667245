Option Strict Off
Option Explicit On

Imports System.Math
Imports System.IO
Imports FSE.ModulePCFunctions


Module ModulePhoneFunctions

    ''' <summary>
    ''' Clears the phone tree and list and starts new path collections, so no nodes from an earlier
    ''' listing remain. Returns whatever RefreshFSAC returns, or 0 if anything throws.
    ''' </summary>
    Function P2kRefresh() As Integer
        Try
            TreeViewClearNodes(FormFSEPtr.TreeViewPhone)
            FormFSEPtr.ListViewPhone.Items.Clear()
            TreePathNodes = New Collection
            TreePathNames = New Collection
            PrintStatus("NEW", 3)
            PrintStatus("Retriving Phone File List, Please Stand-by!", 3)
            P2kRefresh = RefreshFSAC()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Function FSAC_Dump() As Integer
        Dim Msg As String = ""

        Try
            ' FileRead and FileClose run only when FileOpen reports success; otherwise ReadData
            ' keeps its current value, and the check below decides on that.
            If FSACPtr.FileOpen(SourcePath & SourceFile) Then
                ReadData = FSACPtr.FileRead
                FSACPtr.FileClose()
            End If
            If ReadData <> "" And SourceFile <> "" Then
                Dim LocalFile As String = GetLocalCopyPath(SourceFile)
                ' The local copy is written only when GetLocalCopyPath yields a path and
                ' ConvertHexToBinary returns True; PC_Paste then writes the global BinaryReadData
                ' to that path.
                If LocalFile <> "" AndAlso ConvertHexToBinary() Then
                    If PC_Paste(LocalFile) Then
                        Try
                            ' Opens the copy with its associated program and waits through
                            ' Wait_Monitor(5), then the Finally deletes it without a prompt. If
                            ' opening fails, a message box is shown instead of calling
                            ' ErrorHandler.
                            System.Diagnostics.Process.Start(LocalFile)
                            Wait_Monitor(5)
                        Catch
                            Windows.Forms.MessageBox.Show("Error in opening " + SourcePath + SourceFile, "ERROR", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                        Finally
                            PC_Delete(LocalFile, False)
                        End Try
                    End If
                End If
            End If

        Catch ex As Exception
            ErrorHandler(ex, Msg, Nothing, Nothing)
        Finally
            ' Because the path, name and data are cleared here, the caller must set SourcePath and
            ' SourceFile again before each dump.
            SourcePath = ""
            SourceFile = ""
            ReadData = ""
            Cursor.Current = System.Windows.Forms.Cursors.Default
            If Msg <> "" Then
                IntResponse = MsgBox(Msg, MsgBoxStyle.Critical, "Error")
            End If
        End Try
    End Function

    ''' <summary>
    ''' QC sibling of P2kRefresh: lists the phone's QC file system into QCSearchArray and its tree,
    ''' the PC pane's in compare mode. Returns 1 on success.
    ''' </summary>
    Function QCRefresh(Optional ByVal Compare As Boolean = False) As Integer
        Dim SearchArray() As String = Nothing
        ' The tree is chosen before Try and only that tree is cleared; unlike P2kRefresh, this
        ' leaves the phone list view as it is.
        Dim TV As System.Windows.Forms.TreeView = If(Compare, FormFSEPtr.TreeViewPC, FormFSEPtr.TreeViewPhone)
        Try
            TreeViewClearNodes(TV)
            TreePathNodes = New Collection
            TreePathNames = New Collection
            PrintStatus("NEW", 3)
            PrintStatus("Retriving Phone File List, Please Stand-by!", 3)
            ' The mode is switched to QC before the search, so it stays QC even if the search then
            ' fails.
            PhoneCommunicationMode = "QC"
            ' A negative status or a missing result array returns 0 before QCSearchArray is
            ' resized, so its previous contents remain.
            If QCPtr.FileSearch(SearchArray) < 0 OrElse SearchArray Is Nothing Then Return 0
            ReDim QCSearchArray(SearchArray.GetUpperBound(0))
            For I As Integer = 0 To SearchArray.GetUpperBound(0)
                ' Each result is a '|'-separated list of KEY=value fields; for example,
                ' 'FILENAME=a.txt|SIZE=12' sets FileName to 'a.txt' and FileSize to '12'. Unknown
                ' keys are ignored, missing keys leave the field as Nothing, and a value
                ' containing '=' keeps only the text up to that '='.
                For Each Field As String In Split(SearchArray(I), "|")
                    Select Case Split(Field, "=")(0)
                        Case "FILENAME" : QCSearchArray(I).FileName = Split(Field, "=")(1)
                        Case "TYPE" : QCSearchArray(I).FileType = Split(Field, "=")(1)
                        Case "ATTRIBUTES" : QCSearchArray(I).FileAttribute = Split(Field, "=")(1)
                        Case "OWNER" : QCSearchArray(I).FileOwnerID = Split(Field, "=")(1)
                        Case "SIZE" : QCSearchArray(I).FileSize = Split(Field, "=")(1)
                    End Select
                Next
            Next
            LoadTreeViewQC(TV)
            PrintStatus("NEW")
            Return 1
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    ''' <summary>QC sibling of FSAC_Dump: opens a copy of the selected QC phone file.</summary>
    Function QC_Dump() As Integer
        Try
            ' Unlike FSAC_Dump there is no open step here; QCPtr.FileCopy returns the content
            ' directly.
            ReadData = QCPtr.FileCopy(SourcePath & SourceFile)
            If ReadData <> "" And SourceFile <> "" Then
                Dim LocalFile As String = GetLocalCopyPath(SourceFile)
                ' AndAlso stops at the first False, so no file is opened or deleted unless the
                ' copy was written.
                If LocalFile <> "" AndAlso ConvertHexToBinary() AndAlso PC_Paste(LocalFile) Then
                    Try
                        System.Diagnostics.Process.Start(LocalFile)
                        Wait_Monitor(5)
                    Catch
                        Windows.Forms.MessageBox.Show("Error in opening " + SourcePath + SourceFile, "ERROR", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                    Finally
                        PC_Delete(LocalFile, False)
                    End Try
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        Finally
            SourcePath = ""
            SourceFile = ""
            ReadData = ""
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Turns a phone path into a file name directly inside the application folder, so '/dir/a.txt'
    ''' becomes 'a.txt' under FSEAppPath. Forward slashes are changed to backslashes first so that
    ''' Path.GetFileName strips the phone directories; an empty, '.' or '..' name gives an empty
    ''' string.
    ''' </summary>
    Private Function GetLocalCopyPath(ByVal PhoneFileName As String) As String
        Dim Name As String = Path.GetFileName(PhoneFileName.Replace("/"c, "\"c))
        If Name = "" OrElse Name = "." OrElse Name = ".." Then Return ""
        Dim BaseDir As String = Path.GetFullPath(FSEAppPath)
        Dim LocalFile As String = Path.GetFullPath(Path.Combine(BaseDir, Name))
        ' The combined path must sit directly in BaseDir, and the trailing backslash is trimmed
        ' because GetDirectoryName returns the folder without one. Any other result gives an empty
        ' string, which both callers treat as no copy.
        If Not String.Equals(Path.GetDirectoryName(LocalFile), BaseDir.TrimEnd("\"c), StringComparison.OrdinalIgnoreCase) Then Return ""
        Return LocalFile
    End Function
End Module
