' The class that 014_CommonBackupRestoreGUI loads from this
' library by name (CommonBackupRestoreWorker.ClassCommonBackupRestore) and calls Backup and
' Restore on. It keeps to the plainest layout that fits its callers' tokens, its label's
' UDD_BACKUP test command and the helpers in ModuleGeneral:
' UDD_BACKUP with 0000 makes the phone write its backup file, with 0001 it restores the phone
' from that file; the file moves through FSAC (DownloadFileFromRadio / UploadFileToRadio) and is
' kept as it is in the local .cbf file; the UDD_BACKUP reply lists the elements, each as its
' 4-byte id and a 1-byte state.
''' <summary>
''' Backs up and restores the phasing elements of a phone. Each public method reads KEY=VALUE
''' tokens from a pipe-separated control string and returns text starting with ANS=1 on success or
''' ANS=0|ERROR=... on failure.
''' </summary>
Public Class ClassCommonBackupRestore

    ''' <summary>Where the phone keeps the backup file that UDD_BACKUP writes and reads.</summary>
    Private Const PhoneBackupFile As String = "/udd/backup.cbf"

    ''' <summary>
    ''' BACKUPTO=LOCAL|FILENAME=path: the phone backs up its elements, the backup file is saved to
    ''' path. Reply: BACKEDUP_ELEM_*, BACKEDUP_MISSING_* and BACKEDUP_SECURED_* (count and list).
    ''' </summary>
    Public Function Backup(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        Dim FileData As String
        Dim FileBytes() As Byte
        Dim i As Integer
        Try
            If (Not (CommPtr) Is Nothing) Then
                CommP2KPtr = CommPtr
                RunAs = "RADIOCOMM"
            Else
                RunAs = "ANTHEM"
            End If
            StatusBoxPtr = StatusPtr

            If UCase(GetTokenValue(CtrlStringIn, "BACKUPTO", "|", "", "=")) <> "LOCAL" Then
                Return "ANS=0|ERROR=No backup server can be reached from here; back up to a local file."
            End If

            ' 0000 = back up: the phone writes its backup file and lists the elements.
            Call CommP2K("UDD_BACKUP", AnsP2K, "0000", HexOut, True)
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then Return "ANS=0|ERROR=UDD_BACKUP backup command failed."
            Dim Elements As String = HexOut

            ' DownloadFileFromRadio answers with the file as hex, or with an error text.
            FileData = DownloadFileFromRadio(PhoneBackupFile)
            If FileData = "" Or UCase(FileData) Like "*[!0-9A-F]*" Then Return "ANS=0|ERROR=" & If(FileData = "", "The backup file on the phone is empty.", FileData)
            ReDim FileBytes(Len(FileData) \ 2 - 1)
            For i = 0 To FileBytes.GetUpperBound(0)
                FileBytes(i) = CByte(Hex2Dec(Mid(FileData, i * 2 + 1, 2)))
            Next
            System.IO.File.WriteAllBytes(GetTokenValue(CtrlStringIn, "FILENAME", "|", "", "="), FileBytes)

            Return "ANS=1" & ElementLists(Elements, "BACKEDUP_ELEM", "BACKEDUP_MISSING", "BACKEDUP_SECURED")
        Catch ex As Exception
            Return "ANS=0|ERROR=" & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' RESTOREFROM=LOCAL|FILENAME=path.cbf: the backup file goes to the phone, which restores its
    ''' elements from it. Reply: RESTORED_ELEM_*, RESTORED_MISSING_*, RESTORED_EXTRA_* and
    ''' RESTORED_SECURED_* (count and list).
    ''' </summary>
    Public Function Restore(ByVal CtrlStringIn As String, Optional ByVal CommPtr As Object = Nothing, Optional ByVal StatusPtr As Object = Nothing) As String
        Dim FileName As String
        Dim Answer As String
        Try
            If (Not (CommPtr) Is Nothing) Then
                CommP2KPtr = CommPtr
                RunAs = "RADIOCOMM"
            Else
                RunAs = "ANTHEM"
            End If
            StatusBoxPtr = StatusPtr

            If UCase(GetTokenValue(CtrlStringIn, "RESTOREFROM", "|", "", "=")) <> "LOCAL" Then
                Return "ANS=0|ERROR=No backup server can be reached from here; restore from a local file."
            End If
            ' Only a common backup file (*.cbf, as the screen's file filter says) with data is
            ' sent to the phone.
            FileName = GetTokenValue(CtrlStringIn, "FILENAME", "|", "", "=")
            If UCase(System.IO.Path.GetExtension(FileName)) <> ".CBF" OrElse Not System.IO.File.Exists(FileName) OrElse FileLen(FileName) = 0 Then
                Return "ANS=0|ERROR=" & FileName & " is not a common backup file."
            End If

            Answer = UploadFileToRadio(PhoneBackupFile, FileName)
            If Answer <> "PASS" Then Return "ANS=0|ERROR=" & Answer

            ' 0001 = restore: the phone restores from the file and lists the elements.
            Call CommP2K("UDD_BACKUP", AnsP2K, "0001", HexOut, True)
            If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K Then Return "ANS=0|ERROR=UDD_BACKUP restore command failed."

            Return "ANS=1" & ElementLists(HexOut, "RESTORED_ELEM", "RESTORED_MISSING", "RESTORED_EXTRA", "RESTORED_SECURED")
        Catch ex As Exception
            Return "ANS=0|ERROR=" & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Sorts the elements of a UDD_BACKUP reply (8 hex digits of id, 2 of state) by state: state 0
    ''' goes to the first list, 1 to the second and so on. Gives "|NAME_COUNT=n|NAME_LIST=..." for
    ''' each list, one "id - name" a line.
    ''' </summary>
    Private Function ElementLists(ByVal Elements As String, ByVal ParamArray Names() As String) As String
        Dim Lists(Names.GetUpperBound(0)) As String
        Dim Counts(Names.GetUpperBound(0)) As Integer
        Dim ID As String
        Dim State As Integer
        Dim i As Integer
        For i = 1 To Len(Elements) - 9 Step 10
            ID = Mid(Elements, i, 8)
            State = CInt(Hex2Dec(Mid(Elements, i + 8, 2)))
            If State <= Names.GetUpperBound(0) Then
                Lists(State) = Lists(State) & If(Counts(State) = 0, "", vbCrLf) & ID & " - " & IDtoName(ID)
                Counts(State) += 1
            End If
        Next
        ElementLists = ""
        For i = 0 To Names.GetUpperBound(0)
            ElementLists = ElementLists & "|" & Names(i) & "_COUNT=" & Counts(i) & "|" & Names(i) & "_LIST=" & Lists(i)
        Next
    End Function

End Class
