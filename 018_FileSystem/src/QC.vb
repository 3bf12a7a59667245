''' <summary>
''' QC (diagnostic-mode) file access, the sibling of FSAC, called from ClassStartUp and 019.
''' Every call is one CommQC "RawData" request of the
''' EFS2 diagnostic subsystem: 4B 13 + subcommand (2 bytes, little endian) + data; numbers in the
''' replies are little endian.
''' </summary>
Public Class QC

    Const SubsysEfs As String = "4B13"

    ' Sends one EFS2 request; returns True when the phone answered with data.
    Private Function Efs2(ByVal SubCmd As String, ByVal Data As String) As Boolean
        Dim Pass As Boolean
        CommQC("RawData", Pass, SubsysEfs & SubCmd & Data, HexOut, True)
        Return Pass
    End Function

    ' Reads a little-endian 4-byte number at byte offset Pos of HexOut.
    Private Function LE32(ByVal Pos As Integer) As Long
        Dim Value As String = ""
        For i As Integer = 3 To 0 Step -1
            Value &= Mid(HexOut, (Pos + i) * 2 + 1, 2)
        Next
        Return Hex2Dec(Value)
    End Function

    Private Function ToLE32(ByVal Value As Long) As String
        Dim Temp As String = Dec2Hex(Value, 4)
        Return Mid(Temp, 7, 2) & Mid(Temp, 5, 2) & Mid(Temp, 3, 2) & Mid(Temp, 1, 2)
    End Function

    ' Puts the phone into QC diagnostic mode (modem mode); 1 = done.
    Public Function QCModeSet() As Short
        Try
            SetupUSBMode("PSTUSBMODEM", "QC")
            If Efs2("0000", "") Then Return 1 ' EFS2 hello
            Return 0
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return 0
        End Try
    End Function

    Public Function GetModel() As String
        Try
            If ClassStartUpPtr.WaitForEnumeration("PSTUSBMODEM", "QC", False) = 0 Then Return ""
            Return ReturnModel()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function

    ' Lists every file and folder below Folder ("/" = all) into QCSearchArray and ReturnArray
    ' ("FILENAME=/a/b|TYPE=Directory or File|ATTRIBUTES=..|OWNER=|SIZE=.."); returns the count,
    ' -1 = failed.
    Public Function FileSearch(ByRef ReturnArray() As String, Optional ByVal Folder As String = "/") As Integer
        Try
            QCSearchArray = New QCSystemFiles() {}
            If ListFolder(Folder) = 0 Then Return -1
            ReDim ReturnArray(QCSearchArray.GetUpperBound(0))
            For i As Integer = 0 To QCSearchArray.GetUpperBound(0)
                With QCSearchArray(i)
                    ReturnArray(i) = String.Format("FILENAME={0}|TYPE={1}|ATTRIBUTES={2}|OWNER={3}|SIZE={4}", .FileName, .FileType, .FileAttribute, .FileOwnerID, .FileSize)
                End With
            Next
            Return QCSearchArray.Length
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return -1
        End Try
    End Function

    Private Function ListFolder(ByVal Folder As String) As Integer
        Dim Dirp As String
        Dim Seq As Integer = 1
        Dim Item As QCSystemFiles
        Dim Folders As New Collection
        ' Open directory: reply = cmd(4) dirp(4) errno(4)
        If Not Efs2("0B00", Ascii2Hex(Folder) & "00") OrElse LE32(8) <> 0 Then Return 0
        Dirp = Mid(HexOut, 9, 8)
        Do
            ' Read directory: reply = cmd(4) dirp(4) seqno(4) errno(4) type(4) mode(4) size(4)
            ' atime(4) mtime(4) ctime(4) name (null terminated); an empty name ends the listing.
            If Not Efs2("0C00", Dirp & ToLE32(Seq)) OrElse LE32(12) <> 0 Then Exit Do
            Item.FileNameHex = Split(Mid(HexOut, 81) & "00", "00")(0)
            If Len(Item.FileNameHex) Mod 2 = 1 Then Item.FileNameHex &= "0"
            If Item.FileNameHex = "" Then Exit Do
            Item.FileName = Replace(Folder & "/", "//", "/") & Hex2Ascii(Item.FileNameHex, True)
            Item.FileType = If(LE32(16) = 1, "Directory", "File")
            Item.FileAttribute = Dec2Hex(LE32(20), 4)
            Item.FileOwnerID = ""
            Item.FileSize = CStr(LE32(24))
            ReDim Preserve QCSearchArray(QCSearchArray.Length)
            QCSearchArray(QCSearchArray.GetUpperBound(0)) = Item
            If Item.FileType = "Directory" Then Folders.Add(Item.FileName)
            Seq += 1
        Loop
        Efs2("0D00", Dirp) ' close directory
        For Each SubFolder As String In Folders
            ListFolder(SubFolder)
        Next
        Return 1
    End Function

    Public Function FileDelete(ByVal FileName As String) As Integer
        Try
            ' Unlink: reply = cmd(4) errno(4)
            If Efs2("0800", Ascii2Hex(FileName) & "00") AndAlso LE32(4) = 0 Then Return 1
            PrintStatus("QC Delete File command failed.", 3)
            Return 0
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return 0
        End Try
    End Function

    ' Returns the file's contents as hex ("" = failed), also kept in ReadData.
    Public Function FileCopy(ByVal FileName As String) As String
        Dim Fd As String
        Dim Offset As Long = 0
        Try
            ReadData = ""
            ' Open (O_RDONLY): reply = cmd(4) fd(4) errno(4)
            If Not Efs2("0200", "00000000" & "00000000" & Ascii2Hex(FileName) & "00") OrElse LE32(8) <> 0 Then
                PrintStatus("QC Open File command failed.", 3)
                Return ""
            End If
            Fd = Mid(HexOut, 9, 8)
            Do
                ' Read 1024 bytes: reply = cmd(4) fd(4) offset(4) bytes_read(4) errno(4) data
                If Not Efs2("0400", Fd & ToLE32(1024) & ToLE32(Offset)) OrElse LE32(16) <> 0 Then Exit Do
                If LE32(12) = 0 Then Exit Do
                ReadData &= Mid(HexOut, 41, LE32(12) * 2)
                Offset += LE32(12)
            Loop
            Efs2("0300", Fd) ' close
            Return ReadData
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return ""
        End Try
    End Function

    ' Writes WriteData (hex) as the whole contents of FileName; 1 = done.
    Public Function FilePaste(ByVal FileName As String, ByVal WriteData As String) As Integer
        Dim Fd As String
        Try
            ' Open with O_WRONLY|O_CREAT|O_TRUNC (0x241), mode 0777
            If Not Efs2("0200", ToLE32(&H241) & ToLE32(&O777) & Ascii2Hex(FileName) & "00") OrElse LE32(8) <> 0 Then
                PrintStatus("QC Open File command failed.", 3)
                Return 0
            End If
            Fd = Mid(HexOut, 9, 8)
            For Pos As Integer = 1 To Len(WriteData) Step 2000
                ' Write: reply = cmd(4) fd(4) offset(4) bytes_written(4) errno(4)
                If Not Efs2("0500", Fd & ToLE32((Pos - 1) \ 2) & Mid(WriteData, Pos, 2000)) OrElse LE32(16) <> 0 Then
                    Efs2("0300", Fd)
                    PrintStatus("QC write command failed.", 3)
                    Return 0
                End If
            Next
            Efs2("0300", Fd) ' close
            Return 1
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            Return 0
        End Try
    End Function
End Class
